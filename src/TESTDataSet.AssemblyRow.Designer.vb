Option Strict Off
Option Explicit On

Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MetodParmDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMetodParmRow(ByVal parentClassRowByClass_MetodParm As ClassRow, ByVal Attributes As String, ByVal DefaultValue As String, ByVal IsIn As String, ByVal IsLcid As String, ByVal IsOptional As String, ByVal IsOut As String, ByVal IsRetval As String, ByVal Member As String, ByVal MetadataToken As String, ByVal Name As String, ByVal OptionalCustomModifiers As String, ByVal ParameterType As String, ByVal Position As String, ByVal RawDefaultValue As String, ByVal RequiredCustomModifiers As String) As MetodParmRow
            Dim rowMetodParmRow As MetodParmRow = CType(Me.NewRow,MetodParmRow)
            ' Slot 0 is Nothing so the auto-increment column i supplies the key. Slot 1 copies the
            ' parent row's column at index 2 by position, not by name, so reordering the Class
            ' table's columns silently changes what lands in ToClass. A Nothing parent throws here
            ' before any row is added. The array order must match the column order built in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, parentClassRowByClass_MetodParm(2), Attributes, DefaultValue, IsIn, IsLcid, IsOptional, IsOut, IsRetval, Member, MetadataToken, Name, OptionalCustomModifiers, ParameterType, Position, RawDefaultValue, RequiredCustomModifiers}
            rowMetodParmRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, so the typed events see
            ' every row added here. A constraint violation throws and leaves the row out of the
            ' table.
            Me.Rows.Add(rowMetodParmRow)
            Return rowMetodParmRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Rows still holds rows marked Deleted until AcceptChanges, and reading a field of
            ' such a row throws. A For Each over this table must therefore check RowState.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy through CreateInstance. InitVars then points the clone's
            ' cached column fields at its own columns rather than at this table's.
            Dim cln As MetodParmDataTable = CType(MyBase.Clone,MetodParmDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MetodParmDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are found by name, and a name absent from the table leaves the field
            ' Nothing. These names must match the ones given in InitClass.
            Me.columni = MyBase.Columns("i")
            Me.columnToClass = MyBase.Columns("ToClass")
            Me.columnAttributes = MyBase.Columns("Attributes")
            Me.columnDefaultValue = MyBase.Columns("DefaultValue")
            Me.columnIsIn = MyBase.Columns("IsIn")
            Me.columnIsLcid = MyBase.Columns("IsLcid")
            Me.columnIsOptional = MyBase.Columns("IsOptional")
            Me.columnIsOut = MyBase.Columns("IsOut")
            Me.columnIsRetval = MyBase.Columns("IsRetval")
            Me.columnMember = MyBase.Columns("Member")
            Me.columnMetadataToken = MyBase.Columns("MetadataToken")
            Me.columnName = MyBase.Columns("Name")
            Me.columnOptionalCustomModifiers = MyBase.Columns("OptionalCustomModifiers")
            Me.columnParameterType = MyBase.Columns("ParameterType")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnRawDefaultValue = MyBase.Columns("RawDefaultValue")
            Me.columnRequiredCustomModifiers = MyBase.Columns("RequiredCustomModifiers")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columni = New Global.System.Data.DataColumn("i", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni)
            Me.columnToClass = New Global.System.Data.DataColumn("ToClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToClass)
            Me.columnAttributes = New Global.System.Data.DataColumn("Attributes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributes)
            Me.columnDefaultValue = New Global.System.Data.DataColumn("DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultValue)
            ' The flags and Position are stored as text, so they compare and sort as strings. For
            ' example, Position "10" sorts before "2", and "True" and "true" are different values.
            Me.columnIsIn = New Global.System.Data.DataColumn("IsIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIn)
            Me.columnIsLcid = New Global.System.Data.DataColumn("IsLcid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLcid)
            Me.columnIsOptional = New Global.System.Data.DataColumn("IsOptional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptional)
            Me.columnIsOut = New Global.System.Data.DataColumn("IsOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOut)
            Me.columnIsRetval = New Global.System.Data.DataColumn("IsRetval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRetval)
            Me.columnMember = New Global.System.Data.DataColumn("Member", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember)
            Me.columnMetadataToken = New Global.System.Data.DataColumn("MetadataToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetadataToken)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnOptionalCustomModifiers = New Global.System.Data.DataColumn("OptionalCustomModifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionalCustomModifiers)
            Me.columnParameterType = New Global.System.Data.DataColumn("ParameterType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterType)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnRawDefaultValue = New Global.System.Data.DataColumn("RawDefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawDefaultValue)
            Me.columnRequiredCustomModifiers = New Global.System.Data.DataColumn("RequiredCustomModifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequiredCustomModifiers)
            ' AutoIncrement keeps the default seed 0 and step 1, so added rows get i = 0, 1, 2 and
            ' so on. ReadOnly stops i from being changed once the row is in the table.
            Me.columni.AutoIncrement = true
            Me.columni.AllowDBNull = false
            Me.columni.ReadOnly = true
            ' ToClass is the only tightly bounded column. A value longer than 50 characters is
            ' rejected with an exception when it is set, including through AddMetodParmRow, so the
            ' parent value copied into it must fit.
            Me.columnToClass.MaxLength = 50
            ' 2147483647 is Integer.MaxValue, so this and the other string columns have no
            ' practical length limit.
            Me.columnAttributes.MaxLength = 2147483647
            Me.columnDefaultValue.MaxLength = 2147483647
            Me.columnIsIn.MaxLength = 2147483647
            Me.columnIsLcid.MaxLength = 2147483647
            Me.columnIsOptional.MaxLength = 2147483647
            Me.columnIsOut.MaxLength = 2147483647
            Me.columnIsRetval.MaxLength = 2147483647
            Me.columnMember.MaxLength = 2147483647
            Me.columnMetadataToken.MaxLength = 2147483647
            Me.columnName.MaxLength = 2147483647
            Me.columnOptionalCustomModifiers.MaxLength = 2147483647
            Me.columnParameterType.MaxLength = 2147483647
            Me.columnPosition.MaxLength = 2147483647
            Me.columnRawDefaultValue.MaxLength = 2147483647
            Me.columnRequiredCustomModifiers.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMetodParmRow() As MetodParmRow
            ' The returned row is detached and joins the table only when it is passed to Rows.Add.
            Return CType(Me.NewRow,MetodParmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MetodParmRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MetodParmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so handlers on the untyped RowChanged event see the
            ' change before MetodParmRowChanged handlers do.
            MyBase.OnRowChanged(e)
            RaiseEvent MetodParmRowChanged(Me, New MetodParmRowChangeEvent(CType(e.Row,MetodParmRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler of either changing event stops the change, as with
            ' the untyped RowChanging event.
            MyBase.OnRowChanging(e)
            RaiseEvent MetodParmRowChanging(Me, New MetodParmRowChangeEvent(CType(e.Row,MetodParmRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MetodParmRowDeleted(Me, New MetodParmRowChangeEvent(CType(e.Row,MetodParmRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MetodParmRowDeleting(Me, New MetodParmRowChangeEvent(CType(e.Row,MetodParmRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMetodParmRow(ByVal row As MetodParmRow)
            ' Rows.Remove takes the row out at once rather than marking it Deleted. RejectChanges
            ' cannot bring it back, and no deleted version is kept.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TESTDataSet = New TESTDataSet
            ' Each call builds a new TESTDataSet only to add the whole data set schema to xs and
            ' to read its Namespace.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard allows an inline schema zero or more times, with Decimal.MaxValue
            ' standing for unbounded. The second wildcard requires exactly one diffgram element,
            ' the format in which the data set writes its rows.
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
            ' The fixed attributes tie the type to this data set's namespace and to this table
            ' class by name. The string given for tableTypeName must match the class name.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MetodParmDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AssemblyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cast to AssemblyDataTable once, so each property reaches its column
        ''' object without a lookup by name.
        ''' </summary>
        Private tableAssembly As AssemblyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssembly = CType(Me.Table,AssemblyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i() As Integer
            Get
                ' Unlike the string properties, this getter has no Try. A DBNull here reaches the
                ' caller as InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableAssembly.iColumn),Integer)
            End Get
            Set
                Me(Me.tableAssembly.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j() As String
            Get
                ' Casting DBNull to String throws InvalidCastException, which is rewrapped here
                ' with the column and table names. Call IsjNull first when the column may be
                ' empty. Every string property below follows the same pattern.
                Try 
                    Return CType(Me(Me.tableAssembly.jColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'j' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.CodeBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodeBase' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.CodeBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EscapedCodeBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.EscapedCodeBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EscapedCodeBase' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.EscapedCodeBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flags' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HashAlgorithm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.HashAlgorithmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HashAlgorithm' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.HashAlgorithmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.KeyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyPair' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.KeyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcessorArchitecture() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.ProcessorArchitectureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessorArchitecture' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.ProcessorArchitectureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionCompatibility() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.VersionCompatibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionCompatibility' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.VersionCompatibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CultureInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssembly.CultureInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CultureInfo' in table 'Assembly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssembly.CultureInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.jColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjNull()
            ' This stores DBNull, so IsjNull returns True afterwards and the j getter throws until
            ' a value is set again.
            Me(Me.tableAssembly.jColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeBaseNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.CodeBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeBaseNull()
            Me(Me.tableAssembly.CodeBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEscapedCodeBaseNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.EscapedCodeBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEscapedCodeBaseNull()
            Me(Me.tableAssembly.EscapedCodeBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableAssembly.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tableAssembly.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHashAlgorithmNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.HashAlgorithmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHashAlgorithmNull()
            Me(Me.tableAssembly.HashAlgorithmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeyPairNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.KeyPairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeyPairNull()
            Me(Me.tableAssembly.KeyPairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableAssembly.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessorArchitectureNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.ProcessorArchitectureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessorArchitectureNull()
            Me(Me.tableAssembly.ProcessorArchitectureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNull()
            Me(Me.tableAssembly.VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionCompatibilityNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.VersionCompatibilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionCompatibilityNull()
            Me(Me.tableAssembly.VersionCompatibilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCultureInfoNull() As Boolean
            Return Me.IsNull(Me.tableAssembly.CultureInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCultureInfoNull()
            Me(Me.tableAssembly.CultureInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClassRows() As ClassRow()
            ' The relation is looked up by name. If no relation "Assembly_Class" exists, the
            ' lookup yields Nothing and GetChildRows throws. An assembly with no classes gives an
            ' empty array, not Nothing. The cast holds only while the child table's rows are
            ' ClassRow.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Assembly_Class")),ClassRow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClassRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in AssemblyRow, the table cast is taken once when the row is built.
            Me.tableClass = CType(Me.Table,ClassDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i() As Integer
            Get
                ' This getter has no Try either, so a DBNull in i reaches the caller as
                ' InvalidCastException.
                Return CType(Me(Me.tableClass.iColumn),Integer)
            End Get
            Set
                Me(Me.tableClass.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToAsm() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ToAsmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToAsm' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ToAsmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.jColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'j' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property System_RuntimeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.System_RuntimeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'System_RuntimeType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.System_RuntimeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyQualifiedName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.AssemblyQualifiedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyQualifiedName' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.AssemblyQualifiedNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attributes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.AttributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attributes' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.BaseTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.BaseTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
