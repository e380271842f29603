' Test helpers: a new database on the SQL Server stand-in that the test command started
' (TEST_SQLSERVER), Dump shown as the program shows it, and answers to its modal windows.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms

Public Module TestDatabase

    ' Points the program's own connection setting at a new, empty database.
    Public Sub UseNewDatabase()
        Global.DumpExe.Settings.Default("TESTConnectionString") = String.Format("Data Source={0};Initial Catalog=T{1:N};User ID=dump;Password=dump", Environment.GetEnvironmentVariable("TEST_SQLSERVER"), Guid.NewGuid())
    End Sub

    ' Runs a SELECT on that database; values go in as @p0, @p1 and so on.
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using command As New SqlCommand(sql, New SqlConnection(Global.DumpExe.Settings.Default.TESTConnectionString))
            For k As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & k, values(k))
            Next
            Dim result As New DataTable
            Using adapter As New SqlDataAdapter(command)
                adapter.Fill(result)
            End Using
            command.Connection.Dispose()
            Return result
        End Using
    End Function

    Public Sub AssertNothingStored()
        For Each table As String In {"Assembly", "Class", "MetodParm"}
            Xunit.Assert.Equal(0, Query("SELECT COUNT(*) FROM dbo." & table).Rows(0)(0))
        Next
    End Sub

    Public Function ShowDump() As Global.DumpExe.Dump
        Dim form As New Global.DumpExe.Dump
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' The FullName and Name cells of the grid's rows.
    Public Function GridRows(ByVal form As Global.DumpExe.Dump) As List(Of String)
        Dim rows As New List(Of String)
        For Each row As DataGridViewRow In form.DataGridView1.Rows
            rows.Add(row.Cells("FullName").Value & " | " & row.Cells("Name1").Value)
        Next
        Return rows
    End Function

    ' Answers the modal windows that open from now on, one answer each, in order, until disposed.
    Public Function Answer(ByVal ParamArray answers() As Action(Of Form)) As IDisposable
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim answered As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso open IsNot answered AndAlso pending.Count > 0 Then
                                           answered = open
                                           pending.Dequeue()(open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    ' Types a path into the file dialog and opens it, or cancels the dialog when path is Nothing.
    Public Function ChooseFile(Optional ByVal path As String = Nothing) As Action(Of Form)
        Return Sub(dialog)
                   For Each box As ComboBox In dialog.Controls.OfType(Of ComboBox)()
                       If box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = path
                   Next
                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = If(path Is Nothing, "Cancel", "Open")).PerformClick()
               End Sub
    End Function

    ' Saves a library whose public type uses, as use makes it, a type of a dependency that is
    ' never saved, and returns the library's path.
    Public Function LibraryWithMissingDependency(ByVal use As Action(Of Emit.TypeBuilder, Type)) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim name As String = "L" & Guid.NewGuid().ToString("N")
        IO.Directory.CreateDirectory(folder)
        Dim dependency As Emit.AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName(name & "Dependency"), Emit.AssemblyBuilderAccess.Save, folder)
        Dim missing As Type = dependency.DefineDynamicModule(name & "Dependency", name & "Dependency.dll").DefineType("Missing", TypeAttributes.Public).CreateType()
        Dim library As Emit.AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName(name), Emit.AssemblyBuilderAccess.Save, folder)
        Dim type As Emit.TypeBuilder = library.DefineDynamicModule(name, name & ".dll").DefineType("Uses", TypeAttributes.Public)
        use(type, missing)
        type.CreateType()
        library.Save(name & ".dll")
        Return IO.Path.Combine(folder, name & ".dll")
    End Function

    ' Keeps the text of a message box (Mono's MessageBoxForm holds it in msgbox_text), then closes it.
    Public Function ReadMessage(ByVal shown As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                   box.Controls.OfType(Of Button)().First().PerformClick()
               End Sub
    End Function

End Module
