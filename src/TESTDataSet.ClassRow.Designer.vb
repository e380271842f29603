Option Strict Off
Option Explicit On

Partial Public Class TESTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassRow
        Inherits Global.System.Data.DataRow
        
        Private tableClass As ClassDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContainsGenericParameters() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ContainsGenericParametersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainsGenericParameters' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ContainsGenericParametersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeclaringMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.DeclaringMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclaringMethod' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.DeclaringMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeclaringType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.DeclaringTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclaringType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.DeclaringTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultBinder() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.DefaultBinderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultBinder' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.DefaultBinderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Delimiter() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.DelimiterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delimiter' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.DelimiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmptyTypes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.EmptyTypesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmptyTypes' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.EmptyTypesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterAttribute() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.FilterAttributeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilterAttribute' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.FilterAttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.FilterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilterName' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.FilterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterNameIgnoreCase() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.FilterNameIgnoreCaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilterNameIgnoreCase' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.FilterNameIgnoreCaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenericParameterAttributes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.GenericParameterAttributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenericParameterAttributes' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.GenericParameterAttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenericParameterPosition() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.GenericParameterPositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenericParameterPosition' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.GenericParameterPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasElementType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.HasElementTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasElementType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.HasElementTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasGenericArguments() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.HasGenericArgumentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasGenericArguments' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.HasGenericArgumentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsAbstract() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsAbstractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAbstract' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsAbstractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsAnsiClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsAnsiClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAnsiClass' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsAnsiClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsArray() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsArrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsArray' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsArrayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsAutoClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsAutoClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoClass' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsAutoClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsAutoLayout() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsAutoLayoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoLayout' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsAutoLayoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsByRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsByRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsByRef' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsByRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsClass' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsCOMObject() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsCOMObjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCOMObject' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsCOMObjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsContextful() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsContextfulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsContextful' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsContextfulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsEnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsEnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnum' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsEnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsExplicitLayout() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsExplicitLayoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExplicitLayout' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsExplicitLayoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsGenericParameter() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsGenericParameterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenericParameter' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsGenericParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsGenericType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsGenericTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenericType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsGenericTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsGenericTypeDefinition() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsGenericTypeDefinitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenericTypeDefinition' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsGenericTypeDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsImport() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsImportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsImport' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsInterface() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsInterfaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInterface' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsInterfaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsLayoutSequential() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsLayoutSequentialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLayoutSequential' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsLayoutSequentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsMarshalByRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsMarshalByRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMarshalByRef' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsMarshalByRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNested() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNested' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedAssembly() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedAssemblyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedAssembly' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedAssemblyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedFamANDAssem() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedFamANDAssemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedFamANDAssem' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedFamANDAssemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedFamily' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedFamORAssem() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedFamORAssemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedFamORAssem' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedFamORAssemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedPrivate() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedPrivateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedPrivate' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedPrivateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNestedPublic() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNestedPublicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNestedPublic' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNestedPublicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNotPublic() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsNotPublicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNotPublic' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsNotPublicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsPointer() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsPointerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPointer' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsPointerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsPrimitive() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsPrimitiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPrimitive' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsPrimitiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsPublic() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsPublicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPublic' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsPublicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsSealed() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsSealedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSealed' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsSealedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsSerializable() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.IsSerializableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSerializable' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.IsSerializableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
