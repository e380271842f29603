Option Strict Off
Option Explicit On

Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ClassDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columni As Global.System.Data.DataColumn
        
        Private columnToAsm As Global.System.Data.DataColumn
        
        Private columnj As Global.System.Data.DataColumn
        
        Private columnSystem_RuntimeType As Global.System.Data.DataColumn
        
        Private columnAssemblyQualifiedName As Global.System.Data.DataColumn
        
        Private columnAttributes As Global.System.Data.DataColumn
        
        Private columnBaseType As Global.System.Data.DataColumn
        
        Private columnContainsGenericParameters As Global.System.Data.DataColumn
        
        Private columnDeclaringMethod As Global.System.Data.DataColumn
        
        Private columnDeclaringType As Global.System.Data.DataColumn
        
        Private columnDefaultBinder As Global.System.Data.DataColumn
        
        Private columnDelimiter As Global.System.Data.DataColumn
        
        Private columnEmptyTypes As Global.System.Data.DataColumn
        
        Private columnFilterAttribute As Global.System.Data.DataColumn
        
        Private columnFilterName As Global.System.Data.DataColumn
        
        Private columnFilterNameIgnoreCase As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnGenericParameterAttributes As Global.System.Data.DataColumn
        
        Private columnGenericParameterPosition As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnHasElementType As Global.System.Data.DataColumn
        
        Private columnHasGenericArguments As Global.System.Data.DataColumn
        
        Private columnIsAbstract As Global.System.Data.DataColumn
        
        Private columnIsAnsiClass As Global.System.Data.DataColumn
        
        Private columnIsArray As Global.System.Data.DataColumn
        
        Private columnIsAutoClass As Global.System.Data.DataColumn
        
        Private columnIsAutoLayout As Global.System.Data.DataColumn
        
        Private columnIsByRef As Global.System.Data.DataColumn
        
        Private columnIsClass As Global.System.Data.DataColumn
        
        Private columnIsCOMObject As Global.System.Data.DataColumn
        
        Private columnIsContextful As Global.System.Data.DataColumn
        
        Private columnIsEnum As Global.System.Data.DataColumn
        
        Private columnIsExplicitLayout As Global.System.Data.DataColumn
        
        Private columnIsGenericParameter As Global.System.Data.DataColumn
        
        Private columnIsGenericType As Global.System.Data.DataColumn
        
        Private columnIsGenericTypeDefinition As Global.System.Data.DataColumn
        
        Private columnIsImport As Global.System.Data.DataColumn
        
        Private columnIsInterface As Global.System.Data.DataColumn
        
        Private columnIsLayoutSequential As Global.System.Data.DataColumn
        
        Private columnIsMarshalByRef As Global.System.Data.DataColumn
        
        Private columnIsNested As Global.System.Data.DataColumn
        
        Private columnIsNestedAssembly As Global.System.Data.DataColumn
        
        Private columnIsNestedFamANDAssem As Global.System.Data.DataColumn
        
        Private columnIsNestedFamily As Global.System.Data.DataColumn
        
        Private columnIsNestedFamORAssem As Global.System.Data.DataColumn
        
        Private columnIsNestedPrivate As Global.System.Data.DataColumn
        
        Private columnIsNestedPublic As Global.System.Data.DataColumn
        
        Private columnIsNotPublic As Global.System.Data.DataColumn
        
        Private columnIsPointer As Global.System.Data.DataColumn
        
        Private columnIsPrimitive As Global.System.Data.DataColumn
        
        Private columnIsPublic As Global.System.Data.DataColumn
        
        Private columnIsSealed As Global.System.Data.DataColumn
        
        Private columnIsSerializable As Global.System.Data.DataColumn
        
        Private columnIsSpecialName As Global.System.Data.DataColumn
        
        Private columnIsUnicodeClass As Global.System.Data.DataColumn
        
        Private columnIsValueType As Global.System.Data.DataColumn
        
        Private columnIsVisible As Global.System.Data.DataColumn
        
        Private columnMemberType As Global.System.Data.DataColumn
        
        Private columnMetadataToken As Global.System.Data.DataColumn
        
        Private columnMissing As Global.System.Data.DataColumn
        
        Private columnModule As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnNamespace As Global.System.Data.DataColumn
        
        Private columnReflectedType As Global.System.Data.DataColumn
        
        Private columnStructLayoutAttribute As Global.System.Data.DataColumn
        
        Private columnTypeHandle As Global.System.Data.DataColumn
        
        Private columnTypeInitializer As Global.System.Data.DataColumn
        
        Private columnUnderlyingSystemType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Class"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToAsmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToAsm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property System_RuntimeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystem_RuntimeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssemblyQualifiedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssemblyQualifiedName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContainsGenericParametersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainsGenericParameters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeclaringMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclaringMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeclaringTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclaringType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultBinderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultBinder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelimiterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelimiter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmptyTypesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmptyTypes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterAttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterAttribute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterNameIgnoreCaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterNameIgnoreCase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenericParameterAttributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericParameterAttributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenericParameterPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericParameterPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasElementTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasElementType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasGenericArgumentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasGenericArguments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsAbstractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAbstract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsAnsiClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAnsiClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsArrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsArray
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsAutoClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsAutoLayoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoLayout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsByRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsByRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsCOMObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCOMObject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsContextfulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsContextful
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsEnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsExplicitLayoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExplicitLayout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsGenericParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenericParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsGenericTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenericType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsGenericTypeDefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenericTypeDefinition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsImport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsInterfaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInterface
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsLayoutSequentialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLayoutSequential
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsMarshalByRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMarshalByRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedAssemblyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedAssembly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedFamANDAssemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedFamANDAssem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedFamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedFamORAssemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedFamORAssem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedPrivateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedPrivate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNestedPublicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNestedPublic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNotPublicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNotPublic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsPointerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPointer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsPrimitiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPrimitive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsPublicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPublic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsSealedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSealed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsSerializableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSerializable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsSpecialNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSpecialName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsUnicodeClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUnicodeClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsValueTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsValueType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetadataTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetadataToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MissingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamespaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamespace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReflectedTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReflectedType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StructLayoutAttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStructLayoutAttribute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeHandleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeHandle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeInitializerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeInitializer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnderlyingSystemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingSystemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClassRow
            Get
                Return CType(Me.Rows(index),ClassRow)
            End Get
        End Property
        
        Public Event ClassRowChanging As ClassRowChangeEventHandler
        
        Public Event ClassRowChanged As ClassRowChangeEventHandler
        
        Public Event ClassRowDeleting As ClassRowChangeEventHandler
        
        Public Event ClassRowDeleted As ClassRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClassRow(ByVal row As ClassRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClassRow( _
                    ByVal parentAssemblyRowByAssembly_Class As AssemblyRow,  _
                    ByVal j As String,  _
                    ByVal System_RuntimeType As String,  _
                    ByVal AssemblyQualifiedName As String,  _
                    ByVal Attributes As String,  _
                    ByVal BaseType As String,  _
                    ByVal ContainsGenericParameters As String,  _
                    ByVal DeclaringMethod As String,  _
                    ByVal DeclaringType As String,  _
                    ByVal DefaultBinder As String,  _
                    ByVal Delimiter As String,  _
                    ByVal EmptyTypes As String,  _
                    ByVal FilterAttribute As String,  _
                    ByVal FilterName As String,  _
                    ByVal FilterNameIgnoreCase As String,  _
                    ByVal FullName As String,  _
                    ByVal GenericParameterAttributes As String,  _
                    ByVal GenericParameterPosition As String,  _
                    ByVal GUID As String,  _
                    ByVal HasElementType As String,  _
                    ByVal HasGenericArguments As String,  _
                    ByVal IsAbstract As String,  _
                    ByVal IsAnsiClass As String,  _
                    ByVal IsArray As String,  _
                    ByVal IsAutoClass As String,  _
                    ByVal IsAutoLayout As String,  _
                    ByVal IsByRef As String,  _
                    ByVal IsClass As String,  _
                    ByVal IsCOMObject As String,  _
                    ByVal IsContextful As String,  _
                    ByVal IsEnum As String,  _
                    ByVal IsExplicitLayout As String,  _
                    ByVal IsGenericParameter As String,  _
                    ByVal IsGenericType As String,  _
                    ByVal IsGenericTypeDefinition As String,  _
                    ByVal IsImport As String,  _
                    ByVal IsInterface As String,  _
                    ByVal IsLayoutSequential As String,  _
                    ByVal IsMarshalByRef As String,  _
                    ByVal IsNested As String,  _
                    ByVal IsNestedAssembly As String,  _
                    ByVal IsNestedFamANDAssem As String,  _
                    ByVal IsNestedFamily As String,  _
                    ByVal IsNestedFamORAssem As String,  _
                    ByVal IsNestedPrivate As String,  _
                    ByVal IsNestedPublic As String,  _
                    ByVal IsNotPublic As String,  _
                    ByVal IsPointer As String,  _
                    ByVal IsPrimitive As String,  _
                    ByVal IsPublic As String,  _
                    ByVal IsSealed As String,  _
                    ByVal IsSerializable As String,  _
                    ByVal IsSpecialName As String,  _
                    ByVal IsUnicodeClass As String,  _
                    ByVal IsValueType As String,  _
                    ByVal IsVisible As String,  _
                    ByVal MemberType As String,  _
                    ByVal MetadataToken As String,  _
                    ByVal Missing As String,  _
                    ByVal _Module As String,  _
                    ByVal Name As String,  _
                    ByVal _Namespace As String,  _
                    ByVal ReflectedType As String,  _
                    ByVal StructLayoutAttribute As String,  _
                    ByVal TypeHandle As String,  _
                    ByVal TypeInitializer As String,  _
                    ByVal UnderlyingSystemType As String) As ClassRow
            Dim rowClassRow As ClassRow = CType(Me.NewRow,ClassRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentAssemblyRowByAssembly_Class(1), j, System_RuntimeType, AssemblyQualifiedName, Attributes, BaseType, ContainsGenericParameters, DeclaringMethod, DeclaringType, DefaultBinder, Delimiter, EmptyTypes, FilterAttribute, FilterName, FilterNameIgnoreCase, FullName, GenericParameterAttributes, GenericParameterPosition, GUID, HasElementType, HasGenericArguments, IsAbstract, IsAnsiClass, IsArray, IsAutoClass, IsAutoLayout, IsByRef, IsClass, IsCOMObject, IsContextful, IsEnum, IsExplicitLayout, IsGenericParameter, IsGenericType, IsGenericTypeDefinition, IsImport, IsInterface, IsLayoutSequential, IsMarshalByRef, IsNested, IsNestedAssembly, IsNestedFamANDAssem, IsNestedFamily, IsNestedFamORAssem, IsNestedPrivate, IsNestedPublic, IsNotPublic, IsPointer, IsPrimitive, IsPublic, IsSealed, IsSerializable, IsSpecialName, IsUnicodeClass, IsValueType, IsVisible, MemberType, MetadataToken, Missing, _Module, Name, _Namespace, ReflectedType, StructLayoutAttribute, TypeHandle, TypeInitializer, UnderlyingSystemType}
            rowClassRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClassRow)
            Return rowClassRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClassDataTable = CType(MyBase.Clone,ClassDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClassDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columni = MyBase.Columns("i")
            Me.columnToAsm = MyBase.Columns("ToAsm")
            Me.columnj = MyBase.Columns("j")
            Me.columnSystem_RuntimeType = MyBase.Columns("System_RuntimeType")
            Me.columnAssemblyQualifiedName = MyBase.Columns("AssemblyQualifiedName")
            Me.columnAttributes = MyBase.Columns("Attributes")
            Me.columnBaseType = MyBase.Columns("BaseType")
            Me.columnContainsGenericParameters = MyBase.Columns("ContainsGenericParameters")
            Me.columnDeclaringMethod = MyBase.Columns("DeclaringMethod")
            Me.columnDeclaringType = MyBase.Columns("DeclaringType")
            Me.columnDefaultBinder = MyBase.Columns("DefaultBinder")
            Me.columnDelimiter = MyBase.Columns("Delimiter")
            Me.columnEmptyTypes = MyBase.Columns("EmptyTypes")
            Me.columnFilterAttribute = MyBase.Columns("FilterAttribute")
            Me.columnFilterName = MyBase.Columns("FilterName")
            Me.columnFilterNameIgnoreCase = MyBase.Columns("FilterNameIgnoreCase")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnGenericParameterAttributes = MyBase.Columns("GenericParameterAttributes")
            Me.columnGenericParameterPosition = MyBase.Columns("GenericParameterPosition")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnHasElementType = MyBase.Columns("HasElementType")
            Me.columnHasGenericArguments = MyBase.Columns("HasGenericArguments")
            Me.columnIsAbstract = MyBase.Columns("IsAbstract")
            Me.columnIsAnsiClass = MyBase.Columns("IsAnsiClass")
            Me.columnIsArray = MyBase.Columns("IsArray")
            Me.columnIsAutoClass = MyBase.Columns("IsAutoClass")
            Me.columnIsAutoLayout = MyBase.Columns("IsAutoLayout")
            Me.columnIsByRef = MyBase.Columns("IsByRef")
            Me.columnIsClass = MyBase.Columns("IsClass")
            Me.columnIsCOMObject = MyBase.Columns("IsCOMObject")
            Me.columnIsContextful = MyBase.Columns("IsContextful")
            Me.columnIsEnum = MyBase.Columns("IsEnum")
            Me.columnIsExplicitLayout = MyBase.Columns("IsExplicitLayout")
            Me.columnIsGenericParameter = MyBase.Columns("IsGenericParameter")
            Me.columnIsGenericType = MyBase.Columns("IsGenericType")
            Me.columnIsGenericTypeDefinition = MyBase.Columns("IsGenericTypeDefinition")
            Me.columnIsImport = MyBase.Columns("IsImport")
            Me.columnIsInterface = MyBase.Columns("IsInterface")
            Me.columnIsLayoutSequential = MyBase.Columns("IsLayoutSequential")
            Me.columnIsMarshalByRef = MyBase.Columns("IsMarshalByRef")
            Me.columnIsNested = MyBase.Columns("IsNested")
            Me.columnIsNestedAssembly = MyBase.Columns("IsNestedAssembly")
            Me.columnIsNestedFamANDAssem = MyBase.Columns("IsNestedFamANDAssem")
            Me.columnIsNestedFamily = MyBase.Columns("IsNestedFamily")
            Me.columnIsNestedFamORAssem = MyBase.Columns("IsNestedFamORAssem")
            Me.columnIsNestedPrivate = MyBase.Columns("IsNestedPrivate")
            Me.columnIsNestedPublic = MyBase.Columns("IsNestedPublic")
            Me.columnIsNotPublic = MyBase.Columns("IsNotPublic")
            Me.columnIsPointer = MyBase.Columns("IsPointer")
            Me.columnIsPrimitive = MyBase.Columns("IsPrimitive")
            Me.columnIsPublic = MyBase.Columns("IsPublic")
            Me.columnIsSealed = MyBase.Columns("IsSealed")
            Me.columnIsSerializable = MyBase.Columns("IsSerializable")
            Me.columnIsSpecialName = MyBase.Columns("IsSpecialName")
            Me.columnIsUnicodeClass = MyBase.Columns("IsUnicodeClass")
            Me.columnIsValueType = MyBase.Columns("IsValueType")
            Me.columnIsVisible = MyBase.Columns("IsVisible")
            Me.columnMemberType = MyBase.Columns("MemberType")
            Me.columnMetadataToken = MyBase.Columns("MetadataToken")
            Me.columnMissing = MyBase.Columns("Missing")
            Me.columnModule = MyBase.Columns("Module")
            Me.columnName = MyBase.Columns("Name")
            Me.columnNamespace = MyBase.Columns("Namespace")
            Me.columnReflectedType = MyBase.Columns("ReflectedType")
            Me.columnStructLayoutAttribute = MyBase.Columns("StructLayoutAttribute")
            Me.columnTypeHandle = MyBase.Columns("TypeHandle")
            Me.columnTypeInitializer = MyBase.Columns("TypeInitializer")
            Me.columnUnderlyingSystemType = MyBase.Columns("UnderlyingSystemType")
        End Sub
        
    End Class
    
End Class
