Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columni = New Global.System.Data.DataColumn("i", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni)
            Me.columnToAsm = New Global.System.Data.DataColumn("ToAsm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToAsm)
            Me.columnj = New Global.System.Data.DataColumn("j", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj)
            Me.columnSystem_RuntimeType = New Global.System.Data.DataColumn("System_RuntimeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystem_RuntimeType)
            Me.columnAssemblyQualifiedName = New Global.System.Data.DataColumn("AssemblyQualifiedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssemblyQualifiedName)
            Me.columnAttributes = New Global.System.Data.DataColumn("Attributes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributes)
            Me.columnBaseType = New Global.System.Data.DataColumn("BaseType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseType)
            Me.columnContainsGenericParameters = New Global.System.Data.DataColumn("ContainsGenericParameters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainsGenericParameters)
            Me.columnDeclaringMethod = New Global.System.Data.DataColumn("DeclaringMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclaringMethod)
            Me.columnDeclaringType = New Global.System.Data.DataColumn("DeclaringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclaringType)
            Me.columnDefaultBinder = New Global.System.Data.DataColumn("DefaultBinder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultBinder)
            Me.columnDelimiter = New Global.System.Data.DataColumn("Delimiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelimiter)
            Me.columnEmptyTypes = New Global.System.Data.DataColumn("EmptyTypes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmptyTypes)
            Me.columnFilterAttribute = New Global.System.Data.DataColumn("FilterAttribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterAttribute)
            Me.columnFilterName = New Global.System.Data.DataColumn("FilterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterName)
            Me.columnFilterNameIgnoreCase = New Global.System.Data.DataColumn("FilterNameIgnoreCase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterNameIgnoreCase)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnGenericParameterAttributes = New Global.System.Data.DataColumn("GenericParameterAttributes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenericParameterAttributes)
            Me.columnGenericParameterPosition = New Global.System.Data.DataColumn("GenericParameterPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenericParameterPosition)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnHasElementType = New Global.System.Data.DataColumn("HasElementType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasElementType)
            Me.columnHasGenericArguments = New Global.System.Data.DataColumn("HasGenericArguments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasGenericArguments)
            Me.columnIsAbstract = New Global.System.Data.DataColumn("IsAbstract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAbstract)
            Me.columnIsAnsiClass = New Global.System.Data.DataColumn("IsAnsiClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAnsiClass)
            Me.columnIsArray = New Global.System.Data.DataColumn("IsArray", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsArray)
            Me.columnIsAutoClass = New Global.System.Data.DataColumn("IsAutoClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoClass)
            Me.columnIsAutoLayout = New Global.System.Data.DataColumn("IsAutoLayout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoLayout)
            Me.columnIsByRef = New Global.System.Data.DataColumn("IsByRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsByRef)
            Me.columnIsClass = New Global.System.Data.DataColumn("IsClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClass)
            Me.columnIsCOMObject = New Global.System.Data.DataColumn("IsCOMObject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCOMObject)
            Me.columnIsContextful = New Global.System.Data.DataColumn("IsContextful", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsContextful)
            Me.columnIsEnum = New Global.System.Data.DataColumn("IsEnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnum)
            Me.columnIsExplicitLayout = New Global.System.Data.DataColumn("IsExplicitLayout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExplicitLayout)
            Me.columnIsGenericParameter = New Global.System.Data.DataColumn("IsGenericParameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenericParameter)
            Me.columnIsGenericType = New Global.System.Data.DataColumn("IsGenericType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenericType)
            Me.columnIsGenericTypeDefinition = New Global.System.Data.DataColumn("IsGenericTypeDefinition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenericTypeDefinition)
            Me.columnIsImport = New Global.System.Data.DataColumn("IsImport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsImport)
            Me.columnIsInterface = New Global.System.Data.DataColumn("IsInterface", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInterface)
            Me.columnIsLayoutSequential = New Global.System.Data.DataColumn("IsLayoutSequential", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLayoutSequential)
            Me.columnIsMarshalByRef = New Global.System.Data.DataColumn("IsMarshalByRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMarshalByRef)
            Me.columnIsNested = New Global.System.Data.DataColumn("IsNested", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNested)
            Me.columnIsNestedAssembly = New Global.System.Data.DataColumn("IsNestedAssembly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedAssembly)
            Me.columnIsNestedFamANDAssem = New Global.System.Data.DataColumn("IsNestedFamANDAssem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedFamANDAssem)
            Me.columnIsNestedFamily = New Global.System.Data.DataColumn("IsNestedFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedFamily)
            Me.columnIsNestedFamORAssem = New Global.System.Data.DataColumn("IsNestedFamORAssem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedFamORAssem)
            Me.columnIsNestedPrivate = New Global.System.Data.DataColumn("IsNestedPrivate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedPrivate)
            Me.columnIsNestedPublic = New Global.System.Data.DataColumn("IsNestedPublic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNestedPublic)
            Me.columnIsNotPublic = New Global.System.Data.DataColumn("IsNotPublic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotPublic)
            Me.columnIsPointer = New Global.System.Data.DataColumn("IsPointer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPointer)
            Me.columnIsPrimitive = New Global.System.Data.DataColumn("IsPrimitive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrimitive)
            Me.columnIsPublic = New Global.System.Data.DataColumn("IsPublic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPublic)
            Me.columnIsSealed = New Global.System.Data.DataColumn("IsSealed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSealed)
            Me.columnIsSerializable = New Global.System.Data.DataColumn("IsSerializable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSerializable)
            Me.columnIsSpecialName = New Global.System.Data.DataColumn("IsSpecialName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSpecialName)
            Me.columnIsUnicodeClass = New Global.System.Data.DataColumn("IsUnicodeClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUnicodeClass)
            Me.columnIsValueType = New Global.System.Data.DataColumn("IsValueType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValueType)
            Me.columnIsVisible = New Global.System.Data.DataColumn("IsVisible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVisible)
            Me.columnMemberType = New Global.System.Data.DataColumn("MemberType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberType)
            Me.columnMetadataToken = New Global.System.Data.DataColumn("MetadataToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetadataToken)
            Me.columnMissing = New Global.System.Data.DataColumn("Missing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissing)
            Me.columnModule = New Global.System.Data.DataColumn("Module", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModule.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Module")
            Me.columnModule.ExtendedProperties.Add("Generator_UserColumnName", "Module")
            MyBase.Columns.Add(Me.columnModule)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNamespace = New Global.System.Data.DataColumn("Namespace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNamespace.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Namespace")
            Me.columnNamespace.ExtendedProperties.Add("Generator_UserColumnName", "Namespace")
            MyBase.Columns.Add(Me.columnNamespace)
            Me.columnReflectedType = New Global.System.Data.DataColumn("ReflectedType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReflectedType)
            Me.columnStructLayoutAttribute = New Global.System.Data.DataColumn("StructLayoutAttribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructLayoutAttribute)
            Me.columnTypeHandle = New Global.System.Data.DataColumn("TypeHandle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeHandle)
            Me.columnTypeInitializer = New Global.System.Data.DataColumn("TypeInitializer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeInitializer)
            Me.columnUnderlyingSystemType = New Global.System.Data.DataColumn("UnderlyingSystemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderlyingSystemType)
            Me.columni.AutoIncrement = true
            Me.columni.AllowDBNull = false
            Me.columni.ReadOnly = true
            Me.columnToAsm.MaxLength = 50
            Me.columnj.MaxLength = 50
            Me.columnSystem_RuntimeType.MaxLength = 2147483647
            Me.columnAssemblyQualifiedName.MaxLength = 2147483647
            Me.columnAttributes.MaxLength = 2147483647
            Me.columnBaseType.MaxLength = 2147483647
            Me.columnContainsGenericParameters.MaxLength = 2147483647
            Me.columnDeclaringMethod.MaxLength = 2147483647
            Me.columnDeclaringType.MaxLength = 2147483647
            Me.columnDefaultBinder.MaxLength = 2147483647
            Me.columnDelimiter.MaxLength = 2147483647
            Me.columnEmptyTypes.MaxLength = 2147483647
            Me.columnFilterAttribute.MaxLength = 2147483647
            Me.columnFilterName.MaxLength = 2147483647
            Me.columnFilterNameIgnoreCase.MaxLength = 2147483647
            Me.columnFullName.MaxLength = 2147483647
            Me.columnGenericParameterAttributes.MaxLength = 2147483647
            Me.columnGenericParameterPosition.MaxLength = 2147483647
            Me.columnGUID.MaxLength = 2147483647
            Me.columnHasElementType.MaxLength = 2147483647
            Me.columnHasGenericArguments.MaxLength = 2147483647
            Me.columnIsAbstract.MaxLength = 2147483647
            Me.columnIsAnsiClass.MaxLength = 2147483647
            Me.columnIsArray.MaxLength = 2147483647
            Me.columnIsAutoClass.MaxLength = 2147483647
            Me.columnIsAutoLayout.MaxLength = 2147483647
            Me.columnIsByRef.MaxLength = 2147483647
            Me.columnIsClass.MaxLength = 2147483647
            Me.columnIsCOMObject.MaxLength = 2147483647
            Me.columnIsContextful.MaxLength = 2147483647
            Me.columnIsEnum.MaxLength = 2147483647
            Me.columnIsExplicitLayout.MaxLength = 2147483647
            Me.columnIsGenericParameter.MaxLength = 2147483647
            Me.columnIsGenericType.MaxLength = 2147483647
            Me.columnIsGenericTypeDefinition.MaxLength = 2147483647
            Me.columnIsImport.MaxLength = 2147483647
            Me.columnIsInterface.MaxLength = 2147483647
            Me.columnIsLayoutSequential.MaxLength = 2147483647
            Me.columnIsMarshalByRef.MaxLength = 2147483647
            Me.columnIsNested.MaxLength = 2147483647
            Me.columnIsNestedAssembly.MaxLength = 2147483647
            Me.columnIsNestedFamANDAssem.MaxLength = 2147483647
            Me.columnIsNestedFamily.MaxLength = 2147483647
            Me.columnIsNestedFamORAssem.MaxLength = 2147483647
            Me.columnIsNestedPrivate.MaxLength = 2147483647
            Me.columnIsNestedPublic.MaxLength = 2147483647
            Me.columnIsNotPublic.MaxLength = 2147483647
            Me.columnIsPointer.MaxLength = 2147483647
            Me.columnIsPrimitive.MaxLength = 2147483647
            Me.columnIsPublic.MaxLength = 2147483647
            Me.columnIsSealed.MaxLength = 2147483647
            Me.columnIsSerializable.MaxLength = 2147483647
            Me.columnIsSpecialName.MaxLength = 2147483647
            Me.columnIsUnicodeClass.MaxLength = 2147483647
            Me.columnIsValueType.MaxLength = 2147483647
            Me.columnIsVisible.MaxLength = 2147483647
            Me.columnMemberType.MaxLength = 2147483647
            Me.columnMetadataToken.MaxLength = 2147483647
            Me.columnMissing.MaxLength = 2147483647
            Me.columnModule.MaxLength = 2147483647
            Me.columnName.MaxLength = 2147483647
            Me.columnNamespace.MaxLength = 2147483647
            Me.columnReflectedType.MaxLength = 2147483647
            Me.columnStructLayoutAttribute.MaxLength = 2147483647
            Me.columnTypeHandle.MaxLength = 2147483647
            Me.columnTypeInitializer.MaxLength = 2147483647
            Me.columnUnderlyingSystemType.MaxLength = 2147483647
            Me.ExtendedProperties.Add("Generator_TablePropName", "_Class")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Class")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClassRow() As ClassRow
            Return CType(Me.NewRow,ClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClassRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClassRowChangedEvent) Is Nothing) Then
                RaiseEvent ClassRowChanged(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClassRowChangingEvent) Is Nothing) Then
                RaiseEvent ClassRowChanging(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClassRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClassRowDeleted(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClassRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClassRowDeleting(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClassRow(ByVal row As ClassRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TESTDataSet = New TESTDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ClassDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MetodParmDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columni As Global.System.Data.DataColumn
        
        Private columnToClass As Global.System.Data.DataColumn
        
        Private columnAttributes As Global.System.Data.DataColumn
        
        Private columnDefaultValue As Global.System.Data.DataColumn
        
        Private columnIsIn As Global.System.Data.DataColumn
        
        Private columnIsLcid As Global.System.Data.DataColumn
        
        Private columnIsOptional As Global.System.Data.DataColumn
        
        Private columnIsOut As Global.System.Data.DataColumn
        
        Private columnIsRetval As Global.System.Data.DataColumn
        
        Private columnMember As Global.System.Data.DataColumn
        
        Private columnMetadataToken As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnOptionalCustomModifiers As Global.System.Data.DataColumn
        
        Private columnParameterType As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnRawDefaultValue As Global.System.Data.DataColumn
        
        Private columnRequiredCustomModifiers As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MetodParm"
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
        Public ReadOnly Property ToClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsLcidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLcid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOptionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOptional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsRetvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRetval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMember
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetadataTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetadataToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptionalCustomModifiersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionalCustomModifiers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParameterTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameterType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RawDefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRawDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RequiredCustomModifiersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequiredCustomModifiers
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MetodParmRow
            Get
                Return CType(Me.Rows(index),MetodParmRow)
            End Get
        End Property
        
        Public Event MetodParmRowChanging As MetodParmRowChangeEventHandler
        
        Public Event MetodParmRowChanged As MetodParmRowChangeEventHandler
        
        Public Event MetodParmRowDeleting As MetodParmRowChangeEventHandler
        
        Public Event MetodParmRowDeleted As MetodParmRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMetodParmRow(ByVal row As MetodParmRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
