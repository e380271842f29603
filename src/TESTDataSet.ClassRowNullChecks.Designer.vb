Option Strict Off
Option Explicit On

Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class ClassRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsSpecialName() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.IsSpecialNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSpecialName' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.IsSpecialNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsUnicodeClass() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.IsUnicodeClassColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUnicodeClass' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.IsUnicodeClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsValueType() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.IsValueTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsValueType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.IsValueTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsVisible() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.IsVisibleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsVisible' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.IsVisibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MemberType() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.MemberTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.MemberTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MetadataToken() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.MetadataTokenColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetadataToken' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.MetadataTokenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Missing() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.MissingColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Missing' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.MissingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Module() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.ModuleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.ModuleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Namespace() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.NamespaceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Namespace' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.NamespaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ReflectedType() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.ReflectedTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReflectedType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.ReflectedTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property StructLayoutAttribute() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.StructLayoutAttributeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StructLayoutAttribute' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.StructLayoutAttributeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TypeHandle() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.TypeHandleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeHandle' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.TypeHandleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TypeInitializer() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.TypeInitializerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeInitializer' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.TypeInitializerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnderlyingSystemType() As String
            Get
                Try
                    Return CType(Me(Me.tableClass.UnderlyingSystemTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnderlyingSystemType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClass.UnderlyingSystemTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AssemblyRow() As DumpExe.TESTDataSet.AssemblyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Assembly_Class")), DumpExe.TESTDataSet.AssemblyRow)
            End Get
            Set(ByVal value As DumpExe.TESTDataSet.AssemblyRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("Assembly_Class"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsToAsmNull() As Boolean
            Return Me.IsNull(Me.tableClass.ToAsmColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetToAsmNull()
            Me(Me.tableClass.ToAsmColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsjNull() As Boolean
            Return Me.IsNull(Me.tableClass.jColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetjNull()
            Me(Me.tableClass.jColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSystem_RuntimeTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.System_RuntimeTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSystem_RuntimeTypeNull()
            Me(Me.tableClass.System_RuntimeTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssemblyQualifiedNameNull() As Boolean
            Return Me.IsNull(Me.tableClass.AssemblyQualifiedNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssemblyQualifiedNameNull()
            Me(Me.tableClass.AssemblyQualifiedNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAttributesNull() As Boolean
            Return Me.IsNull(Me.tableClass.AttributesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAttributesNull()
            Me(Me.tableClass.AttributesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBaseTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.BaseTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBaseTypeNull()
            Me(Me.tableClass.BaseTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContainsGenericParametersNull() As Boolean
            Return Me.IsNull(Me.tableClass.ContainsGenericParametersColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContainsGenericParametersNull()
            Me(Me.tableClass.ContainsGenericParametersColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDeclaringMethodNull() As Boolean
            Return Me.IsNull(Me.tableClass.DeclaringMethodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDeclaringMethodNull()
            Me(Me.tableClass.DeclaringMethodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDeclaringTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.DeclaringTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDeclaringTypeNull()
            Me(Me.tableClass.DeclaringTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDefaultBinderNull() As Boolean
            Return Me.IsNull(Me.tableClass.DefaultBinderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDefaultBinderNull()
            Me(Me.tableClass.DefaultBinderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDelimiterNull() As Boolean
            Return Me.IsNull(Me.tableClass.DelimiterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDelimiterNull()
            Me(Me.tableClass.DelimiterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmptyTypesNull() As Boolean
            Return Me.IsNull(Me.tableClass.EmptyTypesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmptyTypesNull()
            Me(Me.tableClass.EmptyTypesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilterAttributeNull() As Boolean
            Return Me.IsNull(Me.tableClass.FilterAttributeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilterAttributeNull()
            Me(Me.tableClass.FilterAttributeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilterNameNull() As Boolean
            Return Me.IsNull(Me.tableClass.FilterNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilterNameNull()
            Me(Me.tableClass.FilterNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilterNameIgnoreCaseNull() As Boolean
            Return Me.IsNull(Me.tableClass.FilterNameIgnoreCaseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilterNameIgnoreCaseNull()
            Me(Me.tableClass.FilterNameIgnoreCaseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableClass.FullNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFullNameNull()
            Me(Me.tableClass.FullNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenericParameterAttributesNull() As Boolean
            Return Me.IsNull(Me.tableClass.GenericParameterAttributesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenericParameterAttributesNull()
            Me(Me.tableClass.GenericParameterAttributesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenericParameterPositionNull() As Boolean
            Return Me.IsNull(Me.tableClass.GenericParameterPositionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenericParameterPositionNull()
            Me(Me.tableClass.GenericParameterPositionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGUIDNull() As Boolean
            Return Me.IsNull(Me.tableClass.GUIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGUIDNull()
            Me(Me.tableClass.GUIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHasElementTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.HasElementTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHasElementTypeNull()
            Me(Me.tableClass.HasElementTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHasGenericArgumentsNull() As Boolean
            Return Me.IsNull(Me.tableClass.HasGenericArgumentsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHasGenericArgumentsNull()
            Me(Me.tableClass.HasGenericArgumentsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsAbstractNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsAbstractColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsAbstractNull()
            Me(Me.tableClass.IsAbstractColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsAnsiClassNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsAnsiClassColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsAnsiClassNull()
            Me(Me.tableClass.IsAnsiClassColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsArrayNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsArrayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsArrayNull()
            Me(Me.tableClass.IsArrayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsAutoClassNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsAutoClassColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsAutoClassNull()
            Me(Me.tableClass.IsAutoClassColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsAutoLayoutNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsAutoLayoutColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsAutoLayoutNull()
            Me(Me.tableClass.IsAutoLayoutColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsByRefNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsByRefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsByRefNull()
            Me(Me.tableClass.IsByRefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsClassNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsClassColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsClassNull()
            Me(Me.tableClass.IsClassColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsCOMObjectNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsCOMObjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsCOMObjectNull()
            Me(Me.tableClass.IsCOMObjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsContextfulNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsContextfulColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsContextfulNull()
            Me(Me.tableClass.IsContextfulColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsEnumNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsEnumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsEnumNull()
            Me(Me.tableClass.IsEnumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsExplicitLayoutNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsExplicitLayoutColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsExplicitLayoutNull()
            Me(Me.tableClass.IsExplicitLayoutColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsGenericParameterNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsGenericParameterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsGenericParameterNull()
            Me(Me.tableClass.IsGenericParameterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsGenericTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsGenericTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsGenericTypeNull()
            Me(Me.tableClass.IsGenericTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsGenericTypeDefinitionNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsGenericTypeDefinitionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsGenericTypeDefinitionNull()
            Me(Me.tableClass.IsGenericTypeDefinitionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsImportNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsImportColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsImportNull()
            Me(Me.tableClass.IsImportColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsInterfaceNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsInterfaceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsInterfaceNull()
            Me(Me.tableClass.IsInterfaceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsLayoutSequentialNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsLayoutSequentialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsLayoutSequentialNull()
            Me(Me.tableClass.IsLayoutSequentialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsMarshalByRefNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsMarshalByRefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsMarshalByRefNull()
            Me(Me.tableClass.IsMarshalByRefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedNull()
            Me(Me.tableClass.IsNestedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedAssemblyNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedAssemblyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedAssemblyNull()
            Me(Me.tableClass.IsNestedAssemblyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedFamANDAssemNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedFamANDAssemColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedFamANDAssemNull()
            Me(Me.tableClass.IsNestedFamANDAssemColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedFamilyNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedFamilyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedFamilyNull()
            Me(Me.tableClass.IsNestedFamilyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedFamORAssemNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedFamORAssemColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedFamORAssemNull()
            Me(Me.tableClass.IsNestedFamORAssemColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedPrivateNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedPrivateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedPrivateNull()
            Me(Me.tableClass.IsNestedPrivateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNestedPublicNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNestedPublicColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNestedPublicNull()
            Me(Me.tableClass.IsNestedPublicColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsNotPublicNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsNotPublicColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsNotPublicNull()
            Me(Me.tableClass.IsNotPublicColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsPointerNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsPointerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsPointerNull()
            Me(Me.tableClass.IsPointerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsPrimitiveNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsPrimitiveColumn)
        End Function

    End Class

End Class
