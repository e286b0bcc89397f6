Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CalriTec
    
    ''' <summary>
    ''' The class name is also the wrapper element name here, unlike most other classes, which add a
    ''' Request suffix to the name. Renaming the class is harmless, but changing WrapperName or
    ''' WrapperNamespace changes the XML the service receives. DebuggerStepThrough makes the
    ''' debugger skip over these constructors. EditorBrowsable Advanced can hide the type from
    ''' IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSharedLinkInfoInvioMail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateSharedLinkInfoInvioMail
        
        ''' <summary>
        ''' Order fixes each element's position inside the wrapper, running here from 0 to 17.
        ''' Reordering fields in source has no effect, but editing an Order value moves the element
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        ''' <summary>
        ''' Under XmlSerializer, this byte array is written as one base64 text element, not as a
        ''' sequence of byte elements. An empty array gives an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public urlSD As String
        
        ''' <summary>
        ''' The document ids are Long values, while elencoIdUtenteSD further down holds Integer
        ''' values, so the two lists must not be swapped or merged without changing the wire types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public elencoIdDoc() As Long
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public idAzienda As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Log As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public subjectEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public templateEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public templateSMS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public sicurezza As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public numCellDest As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public email As String
        
        ''' <summary>
        ''' IsNullable makes a Nothing expiry date go out as an element marked xsi:nil rather than
        ''' being left out. The service can therefore tell "no date" apart from a missing element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dataScadenza As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Integer and Boolean fields are value types, so they are always sent. After the
        ''' parameterless constructor they hold 0 and False, so numDownload goes out as 0 unless the
        ''' caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public numDownload As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public loginSD As Boolean
        
        ''' <summary>
        ''' This array is assigned by reference, like every array field in this file. If a caller
        ''' changes the array after building the message, the change shows up in what is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public elencoIdUtenteSD() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public invioEmail As Boolean
        
        ''' <summary>
        ''' The parameterless constructor lets the serialization infrastructure create an empty
        ''' instance and fill the fields one by one. It leaves reference fields as Nothing, and
        ''' value fields at their defaults.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same sequence as the Order values 0 to 17. Positional callers
        ''' must keep that sequence, because several neighbouring parameters share a type, such as
        ''' the String run from idUtente to templateSMS, and a swap would still compile.
        ''' </summary>
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal urlSD As String, ByVal elencoIdDoc() As Long, ByVal idUtente As String, ByVal idAzienda As String, ByVal Log As String, ByVal subjectEmail As String, ByVal templateEmail As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal numCellDest As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal elencoIdUtenteSD() As Integer, ByVal invioEmail As Boolean)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.urlSD = urlSD
            Me.elencoIdDoc = elencoIdDoc
            Me.idUtente = idUtente
            Me.idAzienda = idAzienda
            Me.Log = Log
            Me.subjectEmail = subjectEmail
            Me.templateEmail = templateEmail
            Me.templateSMS = templateSMS
            Me.sicurezza = sicurezza
            Me.numCellDest = numCellDest
            Me.email = email
            Me.dataScadenza = dataScadenza
            Me.numDownload = numDownload
            Me.loginSD = loginSD
            Me.elencoIdUtenteSD = elencoIdUtenteSD
            Me.invioEmail = invioEmail
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named hc44 with no Request suffix, while the class name adds one. The
    ''' body carries only credentials and a single string value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="hc44", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class hc44Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Sent as a plain string element. Nothing in this class limits or checks its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public valore As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments in wire order: alias, password bytes, then value.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal valore As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.valore = valore
        End Sub
    End Class
    
    ''' <summary>
    ''' The target user ids travel as a string array, while the source user is a single string, so
    ''' one call can name several destinations.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistribuisciWebPart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DistribuisciWebPartRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idTab As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idUtente As String
        
        ''' <summary>
        ''' A Nothing array and an empty array may produce different XML. Pass an empty array if the
        ''' service expects the element to be present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public idUtenteDestinazione() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idTab As String, ByVal idUtente As String, ByVal idUtenteDestinazione() As String)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idTab = idTab
            Me.idUtente = idUtente
            Me.idUtenteDestinazione = idUtenteDestinazione
        End Sub
    End Class
    
    ''' <summary>
    ''' The password field here is named Password_utente, and most filters are nullable. Each filter
    ''' left as Nothing is written as a nil element, so the request can leave any filter unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLogRequest
        
        ''' <summary>
        ''' The field name becomes the element name, and XML names are case sensitive. This
        ''' lowercase u differs from Alias_Utente in the other contracts and must not be aligned
        ''' with them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password_utente() As Byte
        
        ''' <summary>
        ''' idAzienda, idUtente and idTipologia are nullable Integers marked IsNullable. Nothing is
        ''' sent as xsi:nil, and a value such as 5 is sent as the element text 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public idAzienda As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public idUtente As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public idTipologia As System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public idDocumento() As String
        
        ''' <summary>
        ''' Data_Da and Data_A are independent nullable dates. The class does not check that Data_Da
        ''' comes before Data_A, and either one can be nil alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Data_Da As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Data_A As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public level As String
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Option, so the field and its element are
        ''' both named option.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public [option] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nullable parameters take Nothing for an absent filter. A plain Integer such as 3
        ''' converts to a Nullable(Of Integer) holding 3.
        ''' </summary>
        Public Sub New(ByVal Alias_utente As String, ByVal Password_utente() As Byte, ByVal idAzienda As System.Nullable(Of Integer), ByVal idUtente As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Integer), ByVal idDocumento() As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date), ByVal level As String, ByVal [option] As String)
            MyBase.New
            Me.Alias_utente = Alias_utente
            Me.Password_utente = Password_utente
            Me.idAzienda = idAzienda
            Me.idUtente = idUtente
            Me.idTipologia = idTipologia
            Me.idDocumento = idDocumento
            Me.Data_Da = Data_Da
            Me.Data_A = Data_A
            Me.level = level
            Me.[option] = [option]
        End Sub
    End Class
    
    ''' <summary>
    ''' Permission data for one user and one folder travels as four independent Boolean flags after
    ''' the ids. The ids are strings here, unlike the numeric ids used in the log contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPermessoCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddPermessoCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idCartella As String
        
        ''' <summary>
        ''' inserimento, cancellazione, Notifica and isRicorsivo are all Booleans, so each one is
        ''' always sent. False is a real value on the wire, not an absent one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public inserimento As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public cancellazione As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Notifica As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public isRicorsivo As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String, ByVal inserimento As Boolean, ByVal cancellazione As Boolean, ByVal Notifica As Boolean, ByVal isRicorsivo As Boolean)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idCartella = idCartella
            Me.inserimento = inserimento
            Me.cancellazione = cancellazione
            Me.Notifica = Notifica
            Me.isRicorsivo = isRicorsivo
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes a list of users but only a single folder id. The user list is typed as Object, unlike
    ''' the single string idUtente in the other folder contracts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SostPermessiRicorsivoCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SostPermessiRicorsivoCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        ''' <summary>
        ''' Each item in an Object array is written according to its runtime type. Every item must
        ''' therefore be of a type the serializer can handle, or serialization fails when the
        ''' message is built.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente() As Object
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente() As Object, ByVal idCartella As String)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idCartella = idCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same four fields as RemovePermessoCartellinaRequest minus isRicorsivo. Only the
    ''' wrapper name tells the two operations apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExistsPermessoCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ExistsPermessoCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idCartella As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idCartella = idCartella
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one user and one folder, plus the isRicorsivo flag sent at Order 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemovePermessoCartellina", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemovePermessoCartellinaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idCartella As String
        
        ''' <summary>
        ''' Defaults to False after the parameterless constructor, so the flag goes out as False
        ''' unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public isRicorsivo As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String, ByVal isRicorsivo As Boolean)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idCartella = idCartella
            Me.isRicorsivo = isRicorsivo
        End Sub
    End Class
    
    ''' <summary>
    ''' The body shape is identical to SolutionDOC_EliminaDocumentoRequest below. The WrapperName
    ''' alone decides which operation the service runs, so copying between these classes needs care.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaFileFisicoSeConservato", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaFileFisicoSeConservatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        ''' <summary>
        ''' As with the folder users above, these document ids are typed as Object. Each element is
        ''' written from its runtime type, so mixed item types produce mixed element types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumenti() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idDocumenti = idDocumenti
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same fields and constructor as the class above. Only the wrapper element name
    ''' differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaDocumento", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaDocumentoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumenti() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idDocumenti = idDocumenti
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the class name CreateSharedLinkInfoInvioMail, this class name equals its wrapper name.
    ''' It extends the document-deletion body with two Boolean switches at Orders 4 and 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SolutionDOC_EliminaDocumentoControllaPermessi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SolutionDOC_EliminaDocumentoControllaPermessi
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Alias_Utente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Password() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public idUtente As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public idDocumenti() As Object
        
        ''' <summary>
        ''' controllaPermessi and eliminaSoloFileFisico are plain Booleans, so each one is sent on
        ''' every call. A caller using the parameterless constructor sends False for both unless
        ''' they are set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public controllaPermessi As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public eliminaSoloFileFisico As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Boolean parameters sit next to each other at the end, so swapping them still
        ''' compiles but sends the opposite switches. Named arguments avoid that mix-up.
        ''' </summary>
        Public Sub New(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object, ByVal controllaPermessi As Boolean, ByVal eliminaSoloFileFisico As Boolean)
            MyBase.New
            Me.Alias_Utente = Alias_Utente
            Me.Password = Password
            Me.idUtente = idUtente
            Me.idDocumenti = idDocumenti
            Me.controllaPermessi = controllaPermessi
            Me.eliminaSoloFileFisico = eliminaSoloFileFisico
        End Sub
    End Class
End Namespace
