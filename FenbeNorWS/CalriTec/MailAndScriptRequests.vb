' Defines the request messages a WCF client sends for mail sending, zip preparation,
' XML-to-document conversion, script compilation and script-driven checks. Each class is a wrapped
' message contract: the serializer writes one wrapper element named by WrapperName and places the
' public fields inside it in ascending Order. Every class begins with a user alias at Order 0 and
' a password byte array at Order 1, sent as base64 text, followed by operation-specific fields.
' The classes hold no logic and share no state. A caller either sets fields after the empty
' constructor or passes every value to the full constructor, which copies them one to one.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace CalriTec
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AggiungiNuovaNotaDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AggiungiNuovaNotaDocumentoRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''TestoNota : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public TestoNota As String
        
        '''<summary>
        '''IdDocumentiConservato : Lungo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public IdDocumentiConservato As Long
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the strings and the password array, and 0
        ''' for IdDocumentiConservato. The caller then sets the public fields one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Full constructor. The parameters are in the same sequence as the Order values 0 to 3, so
        ''' the argument list mirrors the element order of the message body.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal TestoNota As String, ByVal IdDocumentiConservato As Long)
            MyBase.New
            ' The parameters have the same names as the fields, so the Me. qualifier is what
            ' reaches the field. Without it, each line would assign a parameter to itself and the
            ' field would keep its default.
            Me.Alias_Utente = Alias_Utente
            ' Stores the caller's array reference, not a copy. If the caller changes the array's
            ' bytes after construction but before the call, the changed bytes are what gets
            ' encoded as base64.
            Me.Password = Password
            Me.TestoNota = TestoNota
            ' IdDocumentiConservato is a Long and cannot be Nothing. A request built with the
            ' empty constructor that never sets it therefore carries 0 as the document id.
            Me.IdDocumentiConservato = IdDocumentiConservato
        End Sub
    End Class
    
    '''<summary>
    '''Invia mail SMTP/Outlook con eventuale conferma di lettura
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InviaMail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InviaMailRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''From : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public From As String
        
        '''<summary>
        '''To : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public [To] As String
        
        '''<summary>
        '''BCC : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public BCC As String
        
        '''<summary>
        '''Soggetto : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public subject As String
        
        '''<summary>
        '''BodyType : intero
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public BodyType As Integer
        
        '''<summary>
        '''Body : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Body As String
        
        '''<summary>
        '''MDNRequest : bit
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public MDNRequest As Boolean
        
        '''<summary>
        '''pathFileZipAllegati : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public pathFileZipAllegati As String
        
        ''' <summary>
        ''' Starts with all strings Nothing, BodyType at 0 and MDNRequest at False. A caller that
        ''' never sets MDNRequest therefore sends a mail without asking for a read confirmation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ten parameters follow Order 0 to 9. Four of the consecutive ones (From, To, BCC,
        ''' subject) are all String, so swapping two of them still compiles but sends wrong
        ''' addresses or a wrong subject.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal From As String, ByVal [To] As String, ByVal BCC As String, ByVal subject As String, ByVal BodyType As Integer, ByVal Body As String, ByVal MDNRequest As Boolean, ByVal pathFileZipAllegati As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            ' As in the other contracts, the array reference itself is kept. The caller should not
            ' reuse the same buffer for another request before this one is sent.
            Me.Password = Password
            Me.From = From
            ' To is a Visual Basic keyword, so the field and parameter are written in brackets.
            ' The brackets only escape the identifier: the element name in the message stays To.
            Me.[To] = [To]
            Me.BCC = BCC
            ' The element name comes from the field name as written. This one therefore travels as
            ' lowercase subject, while its neighbours use capitalized names such as BCC and Body.
            Me.subject = subject
            ' BodyType is a plain Integer with no range check here. Any value, including 0 from
            ' the empty constructor, is passed through unchanged and interpreted on the receiving
            ' side.
            Me.BodyType = BodyType
            Me.Body = Body
            Me.MDNRequest = MDNRequest
            ' Only the path string to the attachments zip is carried, not the file contents.
            ' Nothing means no path element value is supplied.
            Me.pathFileZipAllegati = pathFileZipAllegati
        End Sub
    End Class
    
    '''<summary>
    '''Invio mail mediante Smtp dello zip file degli allegati in input e dei documenti indicati
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InviaMailById", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InviaMailByIdRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''Destinatari : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Destinatari As String
        
        '''<summary>
        '''DestinatariCopia : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public DestinatariCopia As String
        
        '''<summary>
        '''DestinatariCopiaNascosta : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public DestinatariCopiaNascosta As String
        
        '''<summary>
        '''Oggetto : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Oggetto As String
        
        '''<summary>
        '''Messaggio : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Messaggio As String
        
        '''<summary>
        '''IsMessaggioHMTL : bit
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public IsMessaggioHMTL As Boolean
        
        '''<summary>
        '''ConfermaLettura : bit
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ConfermaLettura As Boolean
        
        '''<summary>
        '''IdDocumentiConservati : IdDocumentoConservato
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public IdDocumentiConservati() As Long
        
        ''' <summary>
        ''' Leaves the recipient strings and the id array at Nothing, and both flags at False. An
        ''' unset request therefore asks for a plain-text body (IsMessaggioHMTL False) and no read
        ''' confirmation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The first seven String and Boolean parameters line up with Order 0 to 8. Recipients,
        ''' copy recipients and hidden-copy recipients are adjacent strings, so their order in the
        ''' call decides who sees which address.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Destinatari As String, ByVal DestinatariCopia As String, ByVal DestinatariCopiaNascosta As String, ByVal Oggetto As String, ByVal Messaggio As String, ByVal IsMessaggioHMTL As Boolean, ByVal ConfermaLettura As Boolean, ByVal IdDocumentiConservati() As Long)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            ' Each recipient group is a single string rather than a list. Any separation of
            ' several addresses has to be encoded inside that string by the caller.
            Me.Destinatari = Destinatari
            Me.DestinatariCopia = DestinatariCopia
            Me.DestinatariCopiaNascosta = DestinatariCopiaNascosta
            Me.Oggetto = Oggetto
            Me.Messaggio = Messaggio
            ' The field name is kept exactly as spelled, IsMessaggioHMTL, and becomes the element
            ' name. Renaming it here would change the message element and break matching with the
            ' service.
            Me.IsMessaggioHMTL = IsMessaggioHMTL
            Me.ConfermaLettura = ConfermaLettura
            ' Keeps the caller's Long array by reference, like Password. Adding or changing ids in
            ' that array after construction changes which documents are requested, for example
            ' {10, 20} becoming {10, 99}.
            Me.IdDocumentiConservati = IdDocumentiConservati
        End Sub
    End Class
    
    '''<summary>
    '''Crea un file zip contenente gli allegati da inviare tramite mail da importare nel server FTP
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipMail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreatePathFileZipMailRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' With only the alias and password as members, this request carries no other input. An
        ''' instance from the empty constructor sends both as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only two body members, Order 0 and 1. Nothing else is needed to form a complete
        ''' message of this kind.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            ' Parameter names shadow the field names, so Me. is required for the value to land in
            ' the field.
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    '''<summary>
    '''Crea un file zip contenente gli allegati da inviare tramite mail da importare nel server FTP
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipMailDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreatePathFileZipMailDocumentoRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''idDocumento : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumento As String
        
        ''' <summary>
        ''' Leaves idDocumento at Nothing, so an unset request sends no document id value at all.
        ''' This differs from the Long ids elsewhere, which default to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' idDocumento is a String here, while other contracts carry document ids as Long. A
        ''' numeric id such as 42 must be passed as the text "42".
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idDocumento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            ' The id is stored as given, with no trimming or numeric check. Leading zeros or
            ' spaces, as in " 042", reach the service unchanged.
            Me.idDocumento = idDocumento
        End Sub
    End Class
    
    '''<summary>
    '''Crea un documento convertito da XML in formato pdf
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConvertDocumentXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ConvertDocumentXMLRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''pathFileZipXMLDocument : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public pathFileZipXMLDocument As String
        
        '''<summary>
        '''idModello : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idModello As String
        
        '''<summary>
        '''estensioneTrasformazione : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public estensioneTrasformazione As String
        
        '''<summary>
        '''eliminaCartellaTemporanea : bit
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public eliminaCartellaTemporanea As Boolean
        
        ''' <summary>
        ''' Starts with eliminaCartellaTemporanea at False. A request built this way and left
        ''' unchanged asks that the temporary folder be kept.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters follow Order 0 to 5. The three strings after the password (zip path,
        ''' model id, transformation extension) are interchangeable to the compiler, so their
        ''' positions must match the field meaning.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal pathFileZipXMLDocument As String, ByVal idModello As String, ByVal estensioneTrasformazione As String, ByVal eliminaCartellaTemporanea As Boolean)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            ' Carries a path to a zip of XML documents, not the data itself. The zip must already
            ' exist where the service can reach it.
            Me.pathFileZipXMLDocument = pathFileZipXMLDocument
            Me.idModello = idModello
            Me.estensioneTrasformazione = estensioneTrasformazione
            ' The flag is sent as a boolean element. Only the value True requests deletion of the
            ' temporary folder.
            Me.eliminaCartellaTemporanea = eliminaCartellaTemporanea
        End Sub
    End Class
    
    '''<summary>
    '''Crea un file zip contenente i documenti da trasformare
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePathFileZipConvertDocumentXML", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreatePathFileZipConvertDocumentXMLRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Like the mail zip request, this message has only the alias and the password. The empty
        ''' constructor leaves both as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets Order 0 and 1, which together make up the whole body of this request.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    '''<summary>
    '''Esegue la compilazione dinamica dello script passato in input
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CompilaScript", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CompilaScriptRequest
        
        '''<summary>
        '''Alias_Utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''script : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public script As String
        
        '''<summary>
        '''riferimenti : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public riferimenti As String
        
        '''<summary>
        '''nomeAssembly : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeAssembly As String
        
        '''<summary>
        '''linguaggio : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public linguaggio As String
        
        ''' <summary>
        ''' Leaves the script text, references, assembly name and language at Nothing. The caller is
        ''' expected to set all four before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All four parameters after the password are strings in the order script, riferimenti,
        ''' nomeAssembly, linguaggio. Passing them in another order compiles but sends the source
        ''' text under the wrong element.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal script As String, ByVal riferimenti As String, ByVal nomeAssembly As String, ByVal linguaggio As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            ' The script source travels as one string element, so multi-line code is sent with its
            ' line breaks inside that single value.
            Me.script = script
            ' References are a single string, not a list. Several references have to be joined by
            ' whatever convention the receiving service expects.
            Me.riferimenti = riferimenti
            Me.nomeAssembly = nomeAssembly
            Me.linguaggio = linguaggio
        End Sub
    End Class
    
    '''<summary>
    '''Esecuzione dello scipt di completamento automatico per il calcolo degli indici
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiScriptCompletamentoAutomaticoIndici", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EseguiScriptCompletamentoAutomaticoIndiciRequest
        
        '''<summary>
        '''Alias_utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''IdTipologia : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        '''<summary>
        '''Indice1 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Indice1 As String
        
        '''<summary>
        '''Indice2 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Indice2 As String
        
        '''<summary>
        '''Indice3 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Indice3 As String
        
        '''<summary>
        '''Indice4 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Indice4 As String
        
        '''<summary>
        '''Indice5 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Indice5 As String
        
        '''<summary>
        '''Indice6 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public Indice6 As String
        
        '''<summary>
        '''Indice7 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public Indice7 As String
        
        '''<summary>
        '''Indice8 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public Indice8 As String
        
        '''<summary>
        '''Indice9 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public Indice9 As String
        
        '''<summary>
        '''Indice10 : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public Indice10 As String
        
        '''<summary>
        '''FullText : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public FullText As String
        
        '''<summary>
        '''AnnoArchiviazione : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public AnnoArchiviazione As String
        
        '''<summary>
        '''Note : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public Note As String
        
        ''' <summary>
        ''' Leaves all sixteen members at their defaults: Nothing for every string and the password.
        ''' Index values the caller does not set are therefore sent without content.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sixteen parameters in Order 0 to 15. IndiceN sits at Order N+2, so Indice1 is Order 3
        ''' and Indice10 is Order 12. Fourteen consecutive String parameters mean a shifted argument
        ''' silently moves every later index value one slot.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal Indice1 As String, ByVal Indice2 As String, ByVal Indice3 As String, ByVal Indice4 As String, ByVal Indice5 As String, ByVal Indice6 As String, ByVal Indice7 As String, ByVal Indice8 As String, ByVal Indice9 As String, ByVal Indice10 As String, ByVal FullText As String, ByVal AnnoArchiviazione As String, ByVal Note As String)
            MyBase.New
            ' This contract spells the member Alias_utente with a lowercase u. Element names are
            ' case-sensitive, so it is written as Alias_utente, not Alias_Utente as in the mail
            ' and conversion contracts.
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' IdTipologia is carried as text, so a numeric type id must be converted to a string
            ' by the caller.
            Me.IdTipologia = IdTipologia
            Me.Indice1 = Indice1
            Me.Indice2 = Indice2
            Me.Indice3 = Indice3
            Me.Indice4 = Indice4
            Me.Indice5 = Indice5
            Me.Indice6 = Indice6
            Me.Indice7 = Indice7
            Me.Indice8 = Indice8
            Me.Indice9 = Indice9
            Me.Indice10 = Indice10
            ' FullText follows the ten index values at Order 13 and is sent as one string,
            ' whatever its length.
            Me.FullText = FullText
            ' AnnoArchiviazione is a String, not a number. A year such as 2020 is sent as the text
            ' "2020" and is not validated here.
            Me.AnnoArchiviazione = AnnoArchiviazione
            Me.Note = Note
        End Sub
    End Class
    
    '''<summary>
    '''Ritorna se esite uno script di controllo preconservazione da eseguire
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiScriptControlloConservazione", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EseguiScriptControlloConservazioneRequest
        
        '''<summary>
        '''Alias_utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''IdentificativoScript : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdentificativoScript As String
        
        '''<summary>
        '''IdLavoro : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public IdLavoro As String
        
        ''' <summary>
        ''' Leaves both identifiers at Nothing. The alias member again uses the lowercase
        ''' Alias_utente spelling.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' IdentificativoScript and IdLavoro are adjacent strings, so swapping them compiles and
        ''' sends the job id in place of the script id.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdentificativoScript As String, ByVal IdLavoro As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.IdentificativoScript = IdentificativoScript
            ' IdLavoro is a String in this contract but a Long in the pre-versamento check request
            ' below. The same job id such as 7 is sent as "7" here and as the number 7 there.
            Me.IdLavoro = IdLavoro
        End Sub
    End Class
    
    '''<summary>
    '''Metodo che funge da cartella di controlli pre-Conservazione e pre-Scarto, eseguendo gli script di controllo precedentemente sui documenti passati. 
    ''' IdLavoro è valorizzato con l'id lavoro pre-Conservazione/pre-Scarto. Questo serve per:
    '''
    ''' 1) Capire nel momento in cui executeNextQuantoAllegatiDocumento quali cartelle poter leggere. In pratica se il lavoro (Id passato) ha una relativa pre-Conservazione/pre-Scarto 
    '''    deve leggere anche queste cartelle
    ''' 2) Nel caso di executeDocumentiDaScartare in base al lavoro capisce le regole di controllo (ResultType.ControlloConservazione) da applicare allo 
    '''    script associato al tipo di lavoro oppure locale (app.config)
    '''
    '''Success: ControlloConservazione
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EseguiControlloPreVersamento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EseguiControlloPreVersamentoRequest
        
        '''<summary>
        '''Alias_utente : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<summary>
        '''Password : stringa
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<summary>
        '''IdLavoro : Lungo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdLavoro As Long
        
        ''' <summary>
        ''' IdLavoro is a Long, so a request from the empty constructor sends job id 0 rather than
        ''' an empty value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three parameters in Order 0 to 2. Only the job id distinguishes one request from
        ''' another, since the rest are credentials.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdLavoro As Long)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' The Long is copied by value. Later changes to the caller's variable do not affect
            ' the request, unlike the password array assigned just above.
            Me.IdLavoro = IdLavoro
        End Sub
    End Class
    
End Namespace
