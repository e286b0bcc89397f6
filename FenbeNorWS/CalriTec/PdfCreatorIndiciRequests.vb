' Defines the request messages a WCF client sends to a SOAP service. They cover creating a folder,
' looking up a document's status, id or lock holder, reading and adding index fields, autocomplete
' suggestions and file renaming info. Each class is a wrapped message contract: its public fields
' become child elements of a wrapper element named after the operation, written in the sequence
' set by each field's Order value. Every request begins with the user alias and a password byte
' array, followed by that operation's own arguments. The classes share no state; a caller fills
' one, through the full constructor or field by field after the empty one, and passes it to the
' proxy for one call.
Option Strict On
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from code completion. WrapperName must match the operation's request
    ''' element exactly, or the service cannot match the message. No field sets a Name, so each XML
    ''' element takes the field's name with its exact casing. For example, Alias_Utente here and
    ''' alias_Utente in the status request produce different element names, so renaming a field
    ''' changes the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_AddCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_AddCartellinaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Idpadre As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NomeCartella As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Descrizione As String
        
        '''<remarks/>
        Public Sub New()
            ' The empty constructor lets the serializer create the object before it assigns the
            ' members. A caller using it must set every field itself, or the unset ones go out as
            ' Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String)
            ' Assigns the five body members in the same sequence as their Order values 0 to 4,
            ' which is also their sequence inside the wrapper element.
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            ' Keeps the caller's array reference rather than a copy, so changing that array before
            ' the call changes the password that is sent. When the XmlSerializer writes the
            ' message, the base64Binary data type turns these bytes into base64 text.
            Me.Password = Password
            ' Idpadre is a String in this contract, so a numeric parent id has to be converted to
            ' text by the caller.
            Me.Idpadre = Idpadre
            Me.NomeCartella = NomeCartella
            ' Descrizione is the last element, at Order 4. Because NomeCartella and Descrizione
            ' are both Strings, swapping them in a positional call still compiles but sends each
            ' value under the other element.
            Me.Descrizione = Descrizione
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetStatoDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetStatoDocumentoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public id_Azienda As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public id_Tipologia As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        '''<remarks/>
        Public Sub New()
            ' Unlike the string members, id_Azienda and id_Tipologia are Integers and cannot be
            ' Nothing. After this constructor they hold 0, and that 0 is sent unless the caller
            ' sets them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String)
            ' Fills the status request in Order sequence; the message carries the company id, type
            ' id and file name after the credentials.
            MyBase.New
            Me.alias_Utente = alias_Utente
            ' Keeps the array reference, so the same password array can be shared across several
            ' requests without copying.
            Me.password = password
            Me.id_Azienda = id_Azienda
            ' id_Tipologia is an Integer in this contract, while most other requests here carry
            ' the type id as a String.
            Me.id_Tipologia = id_Tipologia
            ' nomeFile is the only text argument of this operation besides the alias.
            Me.nomeFile = nomeFile
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdDocumentoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public id_Azienda As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public id_Tipologia As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public nomeFile As String
        
        '''<remarks/>
        Public Sub New()
            ' This class has the same fields, types and Order values as the status request. Only
            ' the wrapper name differs, so that name alone decides which operation the service
            ' runs, and the two classes cannot be swapped.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String)
            ' Assigns the members in the same sequence as the status request, so one set of values
            ' can build either message.
            MyBase.New
            Me.alias_Utente = alias_Utente
            Me.password = password
            ' Left at 0 if the caller uses the empty constructor and forgets this field.
            Me.id_Azienda = id_Azienda
            Me.id_Tipologia = id_Tipologia
            ' nomeFile goes out as the last element, at Order 4.
            Me.nomeFile = nomeFile
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdUtenteLock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdUtenteLockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public alias_Utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idDocumento As Long
        
        '''<remarks/>
        Public Sub New()
            ' idDocumento is a Long and defaults to 0 here, so an unset request still sends a
            ' document id of 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal alias_Utente As String, ByVal password() As Byte, ByVal idDocumento As Long)
            ' Only three members: the credentials plus the document id whose lock holder is
            ' requested.
            MyBase.New
            Me.alias_Utente = alias_Utente
            Me.password = password
            ' A Long holds any 64-bit id, and an Integer id widens into it without loss. For
            ' example, 42 becomes 42L.
            Me.idDocumento = idDocumento
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndici", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        Public Sub New()
            ' Id_Tipologia is a String here, and the empty constructor leaves it Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            ' Assigns the credentials and type id in Order sequence 0 to 2.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' The type id travels as text, so an Integer id of 7 from another call must be passed
            ' as "7".
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndiciLocale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciLocaleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public elenco As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' elenco is a Boolean and defaults to False, so an unset request still sends False
            ' rather than omitting the flag.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String, ByVal elenco As Boolean)
            ' Same first three members as the index request, plus the extra elenco flag at Order
            ' 3.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            Me.Id_Tipologia = Id_Tipologia
            ' The flag is the only non-text, non-byte argument of this request.
            Me.elenco = elenco
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIndiciCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIndiciCampoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_DefinizioneCampo As String
        
        '''<remarks/>
        Public Sub New()
            ' This request identifies a field definition rather than a document type; the empty
            ' constructor leaves that id Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_DefinizioneCampo As String)
            ' Assigns the credentials and the field definition id in Order sequence.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' Id_DefinizioneCampo is a String, so a numeric definition id must be converted to
            ' text by the caller.
            Me.Id_DefinizioneCampo = Id_DefinizioneCampo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_AddIndiceCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_AddIndiceCampoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCampo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Testo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        Public Sub New()
            ' All three arguments after the password are Strings and default to Nothing after this
            ' constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Testo As String, ByVal Id_Tipologia As String)
            ' NomeCampo, Testo and Id_Tipologia sit at Order 2, 3 and 4. Since all three are
            ' Strings, passing them in the wrong position still compiles but sends each value
            ' under the wrong element.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' The field name comes before the text, matching the constructor's parameter order.
            Me.NomeCampo = NomeCampo
            Me.Testo = Testo
            ' In this request Id_Tipologia comes last, at Order 4.
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetIdDefinizioneCampo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetIdDefinizioneCampoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NomeCampo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        Public Sub New()
            ' Carries a field name and a type id. Both default to Nothing with this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Id_Tipologia As String)
            ' Same first members as the add-field request but without Testo, so Id_Tipologia moves
            ' to Order 3.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' NomeCampo goes out at Order 2, just after the password.
            Me.NomeCampo = NomeCampo
            ' Setting this from a numeric type id needs a text conversion, as in the other
            ' String-typed requests.
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetInfoRinominaFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetInfoRinominaFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        Public Sub New()
            ' Same shape as the index request; only the wrapper name selects the renaming-info
            ' operation.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            ' Assigns the credentials and type id in Order sequence 0 to 2.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' The type id is sent as text under the element name Id_Tipologia.
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PdfCreator_GetCompletamentoAutomaticoIndici", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PdfCreator_GetCompletamentoAutomaticoIndiciRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IdTipologia As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public nomeCampo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public parolaDaCercare As String
        
        '''<remarks/>
        Public Sub New()
            ' All three search arguments are Strings left Nothing by this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal nomeCampo As String, ByVal parolaDaCercare As String)
            ' Assigns the type id, the field name and the search word at Order 2, 3 and 4, after
            ' the credentials.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' This field is named IdTipologia, without the underscore, so its XML element name
            ' differs from the Id_Tipologia element in the other requests.
            Me.IdTipologia = IdTipologia
            Me.nomeCampo = nomeCampo
            ' parolaDaCercare is the word whose completions are requested and goes out last.
            Me.parolaDaCercare = parolaDaCercare
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetNomiCartelline", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetNomiCartellineRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Cartelline() As Object
        
        '''<remarks/>
        Public Sub New()
            ' Id_Cartelline is an array of Object and is Nothing after this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Cartelline() As Object)
            ' Assigns the credentials and the array of folder ids in Order sequence.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' Stores the caller's array itself, not a copy. Its elements are untyped, so the
            ' serializer must be able to handle the runtime type of each entry placed in it.
            Me.Id_Cartelline = Id_Cartelline
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionScan_GetInfoRinominaFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionScan_GetInfoRinominaFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(dataType:="base64Binary")>  _
        Public Password() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Id_Tipologia As String
        
        '''<remarks/>
        Public Sub New()
            ' Same fields and Order as the PdfCreator renaming-info request; only the wrapper name
            ' sends it to the other operation.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String)
            ' Assigns the credentials and type id in Order sequence 0 to 2.
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password = Password
            ' The type id is a String here too, so a numeric id must be converted to text first.
            Me.Id_Tipologia = Id_Tipologia
        End Sub
    End Class
End Namespace
