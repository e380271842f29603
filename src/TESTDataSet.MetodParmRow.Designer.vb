Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AssemblyRowChangeEventHandler(ByVal sender As Object, ByVal e As AssemblyRowChangeEvent)
    
    Public Delegate Sub ClassRowChangeEventHandler(ByVal sender As Object, ByVal e As ClassRowChangeEvent)
    
    Public Delegate Sub MetodParmRowChangeEventHandler(ByVal sender As Object, ByVal e As MetodParmRowChangeEvent)
    
    Partial Public Class ClassRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsPrimitiveNull()
            Me(Me.tableClass.IsPrimitiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsPublicNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsPublicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsPublicNull()
            Me(Me.tableClass.IsPublicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsSealedNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsSealedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsSealedNull()
            Me(Me.tableClass.IsSealedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsSerializableNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsSerializableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsSerializableNull()
            Me(Me.tableClass.IsSerializableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsSpecialNameNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsSpecialNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsSpecialNameNull()
            Me(Me.tableClass.IsSpecialNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsUnicodeClassNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsUnicodeClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsUnicodeClassNull()
            Me(Me.tableClass.IsUnicodeClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsValueTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsValueTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsValueTypeNull()
            Me(Me.tableClass.IsValueTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsVisibleNull() As Boolean
            Return Me.IsNull(Me.tableClass.IsVisibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsVisibleNull()
            Me(Me.tableClass.IsVisibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemberTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.MemberTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemberTypeNull()
            Me(Me.tableClass.MemberTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetadataTokenNull() As Boolean
            Return Me.IsNull(Me.tableClass.MetadataTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetadataTokenNull()
            Me(Me.tableClass.MetadataTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMissingNull() As Boolean
            Return Me.IsNull(Me.tableClass.MissingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMissingNull()
            Me(Me.tableClass.MissingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ModuleNull() As Boolean
            Return Me.IsNull(Me.tableClass.ModuleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ModuleNull()
            Me(Me.tableClass.ModuleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableClass.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableClass.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_NamespaceNull() As Boolean
            Return Me.IsNull(Me.tableClass.NamespaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_NamespaceNull()
            Me(Me.tableClass.NamespaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReflectedTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.ReflectedTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReflectedTypeNull()
            Me(Me.tableClass.ReflectedTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStructLayoutAttributeNull() As Boolean
            Return Me.IsNull(Me.tableClass.StructLayoutAttributeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStructLayoutAttributeNull()
            Me(Me.tableClass.StructLayoutAttributeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeHandleNull() As Boolean
            Return Me.IsNull(Me.tableClass.TypeHandleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeHandleNull()
            Me(Me.tableClass.TypeHandleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeInitializerNull() As Boolean
            Return Me.IsNull(Me.tableClass.TypeInitializerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeInitializerNull()
            Me(Me.tableClass.TypeInitializerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnderlyingSystemTypeNull() As Boolean
            Return Me.IsNull(Me.tableClass.UnderlyingSystemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnderlyingSystemTypeNull()
            Me(Me.tableClass.UnderlyingSystemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMetodParmRows() As MetodParmRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Class_MetodParm")),MetodParmRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MetodParmRow
        Inherits Global.System.Data.DataRow
        
        Private tableMetodParm As MetodParmDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMetodParm = CType(Me.Table,MetodParmDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i() As Integer
            Get
                Return CType(Me(Me.tableMetodParm.iColumn),Integer)
            End Get
            Set
                Me(Me.tableMetodParm.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.ToClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToClass' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.ToClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attributes() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.AttributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attributes' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.AttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.DefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultValue' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.DefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.IsInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIn' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.IsInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsLcid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.IsLcidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLcid' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.IsLcidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOptional() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.IsOptionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOptional' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.IsOptionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.IsOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOut' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.IsOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRetval() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.IsRetvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRetval' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.IsRetvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Member() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.MemberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Member' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.MemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetadataToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.MetadataTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetadataToken' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.MetadataTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionalCustomModifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.OptionalCustomModifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionalCustomModifiers' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.OptionalCustomModifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParameterType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.ParameterTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParameterType' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.ParameterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RawDefaultValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.RawDefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RawDefaultValue' in table 'MetodParm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.RawDefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RequiredCustomModifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetodParm.RequiredCustomModifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RequiredCustomModifiers' in table 'MetodParm' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMetodParm.RequiredCustomModifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassRow() As ClassRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Class_MetodParm")),ClassRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Class_MetodParm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToClassNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.ToClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToClassNull()
            Me(Me.tableMetodParm.ToClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttributesNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.AttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttributesNull()
            Me(Me.tableMetodParm.AttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultValueNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.DefaultValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultValueNull()
            Me(Me.tableMetodParm.DefaultValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsInNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.IsInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsInNull()
            Me(Me.tableMetodParm.IsInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsLcidNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.IsLcidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsLcidNull()
            Me(Me.tableMetodParm.IsLcidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsOptionalNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.IsOptionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsOptionalNull()
            Me(Me.tableMetodParm.IsOptionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsOutNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.IsOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsOutNull()
            Me(Me.tableMetodParm.IsOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRetvalNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.IsRetvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRetvalNull()
            Me(Me.tableMetodParm.IsRetvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemberNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.MemberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemberNull()
            Me(Me.tableMetodParm.MemberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetadataTokenNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.MetadataTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetadataTokenNull()
            Me(Me.tableMetodParm.MetadataTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableMetodParm.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptionalCustomModifiersNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.OptionalCustomModifiersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptionalCustomModifiersNull()
            Me(Me.tableMetodParm.OptionalCustomModifiersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParameterTypeNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.ParameterTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParameterTypeNull()
            Me(Me.tableMetodParm.ParameterTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableMetodParm.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRawDefaultValueNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.RawDefaultValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRawDefaultValueNull()
            Me(Me.tableMetodParm.RawDefaultValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRequiredCustomModifiersNull() As Boolean
            Return Me.IsNull(Me.tableMetodParm.RequiredCustomModifiersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRequiredCustomModifiersNull()
            Me(Me.tableMetodParm.RequiredCustomModifiersColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AssemblyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AssemblyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AssemblyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AssemblyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClassRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClassRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClassRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClassRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MetodParmRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MetodParmRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MetodParmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MetodParmRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
