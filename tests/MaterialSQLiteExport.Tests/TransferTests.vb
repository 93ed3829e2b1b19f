''' <summary>
''' Hosts the stand-in transfer server at the address of src/app.config for the tests of a class.
''' </summary>
Public Class StandInServer
    Implements IDisposable

    ''' <summary>
    ''' The host listens where the client's configured endpoint points, so TransferServiceClient
    ''' reaches it without extra setup.
    ''' </summary>
    Private ReadOnly Host As ServiceModel.ServiceHost = Global.TransferServer.TransferServer.CreateHost("http://localhost:8733/TransferService")

    Public Sub New()
        Host.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Close()
    End Sub

End Class

''' <summary>
''' xUnit builds a new instance, and with it a new client, for each test. The fixture server and its
''' stored orders, documents and files persist across the whole class, so the tests keep apart
''' through separate FirmaNr values F1, F2 and F3.
''' </summary>
Public Class TransferTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly Client As New TransferServiceClient()

    ''' <summary>
    ''' A window leaves its synchronization context on the test thread, and Mono's web requests
    ''' post their completions to it; without the program's message loop they would never run.
    ''' </summary>
    Private Shared Sub LeaveWindowContext()
        ' Pending window messages run before the context is removed, so later client calls no
        ' longer depend on a message loop.
        Windows.Forms.Application.DoEvents()
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
    End Sub

    Public Sub New()
        ' Each test starts free of any window context left by an earlier test's form.
        LeaveWindowContext()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Client.Close()
    End Sub

    <Fact>
    Public Sub Hochladen_PutsTheFileOnTheServerForDownloadFileAndDownloadFile2()
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "upload.sqlite")
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes("SQLite-Inhalt " & Now.Ticks)
        IO.File.WriteAllBytes(path, bytes)
        Using form As New frmMaterialExport
            form.Show()
            form.txtSQLite_Path.Text = path
            form.txtTransferUser.Text = "firma1"
            form.txtTransferPW.Text = "geheim"
            form.btnUpload.PerformClick()
            Assert.Equal("upload.sqlite hochgeladen", form.lblStatus.Text)
        End Using
        ' Showing the form installed a window context again, so it is left before the client calls
        ' below.
        LeaveWindowContext()

        ' The generated client returns the message headers through ByRef arguments, so these
        ' variables receive the stored file's metadata.
        Dim FileName As String = "upload.sqlite", Info As String = Nothing, Name As String = Nothing
        Dim PW As String = Nothing, User As String = Nothing, Length As Long, Stream As IO.Stream = Nothing
        Dim ArtikelAbw As String = Client.DownloadFile(FileName, Info, Length, Name, PW, User, Stream)
        Dim downloaded As New IO.MemoryStream
        Stream.CopyTo(downloaded)
        Assert.Equal(bytes, downloaded.ToArray())
        ' The headers come back as Upload sent them: empty ArtikelAbw, Info and Name, the file
        ' name, and the password and user typed into the form.
        Assert.Equal({"", "upload.sqlite", "", "", "geheim", "firma1"}, {ArtikelAbw, FileName, Info, Name, PW, User})
        Assert.Equal(CLng(bytes.Length), Length)

        downloaded = New IO.MemoryStream
        Client.DownloadFile2("upload.sqlite").CopyTo(downloaded)
        Assert.Equal(bytes, downloaded.ToArray())
    End Sub

    <Fact>
    Public Sub Hochladen_OfAMissingFileLogsTheFailure()
        Dim logFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorLog.txt")
        ' The log is deleted so the assertion can only see this test's entry. OpenRead's failure
        ' names the missing path.
        IO.File.Delete(logFile)
        Using form As New frmMaterialExport
            form.Show()
            form.txtSQLite_Path.Text = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fehlt.sqlite")
            form.btnUpload.PerformClick()
            Assert.StartsWith("Fehler beim Hochladen", form.lblStatus.Text)
        End Using
        Assert.Contains("fehlt.sqlite", IO.File.ReadAllText(logFile))
    End Sub

    <Fact>
    Public Sub Auftrag_IsSentListedFetchedMarkedAndRenumbered()
        Dim AuftragNr As String = "A-1", Daten As String = "Auftragsdaten", FirmaNr As String = "F1", Status As String = "neu"
        Dim ErrorText As String = Nothing, MitarbeiterNr1 As Long, List() As String = Nothing
        ' The return value is ErrorNr; 0 means the order was stored.
        Assert.Equal(0L, Client.AuftragFromFirmaToServer(AuftragNr, Daten, FirmaNr, "7", "pw", Status, "u", ErrorText, MitarbeiterNr1))
        Assert.Equal(0L, Client.GetAuftraegeFirma("", "", FirmaNr, "7", "pw", "", "", ErrorText, List))
        Assert.Equal({"A-1"}, List)

        ' Daten and Status are cleared so the next call proves that the server fills them.
        Daten = "" : Status = ""
        Assert.Equal(0L, Client.AuftragFromServerToFirma(AuftragNr, Daten, FirmaNr, "7", "pw", Status, "", ErrorText, MitarbeiterNr1))
        Assert.Equal({"Auftragsdaten", "neu", "F1"}, {Daten, Status, FirmaNr})
        Assert.Equal(7L, MitarbeiterNr1)
        ' Marking the order fetched removes it from the open list. The check accepts either an
        ' empty list or Nothing.
        Assert.Equal(0L, Client.SetFirmaAuftragAbgeholtOK(AuftragNr, Daten, FirmaNr, "7", "pw", Status, "", ErrorText, MitarbeiterNr1))
        Client.GetAuftraegeFirma("", "", FirmaNr, "7", "pw", "", "", ErrorText, List)
        Assert.Empty(If(List, {}))

        Dim NewNr As String = "A-2", OldNr As String = "A-1", MitarbeiterNr As String = "7"
        ' The order keeps its data under A-2. A-1 is then unknown, so both fetching it and a
        ' second renumbering answer ErrorNr 1.
        Assert.Equal(0L, Client.SetNewAuftragNrFromFirma(NewNr, OldNr, FirmaNr, MitarbeiterNr, "pw", ErrorText))
        AuftragNr = "A-2"
        Assert.Equal(0L, Client.AuftragFromServerToFirma(AuftragNr, Daten, FirmaNr, "7", "pw", Status, "", ErrorText, MitarbeiterNr1))
        AuftragNr = "A-1"
        Assert.Equal(1L, Client.AuftragFromServerToFirma(AuftragNr, Daten, FirmaNr, "7", "pw", Status, "", ErrorText, MitarbeiterNr1))
        Assert.Equal(1L, Client.SetNewAuftragNrFromFirma(NewNr, OldNr, FirmaNr, MitarbeiterNr, "pw", ErrorText))
    End Sub

    <Fact>
    Public Sub Dokument_IsSentListedFetchedAndMarked()
        Dim AuftragNr As String = "A-9", DateiNr As String = "1", Daten As String = "PDF", FirmaNr As String = "F2"
        Dim ErrorText As String = Nothing, MitarbeiterNr1 As Long, List() As String = Nothing
        Assert.Equal(0L, Client.DokumentFromFirmaToServer(AuftragNr, DateiNr, Daten, FirmaNr, "3", "pw", ErrorText, MitarbeiterNr1))
        ' The call lists only the unfetched documents of order A-9 for firm F2.
        Assert.Equal(0L, Client.GetDokumenteFirma("A-9", "", "", FirmaNr, "3", "pw", ErrorText, List))
        Assert.Equal({"1"}, List)

        Daten = ""
        Assert.Equal(0L, Client.DokumentFromServerToFirma(AuftragNr, DateiNr, Daten, FirmaNr, "3", "pw", ErrorText, MitarbeiterNr1))
        Assert.Equal("PDF", Daten)
        Assert.Equal(0L, Client.SetFirmaDokumentAbgeholtOK(AuftragNr, DateiNr, Daten, FirmaNr, "3", "pw", ErrorText, MitarbeiterNr1))
        Client.GetDokumenteFirma("A-9", "", "", FirmaNr, "3", "pw", ErrorText, List)
        Assert.Empty(If(List, {}))

        DateiNr = "2"
        ' DateiNr 2 was never sent, so the lookup answers ErrorNr 1.
        Assert.Equal(1L, Client.DokumentFromServerToFirma(AuftragNr, DateiNr, Daten, FirmaNr, "3", "pw", ErrorText, MitarbeiterNr1))
    End Sub

    <Fact>
    Public Sub StammStatusAndEinst_AreAnsweredWithFirmaAndTabelle()
        Dim FirmaNr As String = "F3", Tabelle As String = "Kunden", ErrorText As String = Nothing
        Assert.Equal(0L, Client.StammFromFirmaToServer(False, "Daten", "", FirmaNr, "pw", "1", Tabelle, ErrorText))
        ' The response copies FirmaNr and Tabelle back into the ByRef arguments, which must come
        ' back unchanged.
        Assert.Equal({"F3", "Kunden"}, {FirmaNr, Tabelle})
        Assert.Equal(0L, Client.StatusFromFirmaToServer(FirmaNr, "pw", "offen", "1", "u", ErrorText))
        Assert.Equal("F3", FirmaNr)
        Tabelle = "Einst"
        Assert.Equal(0L, Client.SetEinstData("Daten", FirmaNr, "pw", Tabelle, ErrorText))
        Assert.Equal({"F3", "Einst"}, {FirmaNr, Tabelle})

        FirmaNr = ""
        ' An empty FirmaNr is refused with ErrorNr 1 and a non-empty text.
        Assert.Equal(1L, Client.SetEinstData("Daten", FirmaNr, "pw", Tabelle, ErrorText))
        Assert.NotEmpty(ErrorText)
    End Sub

    <Fact>
    Public Sub GetAnzLiz_IsRefused()
        Dim FirmaNr As String = "F1", ErrorNr As Long, ErrorText As String = Nothing
        ' The call returns 0 while ErrorNr carries the refusal as 1.
        Assert.Equal(0L, Client.GetAnzLiz(FirmaNr, "pw", ErrorNr, ErrorText))
        Assert.Equal(1L, ErrorNr)
    End Sub

End Class
