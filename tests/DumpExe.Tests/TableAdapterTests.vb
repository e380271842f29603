' The table adapters' rules for values that are Nothing: a key column refuses it before anything is
' sent, any other column is stored as NULL.
Imports DumpExe.TESTDataSetTableAdapters
Imports Xunit

Public Class TableAdapterTests

    <Fact>
    Public Sub NothingInAKeyColumnIsRefusedAndNothingIsStored()
        UseNewDatabase()
        ' s is an empty string rather than Nothing, so only the first argument is Nothing.
        ' ParamName therefore names that key column alone.
        Dim s As String = ""
        Assert.Equal("j", Assert.Throws(Of ArgumentNullException)(Sub() Call New AssemblyTableAdapter().Insert(Nothing, s, s, s, s, s, s, s, s, s, s, s)).ParamName)
        Assert.Equal("ToAsm", Assert.Throws(Of ArgumentNullException)(Sub() Call New ClassTableAdapter().Insert(Nothing, "c1", s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s)).ParamName)
        Assert.Equal("ToClass", Assert.Throws(Of ArgumentNullException)(Sub() Call New MetodParmTableAdapter().Insert(Nothing, s, s, s, s, s, s, s, s, s, s, s, s, s, s, s)).ParamName)
        ' Runs after all three throws and proves that no row reached the database.
        AssertNothingStored()
    End Sub

    <Fact>
    Public Sub NothingInAnyOtherColumnIsStoredAsNull()
        UseNewDatabase()
        Dim n As String = Nothing
        ' Insert returns the number of rows affected, so 1 means the row was stored even though
        ' every other value is Nothing.
        Assert.Equal(1, New AssemblyTableAdapter().Insert("a1", n, n, n, n, n, n, n, n, n, n, n))
        Assert.Equal(1, New MetodParmTableAdapter().Insert("c1", n, n, n, n, n, n, n, n, n, n, n, n, n, n, n))
        Dim assembly As New DumpExe.TESTDataSet.AssemblyDataTable
        Call New AssemblyTableAdapter().Fill(assembly)
        ' The first two columns are left out, and every later column of the row read back through
        ' the adapter must be NULL.
        Assert.All(assembly.Columns.Cast(Of DataColumn).Skip(2), Sub(column) Assert.True(assembly(0).IsNull(column), column.ColumnName))
        Dim parameter As DataTable = Query("SELECT * FROM dbo.MetodParm WHERE ToClass = @p0", "c1")
        Assert.All(parameter.Columns.Cast(Of DataColumn).Skip(2), Sub(column) Assert.True(parameter.Rows(0).IsNull(column), column.ColumnName))
    End Sub

End Class
