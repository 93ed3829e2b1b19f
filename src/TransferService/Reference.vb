Option Strict On
Option Explicit On


Namespace TransferService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuftragRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuftragRequest
        
        ''' <summary>
        ''' The wrapper element is AuftragRequest in the tempuri.org namespace. Each body member is
        ''' an element read in Order sequence, so renaming a field or changing an Order value
        ''' changes the message the service receives. Both must stay matched to the service
        ''' contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Status As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public StatusU As String
        
        ''' <summary>
        ''' The parameterless constructor leaves every field at Nothing, so FirmaNr, MitarbeiterNr
        ''' and PW must be assigned before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All seven parameters are Strings taken by position in alphabetical order, the same order
        ''' as the Order values. Swapping two arguments such as FirmaNr and MitarbeiterNr compiles
        ''' without warning, and named arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal AuftragNr As String, ByVal Daten As String, ByVal FirmaNr As String, ByVal MitarbeiterNr As String, ByVal PW As String, ByVal Status As String, ByVal StatusU As String)
            MyBase.New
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        ''' <summary>
        ''' ErrorNr is a 64-bit Long that stays 0 after the parameterless constructor. ErrorNr and
        ''' ErrorText appear only on the response types, never on a request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' MitarbeiterNr is a Long here but a String in AuftragRequest. Code that compares the
        ''' number it sent with the one returned has to convert one side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Status As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the alphabetical member order, so ErrorNr sits between Daten and
        ''' ErrorText.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' List starts as Nothing after the parameterless constructor. Code reading it should
        ''' handle Nothing as well as a zero-length array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public List() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal List() As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            ' Only the array reference is stored, so later changes to the caller's array are
            ' visible through this field.
            Me.List = List
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DokumentRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DokumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        ''' <summary>
        ''' DateiNr comes between AuftragNr and Daten, so Daten and the members after it carry
        ''' different Order numbers than in AuftragRequest even where the names match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DateiNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public PW As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six Strings are passed by position here. AuftragNr and DateiNr are adjacent and easy to
        ''' swap without a compile error.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DateiNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' As in AuftragResponse, MitarbeiterNr is a Long here while DokumentRequest sends it as a
        ''' String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public MitarbeiterNr As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public List() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String, ByVal List() As String)
            MyBase.New
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
            ' As in Firma_AuftragsListeResponse, the array reference is kept as given, not copied.
            Me.List = List
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StammRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class StammRequest
        
        ''' <summary>
        ''' AlleMitarbeiter is the only Boolean in these messages and defaults to False when the
        ''' parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AlleMitarbeiter As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Filter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FirmaNr As String
        
        ''' <summary>
        ''' This request carries FirmaPW, as do the Status, Einst and Liz requests. The Auftrag,
        ''' Dokument and AuftragNrChange requests instead carry PW next to MitarbeiterNr, so the two
        ''' password fields are not interchangeable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public FirmaPW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Tabelle As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' After the Boolean, the six String parameters are all positional. Filter, FirmaNr and
        ''' FirmaPW are adjacent and can be swapped silently.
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
        ''' StammResponse returns Tabelle but no Daten, so any data coming back for a table has to
        ''' come through another message.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaPW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Status As String
        
        ''' <summary>
        ''' StatusRequest has no MitarbeiterNr and no PW, so it is sent with company credentials
        ''' only. StatusFolge sits between Status and StatusU in Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public StatusFolge As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public StatusU As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Status, StatusFolge and StatusU are three adjacent Strings. Their positional order here
        ''' has to match the alphabetical Order values.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ErrorNr As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ErrorText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        ''' AuftragNrNew has Order 0 and AuftragNrOld has Order 1, so the new number comes before
        ''' the old one on the wire and in the constructor. Passing the old number first swaps them
        ''' without a compile error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuftragNrNew As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public AuftragNrOld As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public MitarbeiterNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public PW As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The first two arguments are the new and then the old order number, in that sequence.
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
        ''' Unlike AuftragResponse and DokumentResponse, MitarbeiterNr is a String in this response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public MitarbeiterNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Daten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FirmaPW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Tabelle As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Daten comes before the company credentials and Tabelle comes last, all positional
        ''' Strings.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaNr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FirmaPW As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' LizRequest carries only the two company fields and no employee number.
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
        ''' AnzLiz is a Long that stays 0 after the parameterless constructor, so a response built
        ''' without setting it reads as 0.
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
        
        Public Sub New(ByVal AnzLiz As Long, ByVal ErrorNr As Long, ByVal ErrorText As String, ByVal FirmaNr As String)
            MyBase.New
            Me.AnzLiz = AnzLiz
            Me.ErrorNr = ErrorNr
            Me.ErrorText = ErrorText
            Me.FirmaNr = FirmaNr
        End Sub
    End Class
    
End Namespace
