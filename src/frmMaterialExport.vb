''' <summary>
''' A form that exports material articles from an Access or MySQL database into a new SQLite file
''' and uploads that file to the transfer service. Load copies My.Settings into the text boxes and
''' radio buttons. Each button writes them back through SaveSettings first, because Export, Upload
''' and ReadMaterialTable read their values from My.Settings rather than from the controls. Export
''' pulls the Artikel and Langtexte tables through ReadMaterialTable, builds each article's long
''' text with Get_DNLangtext and writes the rows to SQLite_Path, which Upload later streams to the
''' server. Errors raised inside either action's Try are appended to ErrorLog.txt through
''' WriteErrorLog and reported in lblStatus.
''' </summary>
Public Class frmMaterialExport

    Private Sub frmMaterialExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtServer.Text = My.Settings.Server
        txtPort.Text = My.Settings.Port
        txtUser.Text = My.Settings.User
        txtPW.Text = My.Settings.PW
        txtMySQL_DB.Text = My.Settings.MySQL_DB
        ' DB_Auswahl 1 selects Access; any other stored value shows as MySQL.
        rbAccess.Checked = My.Settings.DB_Auswahl = 1
        rbMySQL.Checked = Not rbAccess.Checked
        txtMaterialMDB_Path.Text = My.Settings.MaterialMDB_Path
        txtSQLite_Path.Text = My.Settings.SQLite_Path
        txtTransferUser.Text = My.Settings.TransferUser
        txtTransferPW.Text = My.Settings.TransferPW
    End Sub

    ''' <summary>
    ''' Stores the fields in My.Settings; the jobs read their values from there.
    ''' </summary>
    Private Sub SaveSettings()
        My.Settings.Server = txtServer.Text
        My.Settings.Port = txtPort.Text
        My.Settings.User = txtUser.Text
        My.Settings.PW = txtPW.Text
        My.Settings.MySQL_DB = txtMySQL_DB.Text
        My.Settings.DB_Auswahl = If(rbAccess.Checked, 1, 0)
        My.Settings.MaterialMDB_Path = txtMaterialMDB_Path.Text
        My.Settings.SQLite_Path = txtSQLite_Path.Text
        My.Settings.TransferUser = txtTransferUser.Text
        My.Settings.TransferPW = txtTransferPW.Text
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' SaveSettings must run before Export, because Export reads the path and connection values
        ' from My.Settings. Without it, edits made in the form would be ignored.
        SaveSettings()
        Export()
    End Sub

    ''' <summary>
    ''' Writes every article with its built long text into a new SQLite file at SQLite_Path, in one
    ''' transaction; the status label shows the number of articles. A failure is logged and shown
    ''' there instead.
    ''' </summary>
    Private Sub Export()
        Dim s As My.MySettings = My.Settings
        Try
            ' Both source tables are read completely before the old SQLite file is touched. A
            ' failing read, such as a rejected MySQL login, therefore creates no new file and
            ' leaves any existing one in place.
            Dim dt_Artikel As DataTable = ReadMaterialTable("SELECT * FROM Artikel")
            Dim dt_Langtexte As DataTable = ReadMaterialTable("SELECT * FROM Langtexte")

            ' The target is deleted and recreated on each export, so the file holds only this
            ' run's articles.
            If IO.File.Exists(s.SQLite_Path) Then IO.File.Delete(s.SQLite_Path)
            ' Pooling=False keeps the connection out of a pool, so disposing it releases the file
            ' for later opening, deletion or upload.
            Using conn As New SqliteConnection("Data Source=" & s.SQLite_Path & ";Pooling=False")
                conn.Open()
                Using cmd As New SqliteCommand("CREATE TABLE Artikel (LfKennz TEXT, ArtikelNr TEXT, Kurztext1 TEXT, Kurztext2 TEXT, Langtext TEXT)", conn)
                    cmd.ExecuteNonQuery()
                End Using
                ' All inserts share one transaction. If a row throws, the Using disposes the
                ' uncommitted transaction and rolls it back, which leaves the new file with an
                ' empty Artikel table.
                Using tr As SqliteTransaction = conn.BeginTransaction(),
                      cmd As New SqliteCommand("INSERT INTO Artikel (LfKennz, ArtikelNr, Kurztext1, Kurztext2, Langtext) VALUES (@LfKennz, @ArtikelNr, @Kurztext1, @Kurztext2, @Langtext)", conn, tr)
                    For Each row As DataRow In dt_Artikel.Rows
                        ' One command is reused for every row, so the previous row's parameters
                        ' are removed first. ToString turns DBNull fields into empty strings.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@LfKennz", row("LfKennz").ToString)
                        cmd.Parameters.AddWithValue("@ArtikelNr", row("ArtikelNr").ToString)
                        cmd.Parameters.AddWithValue("@Kurztext1", row("Kurztext1").ToString)
                        cmd.Parameters.AddWithValue("@Kurztext2", row("Kurztext2").ToString)
                        cmd.Parameters.AddWithValue("@Langtext", Get_DNLangtext(row, s.Server, s.User, s.PW, s.Port, s.MySQL_DB, s.DB_Auswahl, s.MaterialMDB_Path, dt_Langtexte))
                        cmd.ExecuteNonQuery()
                    Next
                    tr.Commit()
                End Using
            End Using

            ' This is the number of rows read from the source, which equals the rows inserted once
            ' Commit has succeeded.
            lblStatus.Text = dt_Artikel.Rows.Count & " Artikel exportiert nach " & s.SQLite_Path
        Catch ex As Exception
            WriteErrorLog(ex.Message & " " & ex.StackTrace)
            lblStatus.Text = "Fehler beim Export: " & ex.Message
        End Try
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        ' Upload reads SQLite_Path and the transfer login from My.Settings, so the form values are
        ' saved first.
        SaveSettings()
        Upload()
    End Sub

    ''' <summary>
    ''' Sends the SQLite file to the transfer server of the app.config endpoint; a failure is
    ''' logged and shown in the status label.
    ''' </summary>
    Private Sub Upload()
        Dim s As My.MySettings = My.Settings
        Try
            ' The parameterless constructor takes its endpoint from the application configuration.
            Dim client As New TransferService.TransferServiceClient()
            Using file As IO.FileStream = IO.File.OpenRead(s.SQLite_Path)
                ' The arguments are ArtikelAbw, FileName, Info, Length, Name, PW, User and the
                ' stream. Only the file name, length, transfer password and user are filled, as
                ' the upload test reads back. The file stays open until the call returns.
                client.UploadFile("", IO.Path.GetFileName(s.SQLite_Path), "", file.Length, "", s.TransferPW, s.TransferUser, file)
            End Using
            client.Close()
            lblStatus.Text = IO.Path.GetFileName(s.SQLite_Path) & " hochgeladen"
        Catch ex As Exception
            WriteErrorLog(ex.Message & " " & ex.StackTrace)
            lblStatus.Text = "Fehler beim Hochladen: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Reads a whole table from the material database chosen by DB_Auswahl (0 MySQL, 1 Access).
    ''' </summary>
    Private Function ReadMaterialTable(SQL As String) As DataTable
        Dim s As My.MySettings = My.Settings
        Dim dt As New DataTable
        ' Only 1 selects Access; every other value reads from MySQL.
        If s.DB_Auswahl = 1 Then
            Using da As New OleDb.OleDbDataAdapter(SQL, "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & s.MaterialMDB_Path)
                ' Fill opens and closes the connection itself, so no connection outlives the call.
                da.Fill(dt)
            End Using
        Else
            Using da As New MySqlDataAdapter(SQL, "server=" & s.Server & ";port=" & s.Port & ";user=" & s.User & ";pwd=" & s.PW & ";database=" & s.MySQL_DB & ";")
                da.Fill(dt)
            End Using
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Appends one dated line to ErrorLog.txt beside the program.
    ''' </summary>
    Public Shared Sub WriteErrorLog(Text As String)
        ' The log lives in the program's base directory. AppendAllText creates the file when it is
        ' missing, which the tests rely on after deleting it.
        Dim Path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorLog.txt")
        IO.File.AppendAllText(Path, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Text & vbNewLine)
    End Sub

End Class
