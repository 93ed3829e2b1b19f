<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Needs the MariaDB database material_test with the tables of src/Material.sql and the user
''' material (password material), as .ci/run makes them.
''' </summary>
Public Class ExportTests

    ''' <summary>
    ''' This connection seeds the test database with the same values that ExportWith types into the
    ''' form.
    ''' </summary>
    Private Const MaterialDb As String = "server=localhost;port=3306;user=material;pwd=material;database=material_test;"

    Private Shared Sub Execute(SQL As String, ParamArray Values() As Object)
        Using conn As New MySqlConnection(MaterialDb), cmd As New MySqlCommand(SQL, conn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Show raises Load, so the settings are loaded before the fields are overwritten. MySQL is
    ''' forced, and the password is the only input the tests vary. PerformClick runs the export
    ''' before returning.
    ''' </summary>
    Private Shared Function ExportWith(PW As String, SQLitePath As String) As frmMaterialExport
        Dim form As New frmMaterialExport
        form.Show()
        form.txtServer.Text = "localhost"
        form.txtPort.Text = "3306"
        form.txtUser.Text = "material"
        form.txtPW.Text = PW
        form.txtMySQL_DB.Text = "material_test"
        form.rbMySQL.Checked = True
        form.txtSQLite_Path.Text = SQLitePath
        form.btnExport.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Exportieren_WritesEveryArticleWithItsLongTextToSQLite()
        ' Both tables are emptied, so the export count is exactly the three articles inserted
        ' below.
        Execute("DELETE FROM Artikel")
        Execute("DELETE FROM Langtexte")
        Execute("INSERT INTO Langtexte (LfKennz, LangtextNr, Langtext) VALUES (@p0, @p1, @p2)", "LF1", "7", "Stahlrohr verzinkt")
        Execute("INSERT INTO Langtexte (LfKennz, LangtextNr, Langtext) VALUES (@p0, @p1, @p2)", "LF1", "8", "L=$$$ mm")
        Dim insert As String = "INSERT INTO Artikel (LfKennz, ArtikelNr, TextKennz, Kurztext1, Kurztext2, Dimtext, LangtextNr) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)"
        ' Text code 61 asks for short texts, long text and dimension. E|8|500$ fills text 8,
        ' "L=$$$ mm", to give "L=500 mm".
        Execute(insert, "LF1", "R-1", 61, "Rohr", "DN 20", "E|8|500$", "7")
        Execute(insert, "LF1", "M-1", 20, "Muffe", "", "F|Messing", "")
        Execute(insert, "LF2", "S-1", 0, "Schelle", "", "", "")
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "export.sqlite")

        Using form As frmMaterialExport = ExportWith("material", path)
            Assert.StartsWith("3 Artikel exportiert", form.lblStatus.Text)
        End Using

        Using conn As New SqliteConnection("Data Source=" & path)
            conn.Open()
            Assert.Equal(3L, New SqliteCommand("SELECT COUNT(*) FROM Artikel", conn).ExecuteScalar())
            Dim langtext As Object = New SqliteCommand("SELECT Langtext FROM Artikel WHERE ArtikelNr = 'R-1'", conn).ExecuteScalar()
            Assert.Equal(String.Join(vbNewLine, "Rohr", "DN 20", "Stahlrohr verzinkt", "L=500 mm"), langtext)
        End Using
    End Sub

    <Fact>
    Public Sub Exportieren_WithWrongPasswordLogsAndExportsNothing()
        Dim logFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorLog.txt")
        IO.File.Delete(logFile)
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wrong.sqlite")

        Using form As frmMaterialExport = ExportWith("falsch", path)
            Assert.DoesNotContain("exportiert", form.lblStatus.Text)
        End Using

        Assert.Contains("Access denied", IO.File.ReadAllText(logFile))
        ' The rejected login fails in ReadMaterialTable, before the SQLite file is created.
        Assert.False(IO.File.Exists(path))
    End Sub

End Class
