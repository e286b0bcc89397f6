' Defines the request bodies a WCF client sends for the service operations named in each class's
' WrapperName. Each class is a wrapped message contract: the runtime writes one wrapper element in
' the tempuri.org namespace and nests the public fields inside it as child elements, sorted by
' ascending Order. No field sets an explicit Name, so each field's identifier, with its exact
' casing, becomes the element name the service must recognise. The classes hold no logic and share
' no state. A caller fills one through the full constructor, or through the empty constructor plus
' field assignment, and passes it to the client channel.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CalriTec
    
    ''' <summary>
    ''' IsWrapped set to True nests Alias_Utente, Password and idDocumento inside a single
    ''' SolutionDocRemoteClient_DownloadDocumentoRecuperato element instead of placing them as
    ''' siblings at the body root. WrapperName and WrapperNamespace must match what the service
    ''' expects, or it will not find the body members. DebuggerStepThrough makes the debugger skip
    ''' over these members. EditorBrowsable Advanced can hide the class from default IntelliSense
    ''' lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_DownloadDocumentoRecuperato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_DownloadDocumentoRecuperatoRequest
        
        ''' <summary>
        ''' Order 0 writes this element first inside the wrapper. Renaming the field renames the
        ''' element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        ''' <summary>
        ''' DataType base64Binary takes effect under XmlSerializer formatting, where the byte array
        ''' travels as base64 text. The bytes are sent exactly as the caller supplies them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumento As String
        
        ''' <summary>
        ''' Leaves every field as Nothing. This gives the serializer, and callers who prefer setting
        ''' fields one by one, a way to create an instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share names with the fields, so the Me qualifier is what routes each
        ''' value to its field. Without it, each parameter would be assigned to itself and every
        ''' field would stay Nothing. Nothing is validated: null or empty values pass straight into
        ''' the message.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idDocumento As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            ' Only the array reference is stored. If the caller edits that array before the
            ' message is serialized, the edit shows up in what is sent.
            Me.Password = Password
            Me.idDocumento = idDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' The field layout matches the class above, but the third element is named idCartellina and
    ''' the wrapper name differs. The two classes therefore produce different XML and cannot replace
    ''' each other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idCartellina As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idCartellina = idCartellina
        End Sub
    End Class
    
    ''' <summary>
    ''' The fields are identical to SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest.
    ''' Only the wrapper element name tells the two bodies apart, so building the wrong class
    ''' produces the other operation's body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idCartellina As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idCartellina = idCartellina
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_GetElencoRevisioniDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_GetElencoRevisioniDocumentoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Sent as one string element. The contract imposes no format on its content; whatever text
        ''' the caller builds is passed through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public elencoDocumenti As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoDocumenti As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.elencoDocumenti = elencoDocumenti
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three-part pattern as the other credential requests: alias, password bytes, then a
    ''' single string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_DownloadPDFEmbedded", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_DownloadPDFEmbeddedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' The path is carried as plain text. This contract neither validates nor normalises it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public pathFile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal pathFile As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.pathFile = pathFile
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper holds four elements here. Two of them are byte arrays, and both are written as
    ''' base64.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDocRemoteClient_UpLoadFilePDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDocRemoteClient_UpLoadFilePDFRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' At Order 2 the payload sits between the credentials and pathFile. Base64 text runs about
        ''' four thirds the size of the raw bytes: a 3,000,000 byte archive becomes roughly
        ''' 4,000,000 characters in the message, which counts against any message size limit
        ''' configured on the binding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FilePDFZip() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public pathFile As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors the Order values, so positional callers must pass the password
        ''' bytes before the archive bytes. Both parameters are byte arrays, so swapping them still
        ''' compiles.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FilePDFZip() As Byte, ByVal pathFile As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.FilePDFZip = FilePDFZip
            Me.pathFile = pathFile
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike every other request in this namespace, this body carries no Alias_Utente or Password
    ''' element, only a path, a block of bytes and a position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AppendChunk", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AppendChunkRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FilePath As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public buffer() As Byte
        
        ''' <summary>
        ''' Long is 64 bits wide, so the value can exceed Integer.MaxValue (2,147,483,647). A
        ''' position of 3,000,000,000 fits here but would overflow a 32-bit Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Offset As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The buffer is stored by reference. If a caller reuses one array for successive blocks
        ''' and refills it before this request is serialized, the refilled bytes are sent in its
        ''' place.
        ''' </summary>
        Public Sub New(ByVal FilePath As String, ByVal buffer() As Byte, ByVal Offset As Long)
            MyBase.New
            Me.FilePath = FilePath
            Me.buffer = buffer
            Me.Offset = Offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Same alias, password and single-string layout as the document requests, with the string
    ''' element named idProtocollo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProtocollo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetProtocolloRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idProtocollo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idProtocollo As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idProtocollo = idProtocollo
        End Sub
    End Class
    
    ''' <summary>
    ''' The body holds only the two credential elements; no identifier or filter is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoProtocolli", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetElencoProtocolliRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills only the credentials. No other field exists to set.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' The first element is named userName rather than Alias_Utente. A service expecting one name
    ''' will not bind the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetListaRubriche", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetListaRubricheRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Third element after userName and Password.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal userName As String, ByVal Password() As Byte, ByVal idUtente As String)
            MyBase.New
            Me.userName = userName
            Me.Password = Password
            Me.idUtente = idUtente
        End Sub
    End Class
    
    ''' <summary>
    ''' Six body members at Orders 0 through 5. The service reads them in that sequence, so changing
    ''' any Order value changes the XML layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchAccounts", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchAccountsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idRubrica As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idUtente As String
        
        ''' <summary>
        ''' filtroRicerca and valore are two independent strings. Nothing in this class ties their
        ''' values together or checks them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public filtroRicerca As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public valore As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four of these parameters are String, so swapping two of them compiles without error and
        ''' silently puts values into the wrong elements.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal Password() As Byte, ByVal idRubrica As String, ByVal idUtente As String, ByVal filtroRicerca As String, ByVal valore As String)
            MyBase.New
            Me.userName = userName
            Me.Password = Password
            Me.idRubrica = idRubrica
            Me.idUtente = idUtente
            Me.filtroRicerca = filtroRicerca
            Me.valore = valore
        End Sub
    End Class
    
    ''' <summary>
    ''' Field set and order are the same as SearchAccountsRequest. The wrapper name must stay
    ''' exactly as written, because it is the element name placed on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchContatcs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SearchContatcsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idRubrica As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public filtroRicerca As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public valore As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As in SearchAccountsRequest, the string parameters follow the Order sequence. Passing
        ''' them out of order still compiles.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal Password() As Byte, ByVal idRubrica As String, ByVal idUtente As String, ByVal filtroRicerca As String, ByVal valore As String)
            MyBase.New
            Me.userName = userName
            Me.Password = Password
            Me.idRubrica = idRubrica
            Me.idUtente = idUtente
            Me.filtroRicerca = filtroRicerca
            Me.valore = valore
        End Sub
    End Class
    
    ''' <summary>
    ''' The first two elements are the lower-case names username and password. XML names are case
    ''' sensitive, so these do not match the userName or Password elements of the other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_FullTextSearch", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_FullTextSearchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public password() As Byte
        
        ''' <summary>
        ''' Written as a nested element whose inner structure comes from FullTextSearchCriteria's
        ''' own serialization rules rather than from this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public criteria As FullTextSearchCriteria
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The lower-case parameter names match the fields, so the Me qualifier is again what
        ''' routes each value to its field.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password() As Byte, ByVal criteria As FullTextSearchCriteria)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.criteria = criteria
        End Sub
    End Class
End Namespace
