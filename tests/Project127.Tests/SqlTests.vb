Imports System.Net
Imports System.Net.Sockets
Imports Mono.Data.Sqlite

''' <summary>SQL mode against the SQL Server stand-in (stubs/SqlServer), started on a free
''' loopback port with a new database for each test.</summary>
Public Class SqlTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test gets its own server process
    ''' and database file.
    ''' </summary>
    Private ReadOnly server As Process
    ''' <summary>
    ''' GetTempFileName creates both files; the database file is deleted in New so that the server
    ''' creates it itself.
    ''' </summary>
    Private ReadOnly databaseFile As String = Path.GetTempFileName()
    Private ReadOnly connectionFile As String = Path.GetTempFileName()
    ''' <summary>
    ''' Captured at construction so that Dispose can restore the shared field.
    ''' </summary>
    Private ReadOnly savedConnectionFile As String = Form1.gbConnectionFileName

    Public Sub New()
        ' Port 0 lets the system pick a free loopback port; the listener is stopped so that the
        ' server can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        File.Delete(databaseFile)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        ' The arguments are the executable, the port, the database path and the SQL script path,
        ' with each path quoted.
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", Path.Combine(folder, "SqlServerStandIn.exe"), port, databaseFile, Path.Combine(folder, "BDEData.sql"))) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server writes its first line, so no test connects before then.
        server.StandardOutput.ReadLine()
        File.WriteAllText(connectionFile, String.Format("Data Source=127.0.0.1,{0};Initial Catalog=BDE;User ID=bde;Password=bde", port))
        Form1.gbConnectionFileName = connectionFile
    End Sub

    ''' <summary>
    ''' Kills the server and resets each shared Form1 field these tests change, so later tests start
    ''' with no database open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Form1.gbConnectionFileName = savedConnectionFile
        Form1.OpenMode = Form1.OpenNoDatabase
        Form1.SQLTable = "BDEData"
        Form1.SQLFieldname_F2 = ""
        File.Delete(databaseFile)
        File.Delete(connectionFile)
    End Sub

    ''' <summary>
    ''' Reads the database file directly, joining each row's values with "|"; a null value becomes
    ''' empty text, which is what the trailing "||" in the assertions checks.
    ''' </summary>
    Private Function Rows(query As String) As List(Of String)
        Dim result As New List(Of String)
        Using database As New SqliteConnection("Data Source=" & databaseFile)
            database.Open()
            Using reader = New SqliteCommand(query, database).ExecuteReader()
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    result.Add(String.Join("|", values))
                End While
            End Using
        End Using
        Return result
    End Function

    Private Function StartSqlMode() As Form1
        Dim main As Form1 = ShownMainWindow()
        ' Presses SQL Connect, selects the first list entry, presses SQL Connect again, then
        ' answers the OK box that follows.
        WithAnswers(Sub() main.BT_StartSql.PerformClick(),
                    Sub(window)
                        Press("SQL Connect")(window)
                        CType(window, Form_SQL1).ListBox1.SelectedIndex = 0
                        Press("SQL Connect")(window)
                    End Sub,
                    Press("OK"))
        Return main
    End Function

    <Fact>
    Public Sub CapturedRecordLandsInTheMappedColumns()
        Dim main As Form1 = StartSqlMode()
        Assert.Equal(Form1.OpenSql, Form1.OpenMode)
        Assert.True(main.PanelEx_Sql.Visible)
        main.TextBoxX_F1.Text = "A100"
        main.TextBoxX_F2.Text = "not mapped"
        main.TextBoxX_F3.Text = "M-7"
        main.ButtonX_Save.PerformClick()
        ' F2 is not mapped, so its text appears nowhere; xToDo and xInfo stay null and show as
        ' empty.
        Assert.Equal({main.TB_User.Text & "|" & main.TB_Type.Text & "|A100|M-7||"}, Rows("SELECT xUserId, xType, xJobId, xOrderNo, xToDo, xInfo FROM BDEData"))
        Assert.Single(Rows("SELECT xDate FROM BDEData WHERE xDate IS NOT NULL"))
    End Sub

    <Fact>
    Public Sub AMissingTableIsReportedAndNothingIsWritten()
        Dim main As Form1 = StartSqlMode()
        ' Only the table name is wrong, so the insert fails and its error box is the one window
        ' answered.
        Form1.SQLTable = "NoSuchTable"
        Dim captions = WithAnswers(Sub() main.ButtonX_Save.PerformClick(), Press("OK"))
        Assert.Equal({"Write 2 SQL"}, captions)
        ' The record still stays in the local table.
        Assert.Equal(1, Form1.DataTable_DT1.Rows.Count)
        Dim written As Boolean = True
        ' Calling the insert directly on the current row must also return False.
        WithAnswers(Sub() written = Modul_SQL.InsertSQLValue_DRV(main.BindingSource1(0)), Press("OK"))
        Assert.False(written)
    End Sub

    <Fact>
    Public Sub SetupTestWritesOnlyWithF2Mapped()
        Dim main As Form1 = StartSqlMode()
        Dim result As Boolean = True
        ' Without an F2 mapping, the direct insert returns False.
        WithAnswers(Sub() result = Modul_SQL.InsertSQLValue("User1", "123456", "ABCDEF", "abcdef", "TEST"), Press("OK"))
        Assert.False(result)

        Form1.SQLFieldname_F2 = "xInfo"
        Dim captions = WithAnswers(Sub() main.BT_Setup.PerformClick(),
                                   Sub(window)
                                       ' Tab index 2 holds the Test! button.
                                       CType(window, Form3_Setup).TabControl2.SelectedTabIndex = 2
                                       Press("Test!")(window)
                                       window.DialogResult = DialogResult.Cancel
                                   End Sub,
                                   Press("OK"))
        ' The last box answered has an empty caption.
        Assert.Equal("", captions.Last())
        ' The row shows that F2's value, ABCDEF, now lands in xInfo.
        Assert.Equal({"User1|123456|ABCDEF|abcdef"}, Rows("SELECT xUserId, xJobId, xInfo, xOrderNo FROM BDEData"))
    End Sub

    <Fact>
    Public Sub DebugModeShowsTheSqlAndNoWritesNothing()
        Dim main As Form1 = StartSqlMode()
        main.BT_DebugMode.PerformClick()
        Try
            Dim captions = WithAnswers(Sub() main.ButtonX_Save.PerformClick(), Press("No"))
            ' In debug mode each write first asks with the SQL shown; No writes nothing, and Yes
            ' writes one row.
            Assert.Equal({"InsertSQLValue_DRV 00138"}, captions)
            Assert.Empty(Rows("SELECT * FROM BDEData"))
            WithAnswers(Sub() main.ButtonX_Save.PerformClick(), Press("Yes"))
            Assert.Single(Rows("SELECT * FROM BDEData"))
        Finally
            ' Clicking again switches debug mode off for the shared window.
            main.BT_DebugMode.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub EditSavesTheConnectionFile()
        Dim main As Form1 = ShownMainWindow()
        WithAnswers(Sub() main.BT_StartSql.PerformClick(),
                    Sub(window)
                        ' Edit opens the connection editor, which the next answer handles; the SQL
                        ' dialog is then cancelled.
                        Press("Edit")(window)
                        window.DialogResult = DialogResult.Cancel
                    End Sub,
                    Sub(window)
                        Dim edit As Form_ChangeINI = CType(window, Form_ChangeINI)
                        ' A blank line sits between the two strings; the saved file must drop it
                        ' and keep two lines.
                        edit.TextBox1.Text = "Data Source=127.0.0.1,1" & vbCrLf & vbCrLf & "Data Source=127.0.0.1,2"
                        edit.CheckBox_Save.Checked = True
                        Press("OK")(window)
                    End Sub,
                    Press("OK"))
        Assert.Equal({"Data Source=127.0.0.1,1", "Data Source=127.0.0.1,2"}, File.ReadAllLines(connectionFile))
        ' Cancelling the SQL dialog leaves no database open.
        Assert.Equal(Form1.OpenNoDatabase, Form1.OpenMode)
    End Sub

End Class
