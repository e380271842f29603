' One test a job, through Dump as the program creates it, its toolbar buttons clicked and its
' dialogs answered as a user would.
Imports System.Reflection
Imports DumpExe.TESTDataSetTableAdapters
Imports Xunit

Public Class JobTests

    ''' <summary>
    ''' Inserts one Assembly row through the program's own table adapter. j is the key, and fullName
    ''' and name go to the cells that GridRows reads as FullName and Name1. Every other argument is
    ''' an empty string.
    ''' </summary>
    Private Shared Sub StoreAssembly(ByVal j As String, ByVal fullName As String, ByVal name As String)
        Call New AssemblyTableAdapter().Insert(j, "", "", "", fullName, "", "", name, "", "", "", "")
    End Sub

    <Fact>
    Public Sub StartListsTheStoredAssemblies()
        UseNewDatabase()
        StoreAssembly("a1", "First, Version=1.0.0.0", "First")
        StoreAssembly("a2", "Second, Version=2.0.0.0", "Second")
        ' The rows are stored before the form is shown, so loading the form is what fills the
        ' grid. The expected list is in insertion order.
        Using form As DumpExe.Dump = ShowDump()
            Assert.Equal("Dump сборки (by DevAuthor)", form.Text)
            Assert.Equal({"First, Version=1.0.0.0 | First", "Second, Version=2.0.0.0 | Second"}, GridRows(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddStoresTheAssemblyItsTypesAndTheirMethodsParameters()
        UseNewDatabase()
        ' The test assembly itself is the chosen file, so reflection on it gives the exact types
        ' and parameters that the program should have stored.
        Dim chosen As Assembly = GetType(JobTests).Assembly
        Using form As DumpExe.Dump = ShowDump()
            ' Answer must be set up before the click. PerformClick opens a modal file dialog and
            ' only returns once the timer has answered it. Disposing the timer afterwards stops
            ' answering.
            Using Answer(ChooseFile(chosen.Location))
                form.ToolStripButton1.PerformClick()
            End Using
        End Using
        Dim stored As DataTable = Query("SELECT j, FullName, Name FROM dbo.Assembly")
        Assert.Equal(1, stored.Rows.Count)
        Assert.Equal(chosen.FullName, stored.Rows(0)("FullName"))
        Dim j As String = CStr(stored.Rows(0)("j"))
        Dim classes As DataTable = Query("SELECT j, FullName FROM dbo.Class WHERE ToAsm = @p0", j)
        Dim types() As Type = chosen.GetExportedTypes()
        ' Both sides are sorted names, so the order of storing does not matter. However, every
        ' exported type must appear exactly once, with none missing and none extra.
        Assert.Equal(types.Select(Function(t) t.FullName).OrderBy(Function(n) n).ToArray(), classes.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("FullName"))).OrderBy(Function(n) n).ToArray())
        For Each row As DataRow In classes.Rows
            Dim type As Type = types.Single(Function(t) t.FullName = CStr(row("FullName")))
            ' GetMethods also returns public inherited methods, so their parameters must be stored
            ' too. Each parameter is keyed as the method's signature text plus its name, matching
            ' the Member and Name columns.
            Dim parameters() As String = type.GetMethods().SelectMany(Function(m) m.GetParameters()).Select(Function(p) p.Member.ToString() & " " & p.Name).OrderBy(Function(n) n).ToArray()
            Dim rows As DataTable = Query("SELECT Member, Name FROM dbo.MetodParm WHERE ToClass = @p0", row("j"))
            Assert.Equal(parameters, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Member")) & " " & CStr(r("Name"))).OrderBy(Function(n) n).ToArray())
        Next
        ' Equal counts with and without the join to Class show that no parameter row points at a
        ' class that was not stored.
        Assert.Equal(Query("SELECT COUNT(*) FROM dbo.MetodParm").Rows(0)(0), Query("SELECT COUNT(*) FROM dbo.MetodParm m JOIN dbo.Class c ON c.j = m.ToClass").Rows(0)(0))
        ' ChooseFile's optional path defaults to Nothing, which is stored as an empty string.
        Dim path As DataTable = Query("SELECT DefaultValue, RawDefaultValue FROM dbo.MetodParm WHERE Name = @p0 AND Member LIKE @p1", "path", "%ChooseFile%")
        Assert.Equal({"", ""}, path.Rows.Cast(Of DataRow).Single().ItemArray)
    End Sub

    <Fact>
    Public Sub AddStoresNothingWhenTheFileIsNoAssemblyOrADependencyIsMissingOrTheDialogIsCancelled()
        UseNewDatabase()
        Dim text As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(text, "no assembly")
        ' Then libraries whose base type, field type or method parameter type can't be loaded.
        Dim files() As String = {text,
            LibraryWithMissingDependency(Sub(type, missing) type.SetParent(missing)),
            LibraryWithMissingDependency(Sub(type, missing) type.DefineField("field", missing, FieldAttributes.Private)),
            LibraryWithMissingDependency(Sub(type, missing) type.DefineMethod("Take", MethodAttributes.Public, Nothing, {missing}).GetILGenerator().Emit(Emit.OpCodes.Ret))}
        Dim shown As New List(Of String)
        Using form As DumpExe.Dump = ShowDump()
            For Each file As String In files
                Using Answer(ChooseFile(file), ReadMessage(shown))
                    form.ToolStripButton1.PerformClick()
                End Using
            Next
            ' ChooseFile() with no path cancels the dialog. The queued ReadMessage finds no
            ' message box then, which is why shown ends with exactly one entry per file.
            Using Answer(ChooseFile(), ReadMessage(shown))
                form.ToolStripButton1.PerformClick()
            End Using
        End Using
        IO.File.Delete(text)
        Assert.Equal(files.Length, shown.Count)
        For k As Integer = 0 To files.Length - 1
            Assert.StartsWith("Невозможно прочитать сборку" & vbNewLine & files(k), shown(k))
        Next
        AssertNothingStored()
    End Sub

    <Fact>
    Public Sub RefreshShowsARowStoredAfterStart()
        UseNewDatabase()
        StoreAssembly("a1", "First, Version=1.0.0.0", "First")
        Using form As DumpExe.Dump = ShowDump()
            ' This row is stored after the form has loaded, so the grid shows only the first row
            ' until ToolStripButton2 reloads it.
            StoreAssembly("a2", "Later, Version=3.0.0.0", "Later")
            Assert.Equal({"First, Version=1.0.0.0 | First"}, GridRows(form))
            form.ToolStripButton2.PerformClick()
            Assert.Equal({"First, Version=1.0.0.0 | First", "Later, Version=3.0.0.0 | Later"}, GridRows(form))
        End Using
    End Sub

End Class
