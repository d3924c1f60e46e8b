' Opens the Interface Config dialog as the program does, on a CCSites database that each test makes
' from the shipped schema, and works it through its own grids and buttons.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ConfigSiteTests
    Private dbPath As String

    <SetUp>
    Public Sub MakeDatabase()
        ' Each test gets its own random temp folder, so tests never share a database file.
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        ' A connection string using |DataDirectory| resolves to this folder, so the form under
        ' test opens this test's database.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        dbPath = IO.Path.Combine(dir, "CCSites.db")
        Execute(IO.File.ReadAllText(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "CCSites.sql")))
        ' The UPDATE has no WHERE and relies on the schema script having inserted the
        ' configuration row; on an empty table it would change nothing.
        Execute("UPDATE [Configuration] SET [RALRIRO Server] = @p0, scan_delay = @p1", "old.example", 5)
        ' This is the only software row, which the tests find at grid row 0.
        Execute("INSERT INTO [Management Software vs PHP File] VALUES (@p0, @p1, @p2)", "Yardi", "yardi.txt", "yardi.php")
    End Sub

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & dbPath), command As New SqliteCommand(sql, connection)
            connection.Open()
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' SQLite hands integers back as Long, which is why the save test expects 12L and not 12.
    ''' </summary>
    Private Function Query(ByVal sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqliteDataAdapter(sql, "Data Source=" & dbPath)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' The main form as My.Application makes it when the program starts.
    Private Function OpenDialog() As RenviRio.Config_Site
        Dim application As New RenviRio.My.MyApplication()
        ' OnCreateMainForm is not public, so it is called through reflection; it sets the
        ' non-public MainForm read next.
        application.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(application, Nothing)
        Dim form = CType(application.GetType().GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(application), RenviRio.Config_Site)
        form.Show()
        ' Show raises Load, and DoEvents pumps pending window messages before the test reads the
        ' grids.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Mimics typing: BeginEdit(True) selects the cell text, setting the editor's text replaces it,
    ''' and EndEdit commits it to the bound row.
    ''' </summary>
    Private Shared Sub Type(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    <Test>
    Public Sub StartShowsTheConfigurationAndManagementSoftwareRows()
        Dim form = OpenDialog()
        Assert.That(form.Text, [Is].EqualTo("Interface Config"))
        ' Grid column 0 holds RALRIRO Server and column 1 holds scan_delay, so ID is not at grid
        ' column 0.
        Dim configuration = form.ConfigurationDataGridView.Rows(0)
        Assert.That(configuration.Cells(0).Value, [Is].EqualTo("old.example"))
        Assert.That(configuration.Cells(1).Value, [Is].EqualTo(5))
        Dim software = form.Management_Software_vs_PHP_FileDataGridView.Rows(0)
        Assert.That({software.Cells(0).Value, software.Cells(1).Value, software.Cells(2).Value}, [Is].EqualTo({"Yardi", "yardi.txt", "yardi.php"}))
        form.Close()
    End Sub

    <Test>
    Public Sub SaveWritesTheConfigurationAndSetsTheServerUrl()
        Dim form = OpenDialog()
        Type(form.ConfigurationDataGridView, 0, 0, "new.example.org")
        Type(form.ConfigurationDataGridView, 0, 1, "12")
        ' Set to a nonzero value so the assert below shows that OK resets it to 0.
        RenviRio.Module1.site_row_index = 3
        form.OK_Button.PerformClick()
        Assert.That(form.DialogResult, [Is].EqualTo(DialogResult.OK))
        Dim row = Query("SELECT * FROM [Configuration]").Rows(0)
        Assert.That({row("RALRIRO Server"), row("scan_delay")}, [Is].EqualTo({"new.example.org", 12L}))
        Assert.That(RenviRio.Module1.site_row_index, [Is].EqualTo(0))
        Assert.That(RenviRio.Module1.ralriro_server_url, [Is].EqualTo("https://new.example.org"))

        form = OpenDialog()
        Type(form.ConfigurationDataGridView, 0, 0, "https://secure.example.org")
        form.OK_Button.PerformClick()
        Assert.That(RenviRio.Module1.ralriro_server_url, [Is].EqualTo("https://secure.example.org"))

        ' A fresh database holds the configuration row with no server yet.
        Execute("UPDATE [Configuration] SET [RALRIRO Server] = NULL")
        form = OpenDialog()
        ' With a NULL server, OK must still save and close with DialogResult OK.
        form.OK_Button.PerformClick()
        Assert.That(form.DialogResult, [Is].EqualTo(DialogResult.OK))
    End Sub

    <Test>
    Public Sub SaveWritesTheManagementSoftwareRowsLeftAfterAddAndDelete()
        Dim form = OpenDialog()
        Dim grid = form.Management_Software_vs_PHP_FileDataGridView
        ' The new row goes after Yardi, at grid row 1.
        form.BindingNavigatorAddNewItem.PerformClick()
        Type(grid, 1, 0, "RealPage")
        Type(grid, 1, 1, "realpage.txt")
        Type(grid, 1, 2, "realpage.php")
        form.BindingNavigatorAddNewItem.PerformClick()
        Type(grid, 2, 0, "Entrata")
        ' PHP File is left empty, so it is stored as NULL, and String.Join renders that NULL as an
        ' empty field: Entrata|entrata.txt|.
        Type(grid, 2, 1, "entrata.txt")
        ' Making Yardi's cell current moves the binding position there, so Delete removes Yardi.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        form.BindingNavigatorDeleteItem.PerformClick()
        form.OK_Button.PerformClick()

        Dim saved = Query("SELECT * FROM [Management Software vs PHP File] ORDER BY [Management Software]")
        Assert.That(saved.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"Entrata|entrata.txt|", "RealPage|realpage.txt|realpage.php"}))
        Dim reloaded = form.CCSitesDataSet.Management_Software_vs_PHP_File
        ' After saving, every row is Unchanged, so a later save would write nothing again.
        Assert.That(reloaded.Rows.Cast(Of DataRow).Select(Function(r) r.RowState), [Is].All.EqualTo(DataRowState.Unchanged))
        Assert.That(reloaded.Rows.Cast(Of DataRow).Select(Function(r) r("Management Software")), [Is].EquivalentTo({"Entrata", "RealPage"}))
    End Sub

    <Test>
    Public Sub CancelClosesWithoutSaving()
        Dim form = OpenDialog()
        Type(form.ConfigurationDataGridView, 0, 0, "cancelled.example")
        Type(form.Management_Software_vs_PHP_FileDataGridView, 0, 1, "cancelled.txt")
        form.Cancel_Button.PerformClick()
        ' Cancel closes the dialog, and the database still holds the seeded values, although the
        ' edits reached the grids.
        Assert.That(form.DialogResult, [Is].EqualTo(DialogResult.Cancel))
        Assert.That(Query("SELECT [RALRIRO Server] FROM [Configuration]").Rows(0)(0), [Is].EqualTo("old.example"))
        Assert.That(Query("SELECT [Interface File] FROM [Management Software vs PHP File]").Rows(0)(0), [Is].EqualTo("yardi.txt"))
    End Sub
End Class
