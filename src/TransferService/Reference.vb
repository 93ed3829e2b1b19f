' Defines the client side of a WCF transfer service in three layers: message contract classes that
' fix the exact SOAP body and header layout of each request and reply, the ITransferService
' contract that binds each operation to its SOAP action, and TransferServiceClient, which sends
' those messages over a ClientBase channel. A caller can fill a request object and call the
' interface-style method. Or it can call a flat overload that copies its arguments into a new
' request, sends it through the interface method, and copies reply fields back into ByRef
' arguments. Each Async counterpart shares its action with the synchronous operation and returns a
' Task of the same reply type. Apart from the channel that ClientBase owns, no state is kept
' between calls.
Option Strict On
Option Explicit On


Namespace TransferService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuftragRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuftragRequest
        
        ''' <summary>
        ''' AuftragRequest is the request body for four operations: AuftragFromFirmaToServer,
        ''' AuftragFromServerToFirma, GetAuftraegeFirma and SetFirmaAuftragAbgeholtOK. The contract
        ''' is wrapped, so its body members are written inside one element named AuftragRequest. The
        ''' Order values fix their sequence there: AuftragNr at 0, then Daten, FirmaNr,
        ''' MitarbeiterNr, PW, Status, and StatusU last at 6. In every contract in this file that
        ''' order is alphabetical by member name. Renaming, renumbering or inserting a member
        ''' changes the XML the service receives, so any edit must stay in step with the service's
        ''' own contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        ''' <summary>
        ''' Daten travels as a plain string. Nothing in the proxy encodes, parses or checks it, so
        ''' its format is left entirely to caller and service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        ''' <summary>
        ''' FirmaNr is a String on both sides of every operation. Each flat client overload that
        ''' sends it also takes it ByRef, so the caller's variable ends up holding the value the
        ''' reply carries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' MitarbeiterNr is a String in this request but a Long in AuftragResponse. The flat client
        ''' overloads therefore take this one ByVal and return the reply's number through a separate
        ''' ByRef Long parameter named MitarbeiterNr1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public MitarbeiterNr As String
        
        ''' <summary>
        ''' PW goes out as an ordinary string body member at position 4, serialized with the other
        ''' fields. This class gives it no special handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PW As String
        
        ''' <summary>
        ''' Status appears in both AuftragRequest and AuftragResponse. Three of the flat overloads
        ''' pass it ByRef, so after the call the caller's variable holds the reply's Status rather
        ''' than the value that was sent. GetAuftraegeFirma takes it ByVal, because its reply type
        ''' has no Status.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Status As String
        
        ''' <summary>
        ''' StatusU exists only on the request side, and no reply type has a matching member. Every
        ''' flat overload therefore takes it ByVal, and no value for it comes back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public StatusU As String
        
        ''' <summary>
        ''' Leaves every member Nothing. The flat client overloads use this constructor and then
        ''' assign fields one at a time, so any field they skip is sent as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters come in the same sequence as the Order attributes, so a positional call lines
        ''' up with the serialized element order.
        ''' </summary>
        Public Sub New(ByVal AuftragNr As String, ByVal Daten As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByVal Status As String, ByVal StatusU As String)
            MyBase.New
            ' Me. is required on each of these assignments because every parameter shadows the
            ' field of the same name. Without it, each statement would assign the parameter to
            ' itself and leave the field Nothing.
            Me.AuftragNr = AuftragNr
            Me.Daten = Daten
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
            Me.PW = PW
            Me.Status = Status
            Me.StatusU = StatusU
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuftragResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuftragResponse
        
        ''' <summary>
        ''' AuftragResponse is the reply to AuftragFromFirmaToServer, AuftragFromServerToFirma and
        ''' SetFirmaAuftragAbgeholtOK. GetAuftraegeFirma replies with Firma_AuftragsListeResponse
        ''' instead. Its wrapped body holds AuftragNr, Daten, ErrorNr, ErrorText, FirmaNr,
        ''' MitarbeiterNr and Status at Order 0 to 6, and the reader expects them in that sequence
        ''' under an element named AuftragResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        ''' <summary>
        ''' Daten comes back from the service and is written into the caller's ByRef Daten argument.
        ''' Whatever the caller sent in that variable is replaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        ''' <summary>
        ''' ErrorNr is a Long. The flat overloads for the Auftrag operations return it as their
        ''' function value, so callers of those overloads never see this field directly. The client
        ''' code attaches no meaning to any particular number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ErrorNr As Long
        
        ''' <summary>
        ''' ErrorText has no counterpart in AuftragRequest. In the flat overloads its ByRef argument
        ''' is purely an output: its value before the call is never sent and is overwritten
        ''' afterwards.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' The Long type here, against String in the request, is why the reply's number reaches the
        ''' caller through MitarbeiterNr1 and not through the MitarbeiterNr argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As Long
        
        ''' <summary>
        ''' Status is the only state field returned. StatusU, sent in the request, has no reply
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Status As String
        
        ''' <summary>
        ''' Creates an empty reply instance with all strings Nothing and both Long fields zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order again matches the Order attributes, from AuftragNr at 0 to Status at 6.
        ''' </summary>
        Public Sub New(ByVal AuftragNr As String, ByVal Daten As String, ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As Long, ByVal Status As String)
            MyBase.New
            Me.AuftragNr = AuftragNr
            Me.Daten = Daten
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
            Me.Status = Status
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Firma_AuftragsListeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Firma_AuftragsListeResponse
        
        ''' <summary>
        ''' Firma_AuftragsListeResponse is the reply of GetAuftraegeFirma only. It carries no
        ''' AuftragNr, Daten or Status, just ErrorNr, ErrorText, FirmaNr and the List array. A flat
        ''' caller therefore gets back only those three values plus the return code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' List is a String array that the flat GetAuftraegeFirma overload hands straight to its
        ''' ByRef List argument. The assignment passes the array reference on, so no copy is made.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public List() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed array reference in List. Later changes to the caller's array elements
        ''' are visible through this field.
        ''' </summary>
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal List() As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.List = List
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DokumentRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DokumentRequest
        
        ''' <summary>
        ''' DokumentRequest is the request body for DokumentFromFirmaToServer,
        ''' DokumentFromServerToFirma, GetDokumenteFirma and SetFirmaDokumentAbgeholtOK. Compared
        ''' with AuftragRequest it adds DateiNr and has no Status or StatusU. Its six members sit at
        ''' Order 0 to 5 inside an element named DokumentRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        ''' <summary>
        ''' DateiNr is sorted before Daten because "DateiNr" precedes "Daten" letter by letter ("i"
        ''' before "n"). This keeps the alphabetical Order used throughout the file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DateiNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' MitarbeiterNr is a String here, as in AuftragRequest, while DokumentResponse returns it
        ''' as a Long. The flat Dokument overloads split it into a ByVal MitarbeiterNr and a ByRef
        ''' MitarbeiterNr1 As Long.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public PW As String
        
        ''' <summary>
        ''' Leaves all six members Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to its same-named field; parameter order follows the Order
        ''' attributes.
        ''' </summary>
        Public Sub New(ByVal AuftragNr As String, ByVal DateiNr As String, ByVal Daten As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String)
            MyBase.New
            Me.AuftragNr = AuftragNr
            Me.DateiNr = DateiNr
            Me.Daten = Daten
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
            Me.PW = PW
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DokumentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DokumentResponse
        
        ''' <summary>
        ''' DokumentResponse answers DokumentFromFirmaToServer, DokumentFromServerToFirma and
        ''' SetFirmaDokumentAbgeholtOK. It echoes AuftragNr, DateiNr and Daten and adds error
        ''' information, FirmaNr and a Long MitarbeiterNr, in seven body members at Order 0 to 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        ''' <summary>
        ''' DateiNr comes back in the reply, and the flat Dokument overloads write it into their
        ''' ByRef DateiNr argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DateiNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Daten As String
        
        ''' <summary>
        ''' ErrorNr becomes the return value of each flat Dokument overload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' MitarbeiterNr is a Long here, matching AuftragResponse and differing from the String in
        ''' DokumentRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public MitarbeiterNr As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies seven arguments in Order sequence; the two Long parameters take ErrorNr and
        ''' MitarbeiterNr.
        ''' </summary>
        Public Sub New(ByVal AuftragNr As String, ByVal DateiNr As String, ByVal Daten As String, ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As Long)
            MyBase.New
            Me.AuftragNr = AuftragNr
            Me.DateiNr = DateiNr
            Me.Daten = Daten
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Firma_DokumenteListeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Firma_DokumenteListeResponse
        
        ''' <summary>
        ''' Firma_DokumenteListeResponse has the same four members as Firma_AuftragsListeResponse
        ''' but its own wrapper name. The two types are therefore not interchangeable on the wire,
        ''' even though their fields match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' As with the Auftrag list, GetDokumenteFirma passes this array reference unchanged to its
        ''' ByRef List argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public List() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the List reference as given; it makes no copy.
        ''' </summary>
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal List() As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.List = List
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StammRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StammRequest
        
        ''' <summary>
        ''' StammRequest is used only by StammFromFirmaToServer. It identifies the caller with
        ''' FirmaPW rather than PW and carries the only Boolean member in any contract here,
        ''' AlleMitarbeiter, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AlleMitarbeiter As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        ''' <summary>
        ''' Filter is sent but not returned. The flat StammFromFirmaToServer overload takes it
        ''' ByVal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Filter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public FirmaPW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As String
        
        ''' <summary>
        ''' Tabelle is both sent and returned, in StammResponse. The flat overload passes it ByRef,
        ''' so the reply's Tabelle replaces the caller's value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Tabelle As String
        
        ''' <summary>
        ''' Leaves every string member Nothing and AlleMitarbeiter False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The first parameter is the Boolean, matching its Order 0 position.
        ''' </summary>
        Public Sub New(ByVal AlleMitarbeiter As Boolean, ByVal Daten As String, ByVal Filter As String, ByVal FirmaNr As String, ByVal FirmaPW As String, ByVal MitarbeiterNr As String, ByVal Tabelle As String)
            MyBase.New
            Me.AlleMitarbeiter = AlleMitarbeiter
            Me.Daten = Daten
            Me.Filter = Filter
            Me.FirmaNr = FirmaNr
            Me.FirmaPW = FirmaPW
            Me.MitarbeiterNr = MitarbeiterNr
            Me.Tabelle = Tabelle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StammResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StammResponse
        
        ''' <summary>
        ''' StammResponse has four members: ErrorNr, ErrorText, FirmaNr and Tabelle. None of the
        ''' other StammRequest fields are echoed back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Tabelle As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the four members in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal Tabelle As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.Tabelle = Tabelle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StatusRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StatusRequest
        
        ''' <summary>
        ''' StatusRequest is used only by StatusFromFirmaToServer. It has no MitarbeiterNr or
        ''' AuftragNr, and StatusFolge appears in no other contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaPW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Status As String
        
        ''' <summary>
        ''' StatusFolge sits between Status and StatusU in the alphabetical order. Inserting a
        ''' member must keep this positional scheme in step with the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public StatusFolge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public StatusU As String
        
        ''' <summary>
        ''' Leaves all five members Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the five arguments, FirmaNr first and StatusU last.
        ''' </summary>
        Public Sub New(ByVal FirmaNr As String, ByVal FirmaPW As String, ByVal Status As String, ByVal StatusFolge As String, ByVal StatusU As String)
            MyBase.New
            Me.FirmaNr = FirmaNr
            Me.FirmaPW = FirmaPW
            Me.Status = Status
            Me.StatusFolge = StatusFolge
            Me.StatusU = StatusU
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StatusResponse
        
        ''' <summary>
        ''' StatusResponse is the smallest reply, with just ErrorNr, ErrorText and FirmaNr. The flat
        ''' StatusFromFirmaToServer overload therefore updates only FirmaNr and ErrorText and
        ''' returns ErrorNr.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the three reply members.
        ''' </summary>
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuftragNrChangeRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuftragNrChangeRequest
        
        ''' <summary>
        ''' AuftragNrChangeRequest carries both the old and the new AuftragNr for
        ''' SetNewAuftragNrFromFirma. AuftragNrNew precedes AuftragNrOld at Order 0 and 1 because of
        ''' the alphabetical ordering, so a positional caller must not swap them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNrNew As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AuftragNrOld As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' Unlike the other Auftrag and Dokument pairs, MitarbeiterNr is a String on both sides of
        ''' this operation. The flat overload therefore handles it with one ByRef parameter instead
        ''' of a second Long.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PW As String
        
        ''' <summary>
        ''' Leaves all five members Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As with every positional constructor in this file, the first String is AuftragNrNew, not
        ''' the old number.
        ''' </summary>
        Public Sub New(ByVal AuftragNrNew As String, ByVal AuftragNrOld As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String)
            MyBase.New
            Me.AuftragNrNew = AuftragNrNew
            Me.AuftragNrOld = AuftragNrOld
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
            Me.PW = PW
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuftragNrChangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuftragNrChangeResponse
        
        ''' <summary>
        ''' AuftragNrChangeResponse echoes both AuftragNr values and MitarbeiterNr as Strings, and
        ''' adds ErrorNr and ErrorText.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNrNew As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AuftragNrOld As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' Stays a String here. This is the one reply in the file where MitarbeiterNr keeps the
        ''' request's type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order attributes, with ErrorNr as the only Long.
        ''' </summary>
        Public Sub New(ByVal AuftragNrNew As String, ByVal AuftragNrOld As String, ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As String)
            MyBase.New
            Me.AuftragNrNew = AuftragNrNew
            Me.AuftragNrOld = AuftragNrOld
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.MitarbeiterNr = MitarbeiterNr
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EinstRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EinstRequest
        
        ''' <summary>
        ''' EinstRequest is the request of SetEinstData. It carries Daten and Tabelle together with
        ''' FirmaNr and FirmaPW.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaPW As String
        
        ''' <summary>
        ''' Tabelle is returned in EinstResponse, and the flat SetEinstData overload takes it ByRef.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Tabelle As String
        
        ''' <summary>
        ''' Leaves the four strings Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments in Order sequence.
        ''' </summary>
        Public Sub New(ByVal Daten As String, ByVal FirmaNr As String, ByVal FirmaPW As String, ByVal Tabelle As String)
            MyBase.New
            Me.Daten = Daten
            Me.FirmaNr = FirmaNr
            Me.FirmaPW = FirmaPW
            Me.Tabelle = Tabelle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EinstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EinstResponse
        
        ''' <summary>
        ''' EinstResponse has the same members and Order as StammResponse. It is a separate wrapper
        ''' element, though, so the two types cannot stand in for each other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Tabelle As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets ErrorNr, ErrorText, FirmaNr and Tabelle.
        ''' </summary>
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal Tabelle As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            Me.Tabelle = Tabelle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LizRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LizRequest
        
        ''' <summary>
        ''' LizRequest sends only FirmaNr and FirmaPW, for GetAnzLiz.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaPW As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments.
        ''' </summary>
        Public Sub New(ByVal FirmaNr As String, ByVal FirmaPW As String)
            MyBase.New
            Me.FirmaNr = FirmaNr
            Me.FirmaPW = FirmaPW
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LizResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LizResponse
        
        ''' <summary>
        ''' LizResponse puts AnzLiz first at Order 0, ahead of the error fields. The flat GetAnzLiz
        ''' overload returns AnzLiz as its function value and hands ErrorNr back ByRef, the reverse
        ''' of every other flat overload here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AnzLiz As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FirmaNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets AnzLiz, ErrorNr, ErrorText and FirmaNr in Order sequence.
        ''' </summary>
        Public Sub New(ByVal AnzLiz As Long, ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String)
            MyBase.New
            Me.AnzLiz = AnzLiz
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadRequest
        
        ''' <summary>
        ''' DownloadRequest holds only FileName, which is the single value DownloadFile sends. The
        ''' class has only a parameterless constructor, so callers set FileName after creating it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FileName As String
        
        ''' <summary>
        ''' Leaves FileName Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteFileInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RemoteFileInfo
        
        ''' <summary>
        ''' RemoteFileInfo is both the reply of DownloadFile and the request of UploadFile. Every
        ''' descriptive field is a SOAP message header, and the Stream is the only body member. WCF
        ''' streaming requires a Stream body to stand alone, so any new descriptive field has to be
        ''' added as a header rather than a body member. Headers carry no Order, so their sequence
        ''' is not fixed by this class.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public ArtikelAbw As String
        
        ''' <summary>
        ''' FileName is a header in both directions. On download, the flat overload writes the
        ''' reply's FileName back into the caller's ByRef argument.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FileName As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Info As String
        
        ''' <summary>
        ''' Length is a Long header whose value is whatever the sender sets. The proxy never
        ''' measures FileByteStream to fill it, so on upload it holds exactly the number the caller
        ''' passed.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Length As Long
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Name As String
        
        ''' <summary>
        ''' PW and User are headers like the rest and get no special treatment here. On download
        ''' they come back into ByRef arguments of the flat DownloadFile overload.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public PW As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public User As String
        
        ''' <summary>
        ''' FileByteStream is the message body. On download the caller reads the file content from
        ''' the stream in the reply. On upload the caller's stream is read out while the message is
        ''' sent, so it must be positioned at the data to send and stay open until the call
        ''' finishes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FileByteStream As System.IO.Stream
        
        ''' <summary>
        ''' Leaves all headers Nothing or zero and FileByteStream Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UploadFileResponse
        
        ''' <summary>
        ''' UploadFileResponse is unwrapped and has no members, so the UploadFile reply has an empty
        ''' body. It exists only to give the operation a typed return value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    
    ''' <summary>
    ''' TransferServiceClient derives from ClientBase(Of ITransferService) and implements the same
    ''' interface. Each interface-style method forwards to MyBase.Channel, while the flat overloads
    ''' build the request object themselves and then call through the interface. The
    ''' DebuggerStepThrough attribute makes the debugger step over these methods rather than into
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TransferServiceClient
        Inherits System.ServiceModel.ClientBase(Of Material_SQLite_Export.TransferService.ITransferService)
        Implements Material_SQLite_Export.TransferService.ITransferService
        
        ''' <summary>
        ''' Uses the endpoint in configuration whose contract is TransferService.ITransferService.
        ''' ClientBase throws if configuration has no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name, which is needed when more than one endpoint lists
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and settings but replaces its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes the address as an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration file entry; the caller supplies
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this request-object form from default IntelliSense lists,
        ''' so editors offer the flat overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadFile(ByVal request As Material_SQLite_Export.TransferService.DownloadRequest) As Material_SQLite_Export.TransferService.RemoteFileInfo Implements Material_SQLite_Export.TransferService.ITransferService.DownloadFile
            ' Hands the request to the ClientBase channel unchanged and returns the reply object
            ' as it arrives.
            Return MyBase.Channel.DownloadFile(request)
        End Function
        
        ''' <summary>
        ''' Sends only FileName. After the reply arrives, FileName, Info, Length, Name, PW, User and
        ''' FileByteStream are overwritten from its headers and body, and ArtikelAbw becomes the
        ''' function result. The initial values of every ByRef argument except FileName are ignored.
        ''' </summary>
        Public Function DownloadFile(ByRef FileName As String, ByRef Info As String, ByRef Length As Long, ByRef Name As String, ByRef PW As String, ByRef User As String, ByRef FileByteStream As System.IO.Stream) As String
            Dim inValue As Material_SQLite_Export.TransferService.DownloadRequest = New Material_SQLite_Export.TransferService.DownloadRequest()
            inValue.FileName = FileName
            ' Casting Me to ITransferService ensures the request-object implementation runs, since
            ' the name DownloadFile is overloaded on the class. The reply is held in retVal so
            ' each field can be copied out below.
            Dim retVal As Material_SQLite_Export.TransferService.RemoteFileInfo = CType(Me,Material_SQLite_Export.TransferService.ITransferService).DownloadFile(inValue)
            ' These copies run only after the call returns. If the channel throws, none of the
            ' caller's ByRef arguments are changed.
            FileName = retVal.FileName
            Info = retVal.Info
            Length = retVal.Length
            Name = retVal.Name
            PW = retVal.PW
            User = retVal.User
            ' The stream reference is passed to the caller as is, and the caller reads the
            ' downloaded content from it.
            FileByteStream = retVal.FileByteStream
            Return retVal.ArtikelAbw
        End Function
        
        ''' <summary>
        ''' Implements ITransferService.DownloadFileAsync under a longer public name, leaving the
        ''' plain DownloadFileAsync name for the file-name overload below. Code holding a
        ''' TransferServiceClient reaches the request-object form only through this name or through
        ''' an ITransferService reference.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TransferService_ITransferService_DownloadFileAsync(ByVal request As Material_SQLite_Export.TransferService.DownloadRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.RemoteFileInfo) Implements Material_SQLite_Export.TransferService.ITransferService.DownloadFileAsync
            Return MyBase.Channel.DownloadFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps FileName in a DownloadRequest and returns the task as is. Unlike the synchronous
        ''' flat overload, the caller gets the whole RemoteFileInfo, so ArtikelAbw, the headers and
        ''' FileByteStream are read from the task's result.
        ''' </summary>
        Public Function DownloadFileAsync(ByVal FileName As String) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.RemoteFileInfo)
            Dim inValue As Material_SQLite_Export.TransferService.DownloadRequest = New Material_SQLite_Export.TransferService.DownloadRequest()
            inValue.FileName = FileName
            ' The interface cast dispatches to the method above, which in turn calls the channel.
            Return CType(Me,Material_SQLite_Export.TransferService.ITransferService).DownloadFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' DownloadFile2 sends a bare filename and returns only a Stream, with no RemoteFileInfo
        ''' headers. The caller therefore gets no Length or name metadata and learns the size only
        ''' by reading the stream to its end.
        ''' </summary>
        Public Function DownloadFile2(ByVal filename As String) As System.IO.Stream Implements Material_SQLite_Export.TransferService.ITransferService.DownloadFile2
            Return MyBase.Channel.DownloadFile2(filename)
        End Function
        
        ''' <summary>
        ''' Task form of DownloadFile2 that uses the same action on the channel.
        ''' </summary>
        Public Function DownloadFile2Async(ByVal filename As String) As System.Threading.Tasks.Task(Of System.IO.Stream) Implements Material_SQLite_Export.TransferService.ITransferService.DownloadFile2Async
            Return MyBase.Channel.DownloadFile2Async(filename)
        End Function
        
        ''' <summary>
        ''' Sends a RemoteFileInfo the caller has filled, with headers set and FileByteStream ready
        ''' to be read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFile(ByVal request As Material_SQLite_Export.TransferService.RemoteFileInfo) As Material_SQLite_Export.TransferService.UploadFileResponse Implements Material_SQLite_Export.TransferService.ITransferService.UploadFile
            Return MyBase.Channel.UploadFile(request)
        End Function
        
        ''' <summary>
        ''' Packs the eight arguments into a new RemoteFileInfo and sends it. The reply body is
        ''' empty, so the Sub returns nothing and any failure reaches the caller only as an
        ''' exception from the channel. Length is sent as given and is not checked against the
        ''' stream.
        ''' </summary>
        Public Sub UploadFile(ByVal ArtikelAbw As String, ByVal FileName As String, ByVal Info As String, ByVal Length As Long, ByVal Name As String, ByVal PW As String, ByVal User As String, ByVal FileByteStream As System.IO.Stream)
            Dim inValue As Material_SQLite_Export.TransferService.RemoteFileInfo = New Material_SQLite_Export.TransferService.RemoteFileInfo()
            inValue.ArtikelAbw = ArtikelAbw
            inValue.FileName = FileName
            inValue.Info = Info
            inValue.Length = Length
            inValue.Name = Name
            inValue.PW = PW
            inValue.User = User
            inValue.FileByteStream = FileByteStream
            Dim retVal As Material_SQLite_Export.TransferService.UploadFileResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).UploadFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Returns the channel's task for the upload. The stream inside request must stay open
        ''' until that task completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadFileAsync(ByVal request As Material_SQLite_Export.TransferService.RemoteFileInfo) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.UploadFileResponse) Implements Material_SQLite_Export.TransferService.ITransferService.UploadFileAsync
            Return MyBase.Channel.UploadFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the RemoteFileInfo exactly like the synchronous UploadFile overload, then returns
        ''' the task from the interface call without awaiting it.
        ''' </summary>
        Public Function UploadFileAsync(ByVal ArtikelAbw As String, ByVal FileName As String, ByVal Info As String, ByVal Length As Long, ByVal Name As String, ByVal PW As String, ByVal User As String, ByVal FileByteStream As System.IO.Stream) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.UploadFileResponse)
            Dim inValue As Material_SQLite_Export.TransferService.RemoteFileInfo = New Material_SQLite_Export.TransferService.RemoteFileInfo()
            inValue.ArtikelAbw = ArtikelAbw
            inValue.FileName = FileName
            inValue.Info = Info
            inValue.Length = Length
            inValue.Name = Name
            inValue.PW = PW
            inValue.User = User
            inValue.FileByteStream = FileByteStream
            Return CType(Me,Material_SQLite_Export.TransferService.ITransferService).UploadFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes an AuftragRequest straight through to the channel and returns its
        ''' AuftragResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuftragFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse Implements Material_SQLite_Export.TransferService.ITransferService.AuftragFromFirmaToServer
            Return MyBase.Channel.AuftragFromFirmaToServer(request)
        End Function
        
        ''' <summary>
        ''' Mixed ByRef and ByVal arguments. AuftragNr, Daten, FirmaNr and Status are sent and then
        ''' replaced by the reply's values. MitarbeiterNr, PW and StatusU are sent only. ErrorText
        ''' and MitarbeiterNr1 are outputs whose initial values are ignored. For example, sending
        ''' AuftragNr "A1" with a reply carrying AuftragNr "A2" and ErrorNr 3 leaves AuftragNr "A2"
        ''' and returns 3.
        ''' </summary>
        Public Function AuftragFromFirmaToServer(ByRef AuftragNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef Status As String, ByVal StatusU As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.AuftragRequest = New Material_SQLite_Export.TransferService.AuftragRequest()
            inValue.AuftragNr = AuftragNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            inValue.Status = Status
            inValue.StatusU = StatusU
            ' The request is fully filled before this call, and reply fields are copied only after
            ' it returns. A channel exception therefore leaves every ByRef argument untouched.
            Dim retVal As Material_SQLite_Export.TransferService.AuftragResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).AuftragFromFirmaToServer(inValue)
            AuftragNr = retVal.AuftragNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            ' The reply's Long MitarbeiterNr goes into MitarbeiterNr1, because the ByVal String
            ' MitarbeiterNr cannot receive it.
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Status = retVal.Status
            ' ErrorNr is the function result, so callers read the service's error number from the
            ' return value.
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Task form taking the request object. It has no flat overload, so async callers build
        ''' AuftragRequest themselves.
        ''' </summary>
        Public Function AuftragFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse) Implements Material_SQLite_Export.TransferService.ITransferService.AuftragFromFirmaToServerAsync
            Return MyBase.Channel.AuftragFromFirmaToServerAsync(request)
        End Function
        
        ''' <summary>
        ''' Same pass-through shape as AuftragFromFirmaToServer, but with its own action.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuftragFromServerToFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse Implements Material_SQLite_Export.TransferService.ITransferService.AuftragFromServerToFirma
            Return MyBase.Channel.AuftragFromServerToFirma(request)
        End Function
        
        ''' <summary>
        ''' Same argument handling as the flat AuftragFromFirmaToServer overload. Four values come
        ''' back ByRef, ErrorText and MitarbeiterNr1 are outputs, and the result is ErrorNr.
        ''' </summary>
        Public Function AuftragFromServerToFirma(ByRef AuftragNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef Status As String, ByVal StatusU As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.AuftragRequest = New Material_SQLite_Export.TransferService.AuftragRequest()
            inValue.AuftragNr = AuftragNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            inValue.Status = Status
            inValue.StatusU = StatusU
            ' The call goes through the interface member, and the copies below run only once the
            ' reply has arrived.
            Dim retVal As Material_SQLite_Export.TransferService.AuftragResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).AuftragFromServerToFirma(inValue)
            AuftragNr = retVal.AuftragNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Status = retVal.Status
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function AuftragFromServerToFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse) Implements Material_SQLite_Export.TransferService.ITransferService.AuftragFromServerToFirmaAsync
            Return MyBase.Channel.AuftragFromServerToFirmaAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends an AuftragRequest but receives Firma_AuftragsListeResponse instead of
        ''' AuftragResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAuftraegeFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.Firma_AuftragsListeResponse Implements Material_SQLite_Export.TransferService.ITransferService.GetAuftraegeFirma
            Return MyBase.Channel.GetAuftraegeFirma(request)
        End Function
        
        ''' <summary>
        ''' Only FirmaNr, ErrorText and List are ByRef, because the list reply has no AuftragNr,
        ''' Daten, Status or MitarbeiterNr to return. The remaining arguments are sent and never
        ''' updated, and the result is ErrorNr.
        ''' </summary>
        Public Function GetAuftraegeFirma(ByVal AuftragNr As String, ByVal Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByVal Status As String, ByVal StatusU As String, ByRef ErrorText As String, ByRef List() As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.AuftragRequest = New Material_SQLite_Export.TransferService.AuftragRequest()
            inValue.AuftragNr = AuftragNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            inValue.Status = Status
            inValue.StatusU = StatusU
            Dim retVal As Material_SQLite_Export.TransferService.Firma_AuftragsListeResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).GetAuftraegeFirma(inValue)
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            ' Hands the reply's array reference to the caller's List variable as is, with no copy.
            List = retVal.List
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Task form returning the list reply.
        ''' </summary>
        Public Function GetAuftraegeFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.Firma_AuftragsListeResponse) Implements Material_SQLite_Export.TransferService.ITransferService.GetAuftraegeFirmaAsync
            Return MyBase.Channel.GetAuftraegeFirmaAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the request object to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFirmaAuftragAbgeholtOK(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse Implements Material_SQLite_Export.TransferService.ITransferService.SetFirmaAuftragAbgeholtOK
            Return MyBase.Channel.SetFirmaAuftragAbgeholtOK(request)
        End Function
        
        ''' <summary>
        ''' Same argument pattern as the other AuftragRequest operations that reply with
        ''' AuftragResponse. AuftragNr, Daten, FirmaNr and Status are updated from the reply, and
        ''' ErrorNr is returned.
        ''' </summary>
        Public Function SetFirmaAuftragAbgeholtOK(ByRef AuftragNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef Status As String, ByVal StatusU As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.AuftragRequest = New Material_SQLite_Export.TransferService.AuftragRequest()
            inValue.AuftragNr = AuftragNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            inValue.Status = Status
            inValue.StatusU = StatusU
            ' Dispatches through the interface member; the ByRef copies follow.
            Dim retVal As Material_SQLite_Export.TransferService.AuftragResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).SetFirmaAuftragAbgeholtOK(inValue)
            AuftragNr = retVal.AuftragNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Status = retVal.Status
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function SetFirmaAuftragAbgeholtOKAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse) Implements Material_SQLite_Export.TransferService.ITransferService.SetFirmaAuftragAbgeholtOKAsync
            Return MyBase.Channel.SetFirmaAuftragAbgeholtOKAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards a DokumentRequest and returns the DokumentResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DokumentFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse Implements Material_SQLite_Export.TransferService.ITransferService.DokumentFromFirmaToServer
            Return MyBase.Channel.DokumentFromFirmaToServer(request)
        End Function
        
        ''' <summary>
        ''' AuftragNr, DateiNr, Daten and FirmaNr are sent and then replaced from the reply.
        ''' MitarbeiterNr and PW are sent only. ErrorText and MitarbeiterNr1 are outputs, and the
        ''' result is ErrorNr.
        ''' </summary>
        Public Function DokumentFromFirmaToServer(ByRef AuftragNr As String, ByRef DateiNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.DokumentRequest = New Material_SQLite_Export.TransferService.DokumentRequest()
            inValue.AuftragNr = AuftragNr
            inValue.DateiNr = DateiNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            ' If this call throws, DateiNr and the other ByRef arguments keep the values the
            ' caller passed in.
            Dim retVal As Material_SQLite_Export.TransferService.DokumentResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).DokumentFromFirmaToServer(inValue)
            AuftragNr = retVal.AuftragNr
            DateiNr = retVal.DateiNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function DokumentFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse) Implements Material_SQLite_Export.TransferService.ITransferService.DokumentFromFirmaToServerAsync
            Return MyBase.Channel.DokumentFromFirmaToServerAsync(request)
        End Function
        
        ''' <summary>
        ''' Same pass-through shape as DokumentFromFirmaToServer, but with its own action.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DokumentFromServerToFirma(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse Implements Material_SQLite_Export.TransferService.ITransferService.DokumentFromServerToFirma
            Return MyBase.Channel.DokumentFromServerToFirma(request)
        End Function
        
        ''' <summary>
        ''' Argument handling is identical to DokumentFromFirmaToServer: four ByRef round trips, two
        ''' outputs and ErrorNr as the result.
        ''' </summary>
        Public Function DokumentFromServerToFirma(ByRef AuftragNr As String, ByRef DateiNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.DokumentRequest = New Material_SQLite_Export.TransferService.DokumentRequest()
            inValue.AuftragNr = AuftragNr
            inValue.DateiNr = DateiNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            ' The call goes through the interface member before any reply field is read.
            Dim retVal As Material_SQLite_Export.TransferService.DokumentResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).DokumentFromServerToFirma(inValue)
            AuftragNr = retVal.AuftragNr
            DateiNr = retVal.DateiNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function DokumentFromServerToFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse) Implements Material_SQLite_Export.TransferService.ITransferService.DokumentFromServerToFirmaAsync
            Return MyBase.Channel.DokumentFromServerToFirmaAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends a DokumentRequest and receives the document list reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDokumenteFirma(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.Firma_DokumenteListeResponse Implements Material_SQLite_Export.TransferService.ITransferService.GetDokumenteFirma
            Return MyBase.Channel.GetDokumenteFirma(request)
        End Function
        
        ''' <summary>
        ''' Only FirmaNr, ErrorText and List come back. AuftragNr, DateiNr, Daten, MitarbeiterNr and
        ''' PW are ByVal and sent only.
        ''' </summary>
        Public Function GetDokumenteFirma(ByVal AuftragNr As String, ByVal DateiNr As String, ByVal Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef ErrorText As String, ByRef List() As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.DokumentRequest = New Material_SQLite_Export.TransferService.DokumentRequest()
            inValue.AuftragNr = AuftragNr
            inValue.DateiNr = DateiNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            Dim retVal As Material_SQLite_Export.TransferService.Firma_DokumenteListeResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).GetDokumenteFirma(inValue)
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            ' The caller's List variable receives the reply's array reference without copying.
            List = retVal.List
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Task form returning Firma_DokumenteListeResponse.
        ''' </summary>
        Public Function GetDokumenteFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.Firma_DokumenteListeResponse) Implements Material_SQLite_Export.TransferService.ITransferService.GetDokumenteFirmaAsync
            Return MyBase.Channel.GetDokumenteFirmaAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the request object to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFirmaDokumentAbgeholtOK(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse Implements Material_SQLite_Export.TransferService.ITransferService.SetFirmaDokumentAbgeholtOK
            Return MyBase.Channel.SetFirmaDokumentAbgeholtOK(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the other DokumentResponse flat overloads: AuftragNr, DateiNr, Daten and
        ''' FirmaNr round-trip, and ErrorNr is returned.
        ''' </summary>
        Public Function SetFirmaDokumentAbgeholtOK(ByRef AuftragNr As String, ByRef DateiNr As String, ByRef Daten As String, ByRef FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByRef ErrorText As String, ByRef MitarbeiterNr1 As Long) As Long
            Dim inValue As Material_SQLite_Export.TransferService.DokumentRequest = New Material_SQLite_Export.TransferService.DokumentRequest()
            inValue.AuftragNr = AuftragNr
            inValue.DateiNr = DateiNr
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            ' Reply values are copied only after this call returns normally.
            Dim retVal As Material_SQLite_Export.TransferService.DokumentResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).SetFirmaDokumentAbgeholtOK(inValue)
            AuftragNr = retVal.AuftragNr
            DateiNr = retVal.DateiNr
            Daten = retVal.Daten
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr1 = retVal.MitarbeiterNr
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function SetFirmaDokumentAbgeholtOKAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse) Implements Material_SQLite_Export.TransferService.ITransferService.SetFirmaDokumentAbgeholtOKAsync
            Return MyBase.Channel.SetFirmaDokumentAbgeholtOKAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards a StammRequest and returns the StammResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StammFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.StammRequest) As Material_SQLite_Export.TransferService.StammResponse Implements Material_SQLite_Export.TransferService.ITransferService.StammFromFirmaToServer
            Return MyBase.Channel.StammFromFirmaToServer(request)
        End Function
        
        ''' <summary>
        ''' AlleMitarbeiter, Daten, Filter, FirmaPW and MitarbeiterNr are sent only. FirmaNr and
        ''' Tabelle are sent and then replaced from the reply, ErrorText is output only, and ErrorNr
        ''' is the result.
        ''' </summary>
        Public Function StammFromFirmaToServer(ByVal AlleMitarbeiter As Boolean, ByVal Daten As String, ByVal Filter As String, ByRef FirmaNr As String, ByVal FirmaPW As String, ByVal MitarbeiterNr As String, ByRef Tabelle As String, ByRef ErrorText As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.StammRequest = New Material_SQLite_Export.TransferService.StammRequest()
            inValue.AlleMitarbeiter = AlleMitarbeiter
            inValue.Daten = Daten
            inValue.Filter = Filter
            inValue.FirmaNr = FirmaNr
            inValue.FirmaPW = FirmaPW
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.Tabelle = Tabelle
            ' All seven request fields are filled before this call.
            Dim retVal As Material_SQLite_Export.TransferService.StammResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).StammFromFirmaToServer(inValue)
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            Tabelle = retVal.Tabelle
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function StammFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.StammRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.StammResponse) Implements Material_SQLite_Export.TransferService.ITransferService.StammFromFirmaToServerAsync
            Return MyBase.Channel.StammFromFirmaToServerAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards a StatusRequest and returns the StatusResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StatusFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.StatusRequest) As Material_SQLite_Export.TransferService.StatusResponse Implements Material_SQLite_Export.TransferService.ITransferService.StatusFromFirmaToServer
            Return MyBase.Channel.StatusFromFirmaToServer(request)
        End Function
        
        ''' <summary>
        ''' Only FirmaNr and ErrorText come back, because StatusResponse carries nothing else
        ''' besides ErrorNr. Status, StatusFolge, StatusU and FirmaPW are sent and left as they
        ''' were.
        ''' </summary>
        Public Function StatusFromFirmaToServer(ByRef FirmaNr As String, ByVal FirmaPW As String, ByVal Status As String, ByVal StatusFolge As String, ByVal StatusU As String, ByRef ErrorText As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.StatusRequest = New Material_SQLite_Export.TransferService.StatusRequest()
            inValue.FirmaNr = FirmaNr
            inValue.FirmaPW = FirmaPW
            inValue.Status = Status
            inValue.StatusFolge = StatusFolge
            inValue.StatusU = StatusU
            ' Dispatches through the interface member; the two copies below follow it.
            Dim retVal As Material_SQLite_Export.TransferService.StatusResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).StatusFromFirmaToServer(inValue)
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function StatusFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.StatusRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.StatusResponse) Implements Material_SQLite_Export.TransferService.ITransferService.StatusFromFirmaToServerAsync
            Return MyBase.Channel.StatusFromFirmaToServerAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards an AuftragNrChangeRequest and returns its reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetNewAuftragNrFromFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragNrChangeRequest) As Material_SQLite_Export.TransferService.AuftragNrChangeResponse Implements Material_SQLite_Export.TransferService.ITransferService.SetNewAuftragNrFromFirma
            Return MyBase.Channel.SetNewAuftragNrFromFirma(request)
        End Function
        
        ''' <summary>
        ''' AuftragNrNew, AuftragNrOld, FirmaNr and MitarbeiterNr are all ByRef and replaced from
        ''' the reply. Because MitarbeiterNr is a String on both sides here, no separate
        ''' MitarbeiterNr1 is needed. PW is sent only, ErrorText is output only, and ErrorNr is
        ''' returned.
        ''' </summary>
        Public Function SetNewAuftragNrFromFirma(ByRef AuftragNrNew As String, ByRef AuftragNrOld As String, ByRef FirmaNr As String, ByRef MitarbeiterNr As String, ByVal PW As String, ByRef ErrorText As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.AuftragNrChangeRequest = New Material_SQLite_Export.TransferService.AuftragNrChangeRequest()
            inValue.AuftragNrNew = AuftragNrNew
            inValue.AuftragNrOld = AuftragNrOld
            inValue.FirmaNr = FirmaNr
            inValue.MitarbeiterNr = MitarbeiterNr
            inValue.PW = PW
            ' Reply fields are copied back only once this call has returned.
            Dim retVal As Material_SQLite_Export.TransferService.AuftragNrChangeResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).SetNewAuftragNrFromFirma(inValue)
            AuftragNrNew = retVal.AuftragNrNew
            AuftragNrOld = retVal.AuftragNrOld
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            MitarbeiterNr = retVal.MitarbeiterNr
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function SetNewAuftragNrFromFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragNrChangeRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragNrChangeResponse) Implements Material_SQLite_Export.TransferService.ITransferService.SetNewAuftragNrFromFirmaAsync
            Return MyBase.Channel.SetNewAuftragNrFromFirmaAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards an EinstRequest and returns the EinstResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetEinstData(ByVal request As Material_SQLite_Export.TransferService.EinstRequest) As Material_SQLite_Export.TransferService.EinstResponse Implements Material_SQLite_Export.TransferService.ITransferService.SetEinstData
            Return MyBase.Channel.SetEinstData(request)
        End Function
        
        ''' <summary>
        ''' Daten and FirmaPW are sent only. FirmaNr and Tabelle round-trip, and ErrorText is output
        ''' only. The result is ErrorNr, as with StammFromFirmaToServer, which has the same reply
        ''' shape.
        ''' </summary>
        Public Function SetEinstData(ByVal Daten As String, ByRef FirmaNr As String, ByVal FirmaPW As String, ByRef Tabelle As String, ByRef ErrorText As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.EinstRequest = New Material_SQLite_Export.TransferService.EinstRequest()
            inValue.Daten = Daten
            inValue.FirmaNr = FirmaNr
            inValue.FirmaPW = FirmaPW
            inValue.Tabelle = Tabelle
            ' Dispatches through the interface member before the copies below.
            Dim retVal As Material_SQLite_Export.TransferService.EinstResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).SetEinstData(inValue)
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            Tabelle = retVal.Tabelle
            Return retVal.ErrorNr
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function SetEinstDataAsync(ByVal request As Material_SQLite_Export.TransferService.EinstRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.EinstResponse) Implements Material_SQLite_Export.TransferService.ITransferService.SetEinstDataAsync
            Return MyBase.Channel.SetEinstDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards a LizRequest and returns the LizResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnzLiz(ByVal request As Material_SQLite_Export.TransferService.LizRequest) As Material_SQLite_Export.TransferService.LizResponse Implements Material_SQLite_Export.TransferService.ITransferService.GetAnzLiz
            Return MyBase.Channel.GetAnzLiz(request)
        End Function
        
        ''' <summary>
        ''' The return value is AnzLiz, not ErrorNr, so callers must check the ByRef ErrorNr
        ''' separately. For example, a reply with AnzLiz 5 and ErrorNr 0 returns 5 and sets ErrorNr
        ''' to 0. FirmaNr is sent and replaced, and FirmaPW is sent only.
        ''' </summary>
        Public Function GetAnzLiz(ByRef FirmaNr As String, ByVal FirmaPW As String, ByRef ErrorNr As Long, ByRef ErrorText As String) As Long
            Dim inValue As Material_SQLite_Export.TransferService.LizRequest = New Material_SQLite_Export.TransferService.LizRequest()
            inValue.FirmaNr = FirmaNr
            inValue.FirmaPW = FirmaPW
            ' The reply is held so its three outputs and its count can be copied out after the
            ' call.
            Dim retVal As Material_SQLite_Export.TransferService.LizResponse = CType(Me,Material_SQLite_Export.TransferService.ITransferService).GetAnzLiz(inValue)
            ErrorNr = retVal.ErrorNr
            ErrorText = retVal.ErrorText
            FirmaNr = retVal.FirmaNr
            ' The count is returned last, after the ByRef outputs have been set.
            Return retVal.AnzLiz
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged.
        ''' </summary>
        Public Function GetAnzLizAsync(ByVal request As Material_SQLite_Export.TransferService.LizRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.LizResponse) Implements Material_SQLite_Export.TransferService.ITransferService.GetAnzLizAsync
            Return MyBase.Channel.GetAnzLizAsync(request)
        End Function
    End Class
    
    ''' <summary>
    ''' ITransferService is the service contract that the channel and TransferServiceClient are
    ''' typed on. ConfigurationName is the contract name that endpoint entries in configuration must
    ''' use for the parameterless and named client constructors to find them. Each synchronous
    ''' method is followed by a Task-returning twin with identical Action and ReplyAction strings,
    ''' which WCF treats as one operation.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="TransferService.ITransferService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface ITransferService
        
        ''' <summary>
        ''' The Action and ReplyAction strings are what the service matches on to pick the
        ''' operation, so they must equal the service's values exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DownloadFile", ReplyAction:="http://tempuri.org/ITransferService/DownloadFileResponse")>  _
        Function DownloadFile(ByVal request As Material_SQLite_Export.TransferService.DownloadRequest) As Material_SQLite_Export.TransferService.RemoteFileInfo
        
        ''' <summary>
        ''' Shares both action strings with DownloadFile. Changing them on only one of the pair
        ''' would make WCF treat the two methods as different operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DownloadFile", ReplyAction:="http://tempuri.org/ITransferService/DownloadFileResponse")>  _
        Function DownloadFileAsync(ByVal request As Material_SQLite_Export.TransferService.DownloadRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.RemoteFileInfo)
        
        ''' <summary>
        ''' Declared with a plain String parameter and a Stream result, so no message contract
        ''' shapes this exchange. Only the raw stream comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DownloadFile2", ReplyAction:="http://tempuri.org/ITransferService/DownloadFile2Response")>  _
        Function DownloadFile2(ByVal filename As String) As System.IO.Stream
        
        ''' <summary>
        ''' Task form sharing DownloadFile2's action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DownloadFile2", ReplyAction:="http://tempuri.org/ITransferService/DownloadFile2Response")>  _
        Function DownloadFile2Async(ByVal filename As String) As System.Threading.Tasks.Task(Of System.IO.Stream)
        
        ''' <summary>
        ''' RemoteFileInfo serves as the request here, with descriptive headers and the file stream
        ''' as the body. UploadFileResponse gives an empty reply body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/UploadFile", ReplyAction:="http://tempuri.org/ITransferService/UploadFileResponse")>  _
        Function UploadFile(ByVal request As Material_SQLite_Export.TransferService.RemoteFileInfo) As Material_SQLite_Export.TransferService.UploadFileResponse
        
        ''' <summary>
        ''' Task form sharing UploadFile's action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/UploadFile", ReplyAction:="http://tempuri.org/ITransferService/UploadFileResponse")>  _
        Function UploadFileAsync(ByVal request As Material_SQLite_Export.TransferService.RemoteFileInfo) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.UploadFileResponse)
        
        ''' <summary>
        ''' AuftragRequest in, AuftragResponse out. The same request type also serves three other
        ''' operations, which are told apart only by their action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/AuftragFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/AuftragFromFirmaToServerResponse")>  _
        Function AuftragFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/AuftragFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/AuftragFromFirmaToServerResponse")>  _
        Function AuftragFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse)
        
        ''' <summary>
        ''' Same request and reply types as AuftragFromFirmaToServer. Only the Action string
        ''' distinguishes the two on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/AuftragFromServerToFirma", ReplyAction:="http://tempuri.org/ITransferService/AuftragFromServerToFirmaResponse")>  _
        Function AuftragFromServerToFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/AuftragFromServerToFirma", ReplyAction:="http://tempuri.org/ITransferService/AuftragFromServerToFirmaResponse")>  _
        Function AuftragFromServerToFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse)
        
        ''' <summary>
        ''' Takes AuftragRequest but returns the list reply type rather than AuftragResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetAuftraegeFirma", ReplyAction:="http://tempuri.org/ITransferService/GetAuftraegeFirmaResponse")>  _
        Function GetAuftraegeFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.Firma_AuftragsListeResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetAuftraegeFirma", ReplyAction:="http://tempuri.org/ITransferService/GetAuftraegeFirmaResponse")>  _
        Function GetAuftraegeFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.Firma_AuftragsListeResponse)
        
        ''' <summary>
        ''' Another AuftragRequest operation with an AuftragResponse reply, selected by its own
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetFirmaAuftragAbgeholtOK", ReplyAction:="http://tempuri.org/ITransferService/SetFirmaAuftragAbgeholtOKResponse")>  _
        Function SetFirmaAuftragAbgeholtOK(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As Material_SQLite_Export.TransferService.AuftragResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetFirmaAuftragAbgeholtOK", ReplyAction:="http://tempuri.org/ITransferService/SetFirmaAuftragAbgeholtOKResponse")>  _
        Function SetFirmaAuftragAbgeholtOKAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragResponse)
        
        ''' <summary>
        ''' DokumentRequest in, DokumentResponse out. Three other operations reuse DokumentRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DokumentFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/DokumentFromFirmaToServerResponse")>  _
        Function DokumentFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DokumentFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/DokumentFromFirmaToServerResponse")>  _
        Function DokumentFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse)
        
        ''' <summary>
        ''' Same types as DokumentFromFirmaToServer, told apart only by action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DokumentFromServerToFirma", ReplyAction:="http://tempuri.org/ITransferService/DokumentFromServerToFirmaResponse")>  _
        Function DokumentFromServerToFirma(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/DokumentFromServerToFirma", ReplyAction:="http://tempuri.org/ITransferService/DokumentFromServerToFirmaResponse")>  _
        Function DokumentFromServerToFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse)
        
        ''' <summary>
        ''' Takes DokumentRequest and returns the document list reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetDokumenteFirma", ReplyAction:="http://tempuri.org/ITransferService/GetDokumenteFirmaResponse")>  _
        Function GetDokumenteFirma(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.Firma_DokumenteListeResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetDokumenteFirma", ReplyAction:="http://tempuri.org/ITransferService/GetDokumenteFirmaResponse")>  _
        Function GetDokumenteFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.Firma_DokumenteListeResponse)
        
        ''' <summary>
        ''' DokumentRequest operation whose reply is DokumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetFirmaDokumentAbgeholtOK", ReplyAction:="http://tempuri.org/ITransferService/SetFirmaDokumentAbgeholtOKResponse")>  _
        Function SetFirmaDokumentAbgeholtOK(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As Material_SQLite_Export.TransferService.DokumentResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetFirmaDokumentAbgeholtOK", ReplyAction:="http://tempuri.org/ITransferService/SetFirmaDokumentAbgeholtOKResponse")>  _
        Function SetFirmaDokumentAbgeholtOKAsync(ByVal request As Material_SQLite_Export.TransferService.DokumentRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.DokumentResponse)
        
        ''' <summary>
        ''' The only operation that uses StammRequest and StammResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/StammFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/StammFromFirmaToServerResponse")>  _
        Function StammFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.StammRequest) As Material_SQLite_Export.TransferService.StammResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/StammFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/StammFromFirmaToServerResponse")>  _
        Function StammFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.StammRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.StammResponse)
        
        ''' <summary>
        ''' The only operation that uses StatusRequest and StatusResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/StatusFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/StatusFromFirmaToServerResponse")>  _
        Function StatusFromFirmaToServer(ByVal request As Material_SQLite_Export.TransferService.StatusRequest) As Material_SQLite_Export.TransferService.StatusResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/StatusFromFirmaToServer", ReplyAction:="http://tempuri.org/ITransferService/StatusFromFirmaToServerResponse")>  _
        Function StatusFromFirmaToServerAsync(ByVal request As Material_SQLite_Export.TransferService.StatusRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.StatusResponse)
        
        ''' <summary>
        ''' The only operation that uses the AuftragNrChange request and reply pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetNewAuftragNrFromFirma", ReplyAction:="http://tempuri.org/ITransferService/SetNewAuftragNrFromFirmaResponse")>  _
        Function SetNewAuftragNrFromFirma(ByVal request As Material_SQLite_Export.TransferService.AuftragNrChangeRequest) As Material_SQLite_Export.TransferService.AuftragNrChangeResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetNewAuftragNrFromFirma", ReplyAction:="http://tempuri.org/ITransferService/SetNewAuftragNrFromFirmaResponse")>  _
        Function SetNewAuftragNrFromFirmaAsync(ByVal request As Material_SQLite_Export.TransferService.AuftragNrChangeRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.AuftragNrChangeResponse)
        
        ''' <summary>
        ''' The only operation that uses EinstRequest and EinstResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetEinstData", ReplyAction:="http://tempuri.org/ITransferService/SetEinstDataResponse")>  _
        Function SetEinstData(ByVal request As Material_SQLite_Export.TransferService.EinstRequest) As Material_SQLite_Export.TransferService.EinstResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/SetEinstData", ReplyAction:="http://tempuri.org/ITransferService/SetEinstDataResponse")>  _
        Function SetEinstDataAsync(ByVal request As Material_SQLite_Export.TransferService.EinstRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.EinstResponse)
        
        ''' <summary>
        ''' The only operation that uses LizRequest and LizResponse. Its reply leads with AnzLiz.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetAnzLiz", ReplyAction:="http://tempuri.org/ITransferService/GetAnzLizResponse")>  _
        Function GetAnzLiz(ByVal request As Material_SQLite_Export.TransferService.LizRequest) As Material_SQLite_Export.TransferService.LizResponse
        
        ''' <summary>
        ''' Task form sharing the action strings above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITransferService/GetAnzLiz", ReplyAction:="http://tempuri.org/ITransferService/GetAnzLizResponse")>  _
        Function GetAnzLizAsync(ByVal request As Material_SQLite_Export.TransferService.LizRequest) As System.Threading.Tasks.Task(Of Material_SQLite_Export.TransferService.LizResponse)
    End Interface
End Namespace
