' Stand-in for the company's transfer server, which can't be had here. A WCF service on
' basicHttpBinding (Streamed) with the 16 synchronous operations of the transfer service client,
' under the same Action and ReplyAction URIs and with the message classes of src. Every answer
' comes from what was sent to it before: files are kept in the folder Dateien of the working
' folder, orders, documents and data in memory per company. GetAnzLiz always refuses.
' Start: mono TransferServer.exe [address], by default http://localhost:8733/TransferService.

Module Program

    Sub Main(args As String())
        Dim Address As String = If(args.Length > 0, args(0), "http://localhost:8733/TransferService")
        Dim host As ServiceHost = TransferServer.CreateHost(Address)
        host.Open()
        Console.WriteLine("TransferServer (Ersatz) lauscht auf " & Address & ", Ende mit Strg+C")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module

''' <summary>
''' The server side of TransferService.ITransferService, without its Task-based forms.
''' </summary>
<ServiceContract(Name:="ITransferService", Namespace:="http://tempuri.org/")>
Public Interface ITransferServer
    <OperationContract(Action:=TransferServer.ActionPrefix & "DownloadFile", ReplyAction:=TransferServer.ActionPrefix & "DownloadFileResponse")>
    Function DownloadFile(request As DownloadRequest) As RemoteFileInfo
    <OperationContract(Action:=TransferServer.ActionPrefix & "DownloadFile2", ReplyAction:=TransferServer.ActionPrefix & "DownloadFile2Response")>
    Function DownloadFile2(filename As String) As IO.Stream
    <OperationContract(Action:=TransferServer.ActionPrefix & "UploadFile", ReplyAction:=TransferServer.ActionPrefix & "UploadFileResponse")>
    Function UploadFile(request As RemoteFileInfo) As UploadFileResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "AuftragFromFirmaToServer", ReplyAction:=TransferServer.ActionPrefix & "AuftragFromFirmaToServerResponse")>
    Function AuftragFromFirmaToServer(request As AuftragRequest) As AuftragResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "AuftragFromServerToFirma", ReplyAction:=TransferServer.ActionPrefix & "AuftragFromServerToFirmaResponse")>
    Function AuftragFromServerToFirma(request As AuftragRequest) As AuftragResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "GetAuftraegeFirma", ReplyAction:=TransferServer.ActionPrefix & "GetAuftraegeFirmaResponse")>
    Function GetAuftraegeFirma(request As AuftragRequest) As Firma_AuftragsListeResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "SetFirmaAuftragAbgeholtOK", ReplyAction:=TransferServer.ActionPrefix & "SetFirmaAuftragAbgeholtOKResponse")>
    Function SetFirmaAuftragAbgeholtOK(request As AuftragRequest) As AuftragResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "DokumentFromFirmaToServer", ReplyAction:=TransferServer.ActionPrefix & "DokumentFromFirmaToServerResponse")>
    Function DokumentFromFirmaToServer(request As DokumentRequest) As DokumentResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "DokumentFromServerToFirma", ReplyAction:=TransferServer.ActionPrefix & "DokumentFromServerToFirmaResponse")>
    Function DokumentFromServerToFirma(request As DokumentRequest) As DokumentResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "GetDokumenteFirma", ReplyAction:=TransferServer.ActionPrefix & "GetDokumenteFirmaResponse")>
    Function GetDokumenteFirma(request As DokumentRequest) As Firma_DokumenteListeResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "SetFirmaDokumentAbgeholtOK", ReplyAction:=TransferServer.ActionPrefix & "SetFirmaDokumentAbgeholtOKResponse")>
    Function SetFirmaDokumentAbgeholtOK(request As DokumentRequest) As DokumentResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "StammFromFirmaToServer", ReplyAction:=TransferServer.ActionPrefix & "StammFromFirmaToServerResponse")>
    Function StammFromFirmaToServer(request As StammRequest) As StammResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "StatusFromFirmaToServer", ReplyAction:=TransferServer.ActionPrefix & "StatusFromFirmaToServerResponse")>
    Function StatusFromFirmaToServer(request As StatusRequest) As StatusResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "SetNewAuftragNrFromFirma", ReplyAction:=TransferServer.ActionPrefix & "SetNewAuftragNrFromFirmaResponse")>
    Function SetNewAuftragNrFromFirma(request As AuftragNrChangeRequest) As AuftragNrChangeResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "SetEinstData", ReplyAction:=TransferServer.ActionPrefix & "SetEinstDataResponse")>
    Function SetEinstData(request As EinstRequest) As EinstResponse
    <OperationContract(Action:=TransferServer.ActionPrefix & "GetAnzLiz", ReplyAction:=TransferServer.ActionPrefix & "GetAnzLizResponse")>
    Function GetAnzLiz(request As LizRequest) As LizResponse
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single, UseSynchronizationContext:=False)>
Public Class TransferServer
    Implements ITransferServer

    Public Const ActionPrefix As String = "http://tempuri.org/ITransferService/"
    Private Const KeineFirma As String = "FirmaNr fehlt"

    ''' <summary>An order (DateiNr Nothing) or a document of an order.</summary>
    Private Class Eintrag
        Public FirmaNr, AuftragNr, DateiNr, Daten, Status, StatusU, MitarbeiterNr As String
        Public Abgeholt As Boolean
    End Class

    Private ReadOnly Folder As String = IO.Path.Combine(Environment.CurrentDirectory, "Dateien")
    Private ReadOnly Dateien As New Dictionary(Of String, RemoteFileInfo)
    Private ReadOnly Auftraege As New List(Of Eintrag)
    Private ReadOnly Dokumente As New List(Of Eintrag)
    Private ReadOnly Daten As New Dictionary(Of Tuple(Of String, String, String), String)

    Public Shared Function CreateHost(Address As String) As ServiceHost
        Dim host As New ServiceHost(New TransferServer)
        Dim binding As New BasicHttpBinding With {.TransferMode = TransferMode.Streamed, .MaxReceivedMessageSize = Integer.MaxValue}
        host.AddServiceEndpoint(GetType(ITransferServer), binding, Address)
        Return host
    End Function

    Private Shared Sub Log(Operation As String, Text As String)
        Console.WriteLine(Now.ToString("HH:mm:ss") & " " & Operation & " " & Text)
    End Sub

    Private Shared Function Suche(Liste As List(Of Eintrag), FirmaNr As String, AuftragNr As String, Optional DateiNr As String = Nothing) As Eintrag
        Return Liste.Find(Function(x) x.FirmaNr = FirmaNr AndAlso x.AuftragNr = AuftragNr AndAlso x.DateiNr = DateiNr)
    End Function

    Private Shared Function Nr(MitarbeiterNr As String) As Long
        Dim n As Long
        Long.TryParse(MitarbeiterNr, n)
        Return n
    End Function

    Private Shared Function Antwort(a As Eintrag) As AuftragResponse
        Return New AuftragResponse(a.AuftragNr, a.Daten, 0, "", a.FirmaNr, Nr(a.MitarbeiterNr), a.Status)
    End Function

    Private Shared Function Antwort(FirmaNr As String, d As Eintrag) As DokumentResponse
        If String.IsNullOrEmpty(FirmaNr) Then Return New DokumentResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        If d Is Nothing Then Return New DokumentResponse With {.ErrorNr = 1, .ErrorText = "Dokument unbekannt", .FirmaNr = FirmaNr}
        Return New DokumentResponse(d.AuftragNr, d.DateiNr, d.Daten, 0, "", d.FirmaNr, Nr(d.MitarbeiterNr))
    End Function

    Private Function Datei(FileName As String) As RemoteFileInfo
        If Not Dateien.ContainsKey(FileName) Then Throw New FaultException("Datei unbekannt: " & FileName)
        Return Dateien(FileName)
    End Function

    Public Function UploadFile(request As RemoteFileInfo) As UploadFileResponse Implements ITransferServer.UploadFile
        Log("UploadFile", request.FileName & ", " & request.Length & " Bytes, User " & request.User)
        IO.Directory.CreateDirectory(Folder)
        Using file As IO.FileStream = IO.File.Create(IO.Path.Combine(Folder, request.FileName))
            request.FileByteStream.CopyTo(file)
        End Using
        request.FileByteStream = Nothing
        Dateien(request.FileName) = request
        Return New UploadFileResponse
    End Function

    Public Function DownloadFile(request As DownloadRequest) As RemoteFileInfo Implements ITransferServer.DownloadFile
        Log("DownloadFile", request.FileName)
        Dim f As RemoteFileInfo = Datei(request.FileName)
        Return New RemoteFileInfo With {.ArtikelAbw = f.ArtikelAbw, .FileName = f.FileName, .Info = f.Info, .Length = f.Length,
            .Name = f.Name, .PW = f.PW, .User = f.User, .FileByteStream = IO.File.OpenRead(IO.Path.Combine(Folder, f.FileName))}
    End Function

    Public Function DownloadFile2(filename As String) As IO.Stream Implements ITransferServer.DownloadFile2
        Log("DownloadFile2", filename)
        Return IO.File.OpenRead(IO.Path.Combine(Folder, Datei(filename).FileName))
    End Function

    Public Function AuftragFromFirmaToServer(request As AuftragRequest) As AuftragResponse Implements ITransferServer.AuftragFromFirmaToServer
        Log("AuftragFromFirmaToServer", request.FirmaNr & "/" & request.AuftragNr)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return New AuftragResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        Dim a As Eintrag = Suche(Auftraege, request.FirmaNr, request.AuftragNr)
        If a Is Nothing Then
            a = New Eintrag With {.FirmaNr = request.FirmaNr, .AuftragNr = request.AuftragNr}
            Auftraege.Add(a)
        End If
        a.Daten = request.Daten
        a.Status = request.Status
        a.StatusU = request.StatusU
        a.MitarbeiterNr = request.MitarbeiterNr
        a.Abgeholt = False
        Return Antwort(a)
    End Function

    ''' <summary>The stored order, marked fetched when Abholen is set; ErrorNr 1 when unknown.</summary>
    Private Function GespeicherterAuftrag(Operation As String, request As AuftragRequest, Abholen As Boolean) As AuftragResponse
        Log(Operation, request.FirmaNr & "/" & request.AuftragNr)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return New AuftragResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        Dim a As Eintrag = Suche(Auftraege, request.FirmaNr, request.AuftragNr)
        If a Is Nothing Then Return New AuftragResponse With {.ErrorNr = 1, .ErrorText = "Auftrag unbekannt", .FirmaNr = request.FirmaNr, .AuftragNr = request.AuftragNr}
        If Abholen Then a.Abgeholt = True
        Return Antwort(a)
    End Function

    Public Function AuftragFromServerToFirma(request As AuftragRequest) As AuftragResponse Implements ITransferServer.AuftragFromServerToFirma
        Return GespeicherterAuftrag("AuftragFromServerToFirma", request, False)
    End Function

    Public Function SetFirmaAuftragAbgeholtOK(request As AuftragRequest) As AuftragResponse Implements ITransferServer.SetFirmaAuftragAbgeholtOK
        Return GespeicherterAuftrag("SetFirmaAuftragAbgeholtOK", request, True)
    End Function

    Public Function GetAuftraegeFirma(request As AuftragRequest) As Firma_AuftragsListeResponse Implements ITransferServer.GetAuftraegeFirma
        Log("GetAuftraegeFirma", request.FirmaNr)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return New Firma_AuftragsListeResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        Dim Liste As String() = Auftraege.FindAll(Function(x) x.FirmaNr = request.FirmaNr AndAlso Not x.Abgeholt).ConvertAll(Function(x) x.AuftragNr).ToArray()
        Return New Firma_AuftragsListeResponse(0, "", request.FirmaNr, Liste)
    End Function

    Public Function SetNewAuftragNrFromFirma(request As AuftragNrChangeRequest) As AuftragNrChangeResponse Implements ITransferServer.SetNewAuftragNrFromFirma
        Log("SetNewAuftragNrFromFirma", request.FirmaNr & "/" & request.AuftragNrOld & " -> " & request.AuftragNrNew)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return New AuftragNrChangeResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        Dim a As Eintrag = Suche(Auftraege, request.FirmaNr, request.AuftragNrOld)
        If a Is Nothing Then Return New AuftragNrChangeResponse(request.AuftragNrNew, request.AuftragNrOld, 1, "Auftrag unbekannt", request.FirmaNr, request.MitarbeiterNr)
        a.AuftragNr = request.AuftragNrNew
        Return New AuftragNrChangeResponse(a.AuftragNr, request.AuftragNrOld, 0, "", a.FirmaNr, a.MitarbeiterNr)
    End Function

    Public Function DokumentFromFirmaToServer(request As DokumentRequest) As DokumentResponse Implements ITransferServer.DokumentFromFirmaToServer
        Log("DokumentFromFirmaToServer", request.FirmaNr & "/" & request.AuftragNr & "/" & request.DateiNr)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return Antwort(request.FirmaNr, Nothing)
        Dim d As Eintrag = Suche(Dokumente, request.FirmaNr, request.AuftragNr, request.DateiNr)
        If d Is Nothing Then
            d = New Eintrag With {.FirmaNr = request.FirmaNr, .AuftragNr = request.AuftragNr, .DateiNr = request.DateiNr}
            Dokumente.Add(d)
        End If
        d.Daten = request.Daten
        d.MitarbeiterNr = request.MitarbeiterNr
        d.Abgeholt = False
        Return Antwort(request.FirmaNr, d)
    End Function

    Public Function DokumentFromServerToFirma(request As DokumentRequest) As DokumentResponse Implements ITransferServer.DokumentFromServerToFirma
        Log("DokumentFromServerToFirma", request.FirmaNr & "/" & request.AuftragNr & "/" & request.DateiNr)
        Return Antwort(request.FirmaNr, Suche(Dokumente, request.FirmaNr, request.AuftragNr, request.DateiNr))
    End Function

    Public Function SetFirmaDokumentAbgeholtOK(request As DokumentRequest) As DokumentResponse Implements ITransferServer.SetFirmaDokumentAbgeholtOK
        Log("SetFirmaDokumentAbgeholtOK", request.FirmaNr & "/" & request.AuftragNr & "/" & request.DateiNr)
        Dim d As Eintrag = Suche(Dokumente, request.FirmaNr, request.AuftragNr, request.DateiNr)
        If d IsNot Nothing Then d.Abgeholt = True
        Return Antwort(request.FirmaNr, d)
    End Function

    Public Function GetDokumenteFirma(request As DokumentRequest) As Firma_DokumenteListeResponse Implements ITransferServer.GetDokumenteFirma
        Log("GetDokumenteFirma", request.FirmaNr & "/" & request.AuftragNr)
        If String.IsNullOrEmpty(request.FirmaNr) Then Return New Firma_DokumenteListeResponse With {.ErrorNr = 1, .ErrorText = KeineFirma}
        Dim Liste As String() = Dokumente.FindAll(Function(x) x.FirmaNr = request.FirmaNr AndAlso x.AuftragNr = request.AuftragNr AndAlso Not x.Abgeholt).ConvertAll(Function(x) x.DateiNr).ToArray()
        Return New Firma_DokumenteListeResponse(0, "", request.FirmaNr, Liste)
    End Function

    ''' <summary>Keeps Wert under kind, FirmaNr and Schluessel; returns the ErrorNr, 1 without FirmaNr.</summary>
    Private Function Speichere(Art As String, FirmaNr As String, Schluessel As String, Wert As String, ByRef ErrorText As String) As Long
        Log(Art, FirmaNr & "/" & Schluessel)
        If String.IsNullOrEmpty(FirmaNr) Then
            ErrorText = KeineFirma
            Return 1
        End If
        Daten(Tuple.Create(Art, FirmaNr, Schluessel)) = Wert
        ErrorText = ""
        Return 0
    End Function

    Public Function StammFromFirmaToServer(request As StammRequest) As StammResponse Implements ITransferServer.StammFromFirmaToServer
        Dim r As New StammResponse With {.FirmaNr = request.FirmaNr, .Tabelle = request.Tabelle}
        r.ErrorNr = Speichere("StammFromFirmaToServer", request.FirmaNr, request.Tabelle, request.Daten, r.ErrorText)
        Return r
    End Function

    Public Function StatusFromFirmaToServer(request As StatusRequest) As StatusResponse Implements ITransferServer.StatusFromFirmaToServer
        Dim r As New StatusResponse With {.FirmaNr = request.FirmaNr}
        r.ErrorNr = Speichere("StatusFromFirmaToServer", request.FirmaNr, request.Status, request.StatusFolge & "|" & request.StatusU, r.ErrorText)
        Return r
    End Function

    Public Function SetEinstData(request As EinstRequest) As EinstResponse Implements ITransferServer.SetEinstData
        Dim r As New EinstResponse With {.FirmaNr = request.FirmaNr, .Tabelle = request.Tabelle}
        r.ErrorNr = Speichere("SetEinstData", request.FirmaNr, request.Tabelle, request.Daten, r.ErrorText)
        Return r
    End Function

    ''' <summary>Always refuses: this stand-in grants no licences.</summary>
    Public Function GetAnzLiz(request As LizRequest) As LizResponse Implements ITransferServer.GetAnzLiz
        Log("GetAnzLiz", request.FirmaNr)
        Return New LizResponse(0, 1, "Keine Lizenz: der Ersatz-Server vergibt keine", request.FirmaNr)
    End Function

End Class
