' Reads a chosen .NET assembly through reflection and records it in three table adapters: one
' assembly row, one class row per exported type and one row per parameter of each public method.
' The assembly is read twice. The first pass only touches types and parameters so that load
' failures surface before anything is written. The second pass does the inserts. The class key
' written with each type is repeated on its parameter rows, which is the only link from a
' parameter to its type.
Imports System.Reflection

Public Class Dump

    Private Sub Dump_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the assembly table is filled for display; class and parameter rows are written but
        ' not loaded here.
        Me.AssemblyTableAdapter1.Fill(Me.TestDataSet1._Assembly)

    End Sub


   
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Clear empties every table in the dataset, while only _Assembly is filled again
        ' afterwards.
        Me.TestDataSet1.Clear()
        Me.AssemblyTableAdapter1.Fill(Me.TestDataSet1._Assembly)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Resetting the name first means a cancelled dialog leaves it empty, which the next check
        ' uses to stop.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then Exit Sub


        ' The key is drawn before loading, so a failed load simply discards it.
        Dim assemblyKey As Guid = Guid.NewGuid
        Dim asm As Assembly
        Dim types() As Type
        Try
            ' On failure only a message is shown and no row is written. A type whose base type,
            ' field or method parameter lies in a dependency that can't be loaded fails here too:
            ' the exported types are read, each laid out and each method's parameters read.
            asm = Assembly.LoadFrom(OpenFileDialog1.FileName)
            types = asm.GetExportedTypes
            For Each t As System.Type In types
                Dim layout As System.Runtime.InteropServices.StructLayoutAttribute = t.StructLayoutAttribute
                For Each m As System.Reflection.MethodInfo In t.GetMethods
                    m.GetParameters()
                Next
            Next
        Catch ex As Exception
            MsgBox("Невозможно прочитать сборку" & vbNewLine & OpenFileDialog1.FileName & ex.Message)
            Exit Sub
        End Try

        ' The assembly row is written after its types were read, and assemblyKey is repeated as the
        ' first value of every class row that belongs to it.
        Me.AssemblyTableAdapter1.Insert(assemblyKey.ToString, asm.GetName.CodeBase.ToString, asm.GetName.EscapedCodeBase.ToString, asm.GetName.Flags.ToString, asm.GetName.FullName.ToString, asm.GetName.HashAlgorithm.ToString, "", asm.GetName.Name.ToString, asm.GetName.ProcessorArchitecture.ToString, asm.GetName.Version.ToString, asm.GetName.VersionCompatibility.ToString, asm.GetName.CultureInfo.ToString)
        For Each t As System.Type In types
            ' A fresh key per type, so parameter rows of the same type share it and rows of
            ' different types never do.
            Dim classKey As Guid = Guid.NewGuid

            ' BaseType and StructLayoutAttribute go through Convert.ToString, and Namespace is
            ' concatenated with an empty string, because these can be Nothing, for example
            ' BaseType of an interface. Calling .ToString on Nothing would throw.
            ClassTableAdapter1.Insert(assemblyKey.ToString, classKey.ToString, "", t.AssemblyQualifiedName.ToString, t.Attributes.ToString, Convert.ToString(t.BaseType), t.ContainsGenericParameters.ToString, "", "", "", "", "", "", "", "", t.FullName.ToString, "", "", t.GUID.ToString, t.HasElementType.ToString, "", t.IsAbstract.ToString, t.IsAnsiClass.ToString, t.IsArray.ToString, t.IsAutoClass.ToString, t.IsAutoLayout.ToString, t.IsByRef.ToString, t.IsClass.ToString, t.IsCOMObject.ToString, t.IsContextful.ToString, t.IsEnum.ToString, t.IsExplicitLayout.ToString, t.IsGenericParameter.ToString, t.IsGenericType.ToString, t.IsGenericTypeDefinition.ToString, t.IsImport.ToString, t.IsInterface.ToString, t.IsLayoutSequential.ToString, t.IsMarshalByRef.ToString, _
                                 t.IsNested.ToString, t.IsNestedAssembly.ToString, t.IsNestedFamANDAssem.ToString, t.IsNestedFamily.ToString, t.IsNestedFamORAssem.ToString, t.IsNestedPrivate.ToString, t.IsNestedPublic.ToString, t.IsNotPublic.ToString, t.IsPointer.ToString, t.IsPrimitive.ToString, t.IsPublic.ToString, t.IsSealed.ToString, t.IsSerializable.ToString, t.IsSpecialName.ToString, t.IsUnicodeClass.ToString, t.IsValueType.ToString, t.IsVisible.ToString, t.MemberType.ToString, t.MetadataToken.ToString, "", t.Module.ToString, t.Name.ToString, t.Namespace & "", "", Convert.ToString(t.StructLayoutAttribute), t.TypeHandle.ToString, "", t.UnderlyingSystemType.ToString)

            ' GetMembers without flags returns public members, inherited ones included, so a class
            ' also gets rows for parameters of methods such as Equals inherited from Object.
            For Each m As System.Reflection.MemberInfo In t.GetMembers







                Select Case m.MemberType
                    Case System.Reflection.MemberTypes.Constructor
                    Case System.Reflection.MemberTypes.Custom
                    Case System.Reflection.MemberTypes.Event
                    Case System.Reflection.MemberTypes.Field
                    Case System.Reflection.MemberTypes.Method
                        ' The Method case makes m a MethodInfo, so this narrowing assignment
                        ' succeeds.
                        Dim method As System.Reflection.MethodInfo = m
                        For Each parameter As ParameterInfo In method.GetParameters
                           
                           ' A method with no parameters adds no row. A parameter without a
                           ' default has DBNull as DefaultValue, which Convert.ToString turns into
                           ' an empty string. Member.ToString gives the method's signature, the
                           ' only field separating overloads.
                           MetodParmTableAdapter1.Insert(classKey.ToString, parameter.Attributes.ToString, Convert.ToString(parameter.DefaultValue), parameter.IsIn.ToString, parameter.IsLcid.ToString, parameter.IsOptional.ToString, parameter.IsOut.ToString, parameter.IsRetval.ToString, parameter.Member.ToString, parameter.MetadataToken.ToString, parameter.Name.ToString, "", parameter.ParameterType.ToString, parameter.Position.ToString, Convert.ToString(parameter.RawDefaultValue), "")
                         Next

                    Case System.Reflection.MemberTypes.NestedType
                    Case System.Reflection.MemberTypes.Property
                    Case System.Reflection.MemberTypes.TypeInfo
                    Case Else
                        ' Stop suspends execution like a breakpoint when a member kind not listed
                        ' above appears.
                        Stop
                End Select


            Next

        Next
    End Sub
End Class
