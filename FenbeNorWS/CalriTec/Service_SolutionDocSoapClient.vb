' Exposes the operations of the Service_SolutionDocSoap contract as a WCF client: the class
' inherits ClientBase, which owns the channel, and implements the contract interface so that each
' contract member forwards to MyBase.Channel. Most operations come in pairs. The message form
' passes a prepared request object straight to the channel and returns the reply object. The
' public overload with plain parameters fills a new request object, calls the message form through
' the interface, and unwraps the reply's result member, plus any ByRef outputs. Operations without
' a request wrapper have a single method that passes its arguments to the channel directly. The
' class holds no fields and caches nothing; the only shared state is the base class's channel,
' which is built from the constructor's endpoint on first use and serves every call on the
' instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace CalriTec
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them when a
    ''' caller is being stepped through. The GeneratedCode attribute is metadata only and has no
    ''' effect at run time. ClientBase supplies the channel together with Open, Close, Abort, State
    ''' and ClientCredentials, which callers use on every instance of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Service_SolutionDocSoapClient
        Inherits System.ServiceModel.ClientBase(Of FenbeNorWS.CalriTec.Service_SolutionDocSoap)
        Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration. WCF
        ''' throws InvalidOperationException when no endpoint for the contract is configured, or
        ''' when several are and none is picked by name.
        ''' </summary>
        Public Sub New()
            ' The base constructor resolves the configured endpoint here, but it makes no
            ' connection. A wrong or unreachable host is noticed only on the first operation call,
            ' when the channel is created and opened.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of a client endpoint for this
        ''' contract in configuration, otherwise construction throws. Use this form when the
        ''' configuration holds more than one endpoint for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Configuration is read immediately, so a misspelt endpoint name fails at this point
            ' rather than during a later operation call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named endpoint, but its address is replaced by
        ''' remoteAddress. The string is turned into an EndpointAddress here, so text that is not an
        ''' absolute URI throws UriFormatException at construction, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' This form points a configured binding at another server, for example a test host,
            ' without editing configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the form above, but the address is given as an EndpointAddress, which can also
        ''' carry an identity and headers that a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' As with the string form, only the address changes. The binding and behaviours still
            ' come from the named configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file. Timeouts, message size limits and security are exactly
        ''' those set on this binding object. Set them before the first call, because the channel is
        ''' built from the binding then and later changes to the object do not reach it.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is read on this path. Client credentials therefore have to be set
            ' through ClientCredentials in code before the first operation runs, because they
            ' cannot be changed once the channel factory has opened.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The response type name ends in 1 only to tell it apart from the request type of the same
        ''' base name. There is just one operation here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStatoDocumentiArchiviati(ByVal request As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio) As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetStatoDocumentiArchiviati
            ' Sends the caller's request object as the SOAP body and returns the reply object
            ' unaltered. Nothing here catches exceptions, so a FaultException, TimeoutException or
            ' CommunicationException from the channel reaches the caller directly. After a
            ' communication error the channel can be left Faulted, and later calls on this
            ' instance then fail until a new client is created.
            Return MyBase.Channel.GetStatoDocumentiArchiviati(request)
        End Function
        
        ''' <summary>
        ''' mese, anno and annoRifDoc are nullable, so Nothing is a different value from 0, and each
        ''' goes into the request as given. GetStatoDocumentiArchiviati1 takes plain Integers for
        ''' month and year and cannot express a missing value. This overload returns a typed
        ''' StatisticheArchivio, not a DataSet.
        ''' </summary>
        Public Function GetStatoDocumentiArchiviati(ByVal alias_utente As String, ByVal password() As Byte, ByVal idAzienda As Integer, ByVal mese As System.Nullable(Of Integer), ByVal anno As System.Nullable(Of Integer), ByVal annoRifDoc As System.Nullable(Of Integer)) As FenbeNorWS.CalriTec.StatisticheArchivio
            ' A fresh request is built on every call, so no value from an earlier call is carried
            ' into this one.
            Dim inValue As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio = New FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio()
            inValue.alias_utente = alias_utente
            ' The password is sent as raw bytes. Turning a typed password into bytes, and the
            ' encoding used for that, is left to the caller; nothing here encodes or hashes it.
            inValue.password = password
            inValue.idAzienda = idAzienda
            inValue.mese = mese
            inValue.anno = anno
            inValue.annoRifDoc = annoRifDoc
            ' Calling through the interface binds to whatever method carries the matching
            ' Implements clause, regardless of its name in this class. Every plain-parameter
            ' overload reaches its message form this way.
            Dim retVal As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetStatoDocumentiArchiviati(inValue)
            ' Only the result member is unwrapped from the reply. No Nothing check is made on it,
            ' so the caller has to be ready for an empty result.
            Return retVal.GetStatoDocumentiArchiviati_StatisticheArchivioResult
        End Function
        
        ''' <summary>
        ''' Message form of InvioSMS: the caller builds an InvioSMSRequest and gets the whole
        ''' InvioSMSResponse back. The Advanced editor-browsable setting hides this overload from
        ''' completion lists when advanced members are hidden, but it remains public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InvioSMS(ByVal request As FenbeNorWS.CalriTec.InvioSMSRequest) As FenbeNorWS.CalriTec.InvioSMSResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.InvioSMS
            ' ClientBase creates MyBase.Channel on first access and returns the same channel
            ' afterwards, so this call and every other operation on the instance share one
            ' channel.
            Return MyBase.Channel.InvioSMS(request)
        End Function
        
        ''' <summary>
        ''' The recipient number is split into three Strings: international prefix, prefix and
        ''' number. Strings keep leading zeros and a leading plus sign that a numeric type would
        ''' drop. Nothing here trims, joins or checks them before sending.
        ''' </summary>
        Public Function InvioSMS(ByVal username As String, ByVal Password() As Byte, ByVal mittente As String, ByVal prefissoInternazionaleDestinatario As String, ByVal prefissoDestinatario As String, ByVal numeroDestinatario As String, ByVal testoSMS As String) As String
            ' Each assignment below copies one parameter into the request member of the same name.
            ' A member added to the request type needs both a new parameter and a new assignment
            ' here; otherwise it goes out with its default value.
            Dim inValue As FenbeNorWS.CalriTec.InvioSMSRequest = New FenbeNorWS.CalriTec.InvioSMSRequest()
            inValue.username = username
            inValue.Password = Password
            inValue.mittente = mittente
            ' The international prefix, the prefix and the number are three adjacent Strings.
            ' Passing them in the wrong order compiles and sends the message to a different
            ' number.
            inValue.prefissoInternazionaleDestinatario = prefissoInternazionaleDestinatario
            inValue.prefissoDestinatario = prefissoDestinatario
            inValue.numeroDestinatario = numeroDestinatario
            ' testoSMS is sent as given. This client neither counts characters nor splits a long
            ' text into several messages.
            inValue.testoSMS = testoSMS
            ' This cast-and-call is the only network step in the method. Every line above runs
            ' locally and cannot fail on the wire.
            Dim retVal As FenbeNorWS.CalriTec.InvioSMSResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).InvioSMS(inValue)
            ' The String result is whatever the service returns. Nothing here turns it into a
            ' success flag or an exception.
            Return retVal.InvioSMSResult
        End Function
        
        ''' <summary>
        ''' Message form of CreateSharedLink, taking a CreateSharedLinkRequest the caller has built.
        ''' Callers that already hold a request object, for example to reuse most fields for several
        ''' links, can skip the 22-parameter overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateSharedLink(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkRequest) As FenbeNorWS.CalriTec.CreateSharedLinkResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreateSharedLink
            ' The request goes to the channel in whatever state the caller left it. Members that
            ' were never assigned are not filled in here.
            Return MyBase.Channel.CreateSharedLink(request)
        End Function
        
        ''' <summary>
        ''' Takes 22 parameters, most of them Strings in a row, so a swapped pair compiles silently;
        ''' named arguments avoid that. Two credential pairs go in one request: Username/Password
        ''' and usernameSMS/PasswordSMS. dataScadenza is nullable, so Nothing is a value distinct
        ''' from any date. numDownload is a plain Integer and always carries a number, 0 included.
        ''' idAzienda and idUtente are Strings here, though other operations take company ids as
        ''' Integer.
        ''' </summary>
        Public Function CreateSharedLink(ByVal Username As String, ByVal Password() As Byte, ByVal usernameSMS As String, ByVal PasswordSMS() As Byte, ByVal urlSD As String, ByVal idDoc As String, ByVal idAzienda As String, ByVal idUtente As String, ByVal Log As String, ByVal subjcetEmail As String, ByVal templateEmail As String, ByVal subjectSMS As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal prefissoInternazionaleCell As String, ByVal prefissoCell As String, ByVal numeroCell As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal idUtenteSD As String) As String
            ' Unlike the message form, this overload sets every request member, since each one is
            ' assigned from a parameter below.
            Dim inValue As FenbeNorWS.CalriTec.CreateSharedLinkRequest = New FenbeNorWS.CalriTec.CreateSharedLinkRequest()
            inValue.Username = Username
            inValue.Password = Password
            inValue.usernameSMS = usernameSMS
            inValue.PasswordSMS = PasswordSMS
            ' urlSD is plain text. This client neither calls that URL nor checks that it is well
            ' formed.
            inValue.urlSD = urlSD
            ' idDoc is a String. Under Option Strict Off a numeric argument converts silently to
            ' its decimal text, so a Long 42 arrives as "42".
            inValue.idDoc = idDoc
            inValue.idAzienda = idAzienda
            inValue.idUtente = idUtente
            inValue.Log = Log
            ' The request member is named subjcetEmail, while the SMS one is subjectSMS. The
            ' assignment has to use the member names exactly as the request type declares them.
            inValue.subjcetEmail = subjcetEmail
            inValue.templateEmail = templateEmail
            inValue.subjectSMS = subjectSMS
            inValue.templateSMS = templateSMS
            ' sicurezza and loginSD are the two Booleans of this call, with several Strings
            ' between them. A miscounted positional call still compiles and can put True in the
            ' wrong flag.
            inValue.sicurezza = sicurezza
            inValue.prefissoInternazionaleCell = prefissoInternazionaleCell
            inValue.prefissoCell = prefissoCell
            inValue.numeroCell = numeroCell
            ' email is one String. Nothing here validates the address or splits a list of
            ' addresses.
            inValue.email = email
            ' A nullable date is passed through, so the caller's Nothing stays Nothing rather than
            ' becoming Date.MinValue.
            inValue.dataScadenza = dataScadenza
            inValue.numDownload = numDownload
            inValue.loginSD = loginSD
            inValue.idUtenteSD = idUtenteSD
            ' The plain overload reaches the message form above through this interface call, so
            ' both paths share one network step.
            Dim retVal As FenbeNorWS.CalriTec.CreateSharedLinkResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreateSharedLink(inValue)
            ' The service's String answer is returned unparsed. Any link or status inside it is
            ' for the caller to read.
            Return retVal.CreateSharedLinkResult
        End Function
        
        ''' <summary>
        ''' Message form of CreateSharedLinkInfo. It passes the CreateSharedLinkInfoRequest through
        ''' and returns the reply object, whose result member holds the Object() array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateSharedLinkInfo(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkInfoRequest) As FenbeNorWS.CalriTec.CreateSharedLinkInfoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreateSharedLinkInfo
            ' No retry is made here. After a failed call the caller has to decide whether to
            ' repeat it, knowing the service may already have acted on the first attempt.
            Return MyBase.Channel.CreateSharedLinkInfo(request)
        End Function
        
        ''' <summary>
        ''' Takes lists: elencoIdDoc as Long and elencoIdUtenteSD as Integer. Unlike
        ''' CreateSharedLink there is one numCellDest string instead of separate prefix fields, and
        ''' no SMS credentials. The arrays are passed through as given, so Nothing is not turned
        ''' into an empty array. The untyped Object() result needs casting by the caller.
        ''' </summary>
        Public Function CreateSharedLinkInfo(ByVal Username As String, ByVal Password() As Byte, ByVal urlSD As String, ByVal elencoIdDoc() As Long, ByVal idUtente As String, ByVal idAzienda As String, ByVal Log As String, ByVal subjectEmail As String, ByVal templateEmail As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal numCellDest As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal elencoIdUtenteSD() As Integer) As Object()
            ' Every request member is filled below from the parameter of the same name, in
            ' declaration order.
            Dim inValue As FenbeNorWS.CalriTec.CreateSharedLinkInfoRequest = New FenbeNorWS.CalriTec.CreateSharedLinkInfoRequest()
            inValue.Username = Username
            inValue.Password = Password
            inValue.urlSD = urlSD
            ' elencoIdDoc takes a list of Long ids, whereas CreateSharedLink takes a single idDoc
            ' String. The two operations do not accept ids in the same form.
            inValue.elencoIdDoc = elencoIdDoc
            inValue.idUtente = idUtente
            inValue.idAzienda = idAzienda
            inValue.Log = Log
            inValue.subjectEmail = subjectEmail
            inValue.templateEmail = templateEmail
            inValue.templateSMS = templateSMS
            inValue.sicurezza = sicurezza
            ' numCellDest is one String for the whole number. Any prefix must already be part of
            ' it, because nothing here joins separate parts.
            inValue.numCellDest = numCellDest
            inValue.email = email
            inValue.dataScadenza = dataScadenza
            inValue.numDownload = numDownload
            inValue.loginSD = loginSD
            ' elencoIdUtenteSD holds Integer ids and elencoIdDoc holds Long ids. Nothing here
            ' relates the two lists, for example by checking that their lengths match.
            inValue.elencoIdUtenteSD = elencoIdUtenteSD
            Dim retVal As FenbeNorWS.CalriTec.CreateSharedLinkInfoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreateSharedLinkInfo(inValue)
            ' The Object() result is returned without casting. Each element has whatever type the
            ' serializer produced from the reply.
            Return retVal.CreateSharedLinkInfoResult
        End Function
        
        ''' <summary>
        ''' A separate contract operation (CreateSharedLinkInfo1) with request type
        ''' CreateSharedLinkInfoInvioMail. Its response type adds a trailing 1 to avoid clashing
        ''' with that name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateSharedLinkInfo1(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail) As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreateSharedLinkInfo1
            ' The request reaches the channel exactly as the caller built it. This member is bound
            ' to the contract's CreateSharedLinkInfo1 operation, not to CreateSharedLinkInfo.
            Return MyBase.Channel.CreateSharedLinkInfo1(request)
        End Function
        
        ''' <summary>
        ''' Same fields as CreateSharedLinkInfo plus invioEmail. The result is read from
        ''' CreateSharedLinkInfoInvioMailResult, not from the CreateSharedLinkInfo result field.
        ''' </summary>
        Public Function CreateSharedLinkInfo1(ByVal Username As String, ByVal Password() As Byte, ByVal urlSD As String, ByVal elencoIdDoc() As Long, ByVal idUtente As String, ByVal idAzienda As String, ByVal Log As String, ByVal subjectEmail As String, ByVal templateEmail As String, ByVal templateSMS As String, ByVal sicurezza As Boolean, ByVal numCellDest As String, ByVal email As String, ByVal dataScadenza As System.Nullable(Of Date), ByVal numDownload As Integer, ByVal loginSD As Boolean, ByVal elencoIdUtenteSD() As Integer, ByVal invioEmail As Boolean) As Object()
            ' The same seventeen fields as in CreateSharedLinkInfo are copied in the same order,
            ' followed by invioEmail.
            Dim inValue As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail = New FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail()
            inValue.Username = Username
            inValue.Password = Password
            inValue.urlSD = urlSD
            inValue.elencoIdDoc = elencoIdDoc
            inValue.idUtente = idUtente
            inValue.idAzienda = idAzienda
            inValue.Log = Log
            inValue.subjectEmail = subjectEmail
            inValue.templateEmail = templateEmail
            inValue.templateSMS = templateSMS
            inValue.sicurezza = sicurezza
            inValue.numCellDest = numCellDest
            inValue.email = email
            inValue.dataScadenza = dataScadenza
            inValue.numDownload = numDownload
            inValue.loginSD = loginSD
            inValue.elencoIdUtenteSD = elencoIdUtenteSD
            ' invioEmail is the only field this request has beyond those of CreateSharedLinkInfo.
            ' A False argument is still assigned and sent as False.
            inValue.invioEmail = invioEmail
            ' The interface member called here is CreateSharedLinkInfo1, so the call lands in the
            ' message form above and never reaches the CreateSharedLinkInfo operation.
            Dim retVal As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreateSharedLinkInfo1(inValue)
            ' The result member is named after the request type, CreateSharedLinkInfoInvioMail,
            ' not after the method with its trailing 1.
            Return retVal.CreateSharedLinkInfoInvioMailResult
        End Function
        
        ''' <summary>
        ''' Message form of hc44: an hc44Request in, the hc44Response returned unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function hc44(ByVal request As FenbeNorWS.CalriTec.hc44Request) As FenbeNorWS.CalriTec.hc44Response Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.hc44
            Return MyBase.Channel.hc44(request)
        End Function
        
        ''' <summary>
        ''' Alias_Utente, Password and valore are sent unchanged and the String result is returned
        ''' unchanged; nothing here inspects either side.
        ''' </summary>
        Public Function hc44(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal valore As String) As String
            Dim inValue As FenbeNorWS.CalriTec.hc44Request = New FenbeNorWS.CalriTec.hc44Request()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.valore = valore
            ' Under Option Strict Off, a non-String argument for valore, such as a number,
            ' converts to text at the call site before it is assigned.
            Dim retVal As FenbeNorWS.CalriTec.hc44Response = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).hc44(inValue)
            Return retVal.hc44Result
        End Function
        
        ''' <summary>
        ''' Message form of DistribuisciWebPart. The request carries one tab id, the source user and
        ''' the array of destination users.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DistribuisciWebPart(ByVal request As FenbeNorWS.CalriTec.DistribuisciWebPartRequest) As FenbeNorWS.CalriTec.DistribuisciWebPartResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.DistribuisciWebPart
            Return MyBase.Channel.DistribuisciWebPart(request)
        End Function
        
        ''' <summary>
        ''' idUtenteDestinazione is passed through as given, so Nothing is not replaced by an empty
        ''' array.
        ''' </summary>
        Public Function DistribuisciWebPart(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idTab As String, ByVal idUtente As String, ByVal idUtenteDestinazione() As String) As String
            Dim inValue As FenbeNorWS.CalriTec.DistribuisciWebPartRequest = New FenbeNorWS.CalriTec.DistribuisciWebPartRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idTab = idTab
            inValue.idUtente = idUtente
            ' Duplicate user ids in the destination array are sent as they are. Nothing here
            ' removes repeats or empty entries.
            inValue.idUtenteDestinazione = idUtenteDestinazione
            Dim retVal As FenbeNorWS.CalriTec.DistribuisciWebPartResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).DistribuisciWebPart(inValue)
            ' The String answer is returned as it arrived. This client does not report which
            ' destinations succeeded.
            Return retVal.DistribuisciWebPartResult
        End Function
        
        ''' <summary>
        ''' Message form of GetLog. Its response wraps a DataSet, which is rebuilt from the schema
        ''' and data carried in the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLog(ByVal request As FenbeNorWS.CalriTec.GetLogRequest) As FenbeNorWS.CalriTec.GetLogResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetLog
            Return MyBase.Channel.GetLog(request)
        End Function
        
        ''' <summary>
        ''' Every id and date filter is nullable, so Nothing differs from 0 or Date.MinValue, and
        ''' each is passed through as given. Nothing here checks that Data_Da is not after Data_A.
        ''' idDocumento is a String array even though other operations take document ids as Long.
        ''' Returns a DataSet shaped by the service.
        ''' </summary>
        Public Function GetLog(ByVal Alias_utente As String, ByVal Password_utente() As Byte, ByVal idAzienda As System.Nullable(Of Integer), ByVal idUtente As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Integer), ByVal idDocumento() As String, ByVal Data_Da As System.Nullable(Of Date), ByVal Data_A As System.Nullable(Of Date), ByVal level As String, ByVal [option] As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.GetLogRequest = New FenbeNorWS.CalriTec.GetLogRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password_utente = Password_utente
            inValue.idAzienda = idAzienda
            inValue.idUtente = idUtente
            inValue.idTipologia = idTipologia
            ' idDocumento is an array of Strings. An empty array and Nothing are distinct values,
            ' and both are sent as given.
            inValue.idDocumento = idDocumento
            inValue.Data_Da = Data_Da
            inValue.Data_A = Data_A
            ' level is free text. No allowed values are listed or checked in this client.
            inValue.level = level
            ' option is a Visual Basic keyword, so the parameter is written [option]. After the
            ' dot no brackets are needed, because member access cannot be mistaken for the
            ' keyword.
            inValue.option = [option]
            Dim retVal As FenbeNorWS.CalriTec.GetLogResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetLog(inValue)
            ' The DataSet is returned without further checks. If the service returns no rows,
            ' whatever it sends for that case reaches the caller unchanged.
            Return retVal.GetLogResult
        End Function
        
        ''' <summary>
        ''' Message form of AddPermessoCartellina. The request bundles the user, the folder and the
        ''' four permission flags.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddPermessoCartellina(ByVal request As FenbeNorWS.CalriTec.AddPermessoCartellinaRequest) As FenbeNorWS.CalriTec.AddPermessoCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.AddPermessoCartellina
            Return MyBase.Channel.AddPermessoCartellina(request)
        End Function
        
        ''' <summary>
        ''' Four Booleans in a row (inserimento, cancellazione, Notifica, isRicorsivo). Swapping any
        ''' two compiles without warning and sends the wrong permission, so named arguments are the
        ''' reliable way to call this.
        ''' </summary>
        Public Function AddPermessoCartellina(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String, ByVal inserimento As Boolean, ByVal cancellazione As Boolean, ByVal Notifica As Boolean, ByVal isRicorsivo As Boolean) As String
            ' All four Boolean flags are assigned below, so each goes out as an explicit True or
            ' False. This overload cannot express "leave this permission as it is".
            Dim inValue As FenbeNorWS.CalriTec.AddPermessoCartellinaRequest = New FenbeNorWS.CalriTec.AddPermessoCartellinaRequest()
            inValue.Username = Username
            inValue.Password = Password
            inValue.idUtente = idUtente
            inValue.idCartella = idCartella
            inValue.inserimento = inserimento
            inValue.cancellazione = cancellazione
            inValue.Notifica = Notifica
            ' In a positional call the flags are read in declaration order. Arguments True, False,
            ' True, False set inserimento True, cancellazione False, Notifica True and isRicorsivo
            ' False.
            inValue.isRicorsivo = isRicorsivo
            Dim retVal As FenbeNorWS.CalriTec.AddPermessoCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).AddPermessoCartellina(inValue)
            ' The String result is returned unparsed. Success or failure has to be read from its
            ' text by the caller.
            Return retVal.AddPermessoCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of SostPermessiRicorsivoCartellina. Its idUtente member is typed Object(),
        ''' so callers that build the request themselves meet the same serialization rules as the
        ''' plain overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SostPermessiRicorsivoCartellina(ByVal request As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaRequest) As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SostPermessiRicorsivoCartellina
            Return MyBase.Channel.SostPermessiRicorsivoCartellina(request)
        End Function
        
        ''' <summary>
        ''' idUtente is Object(), so element types are not checked at compile time. Each element
        ''' goes to the message serializer with its run-time type, and a type the serializer does
        ''' not know makes the call fail while the request is being written.
        ''' </summary>
        Public Function SostPermessiRicorsivoCartellina(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente() As Object, ByVal idCartella As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaRequest = New FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaRequest()
            inValue.Username = Username
            inValue.Password = Password
            ' idUtente is an array here, while AddPermessoCartellina and RemovePermessoCartellina
            ' each take a single idUtente String.
            inValue.idUtente = idUtente
            inValue.idCartella = idCartella
            Dim retVal As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SostPermessiRicorsivoCartellina(inValue)
            Return retVal.SostPermessiRicorsivoCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of ExistsPermessoCartellina. The request holds only credentials, the user
        ''' id and the folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExistsPermessoCartellina(ByVal request As FenbeNorWS.CalriTec.ExistsPermessoCartellinaRequest) As FenbeNorWS.CalriTec.ExistsPermessoCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ExistsPermessoCartellina
            Return MyBase.Channel.ExistsPermessoCartellina(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, not a Boolean, so the caller has to interpret the text.
        ''' </summary>
        Public Function ExistsPermessoCartellina(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String) As String
            Dim inValue As FenbeNorWS.CalriTec.ExistsPermessoCartellinaRequest = New FenbeNorWS.CalriTec.ExistsPermessoCartellinaRequest()
            inValue.Username = Username
            inValue.Password = Password
            inValue.idUtente = idUtente
            ' Both ids are Strings. Under Option Strict Off a numeric argument converts to text,
            ' so 42 arrives as "42".
            inValue.idCartella = idCartella
            Dim retVal As FenbeNorWS.CalriTec.ExistsPermessoCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).ExistsPermessoCartellina(inValue)
            ' The String answer is returned untouched. Under Option Strict Off, comparing it with
            ' True converts the text and throws InvalidCastException when it is neither a Boolean
            ' literal nor a number.
            Return retVal.ExistsPermessoCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of RemovePermessoCartellina. The request holds the user id, the folder id
        ''' and the recursive flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemovePermessoCartellina(ByVal request As FenbeNorWS.CalriTec.RemovePermessoCartellinaRequest) As FenbeNorWS.CalriTec.RemovePermessoCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.RemovePermessoCartellina
            Return MyBase.Channel.RemovePermessoCartellina(request)
        End Function
        
        ''' <summary>
        ''' isRicorsivo is the only Boolean here, so it cannot be swapped with another flag.
        ''' </summary>
        Public Function RemovePermessoCartellina(ByVal Username As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idCartella As String, ByVal isRicorsivo As Boolean) As String
            Dim inValue As FenbeNorWS.CalriTec.RemovePermessoCartellinaRequest = New FenbeNorWS.CalriTec.RemovePermessoCartellinaRequest()
            inValue.Username = Username
            inValue.Password = Password
            inValue.idUtente = idUtente
            inValue.idCartella = idCartella
            ' isRicorsivo is copied unchanged. This client does not list or visit child folders
            ' itself.
            inValue.isRicorsivo = isRicorsivo
            Dim retVal As FenbeNorWS.CalriTec.RemovePermessoCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).RemovePermessoCartellina(inValue)
            ' The String answer comes back unparsed, as for the other permission calls.
            Return retVal.RemovePermessoCartellinaResult
        End Function
        
        ''' <summary>
        ''' FileZip is a String here, not bytes, and no credentials are passed. This client sends
        ''' only the two strings and reads no file.
        ''' </summary>
        Public Function SolutionDOC_Archiviazione_Internet_TOM_InfoDocumenti(ByVal FileZip As String, ByVal hashFileZip As String) As Object() Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Archiviazione_Internet_TOM_InfoDocumenti
            ' The two strings go straight to the channel as operation parameters. This operation
            ' has no request wrapper, so there is no message form to call instead.
            Return MyBase.Channel.SolutionDOC_Archiviazione_Internet_TOM_InfoDocumenti(FileZip, hashFileZip)
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_EliminaFileFisicoSeConservato. The idDocumenti member inside
        ''' the request is Object(), as in the plain overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_EliminaFileFisicoSeConservato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_EliminaFileFisicoSeConservato
            Return MyBase.Channel.SolutionDOC_EliminaFileFisicoSeConservato(request)
        End Function
        
        ''' <summary>
        ''' idDocumenti is Object(), so Integers, Longs and Strings all compile here. The run-time
        ''' type of each element is what gets serialized, and a type unknown to the serializer fails
        ''' the call.
        ''' </summary>
        Public Function SolutionDOC_EliminaFileFisicoSeConservato(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' idUtente is a single String while idDocumenti is a list, so one user is named for
            ' every document in the call.
            inValue.idUtente = idUtente
            ' The whole list travels as one request member in a single message. It is bounded by
            ' the binding's size limits and is never split into batches here.
            inValue.idDocumenti = idDocumenti
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_EliminaFileFisicoSeConservato(inValue)
            ' One String answer covers the whole list. Nothing here reports per-document results.
            Return retVal.SolutionDOC_EliminaFileFisicoSeConservatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_EliminaDocumento, the variant that has no permission-check
        ''' or file-only flags.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_EliminaDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_EliminaDocumento
            Return MyBase.Channel.SolutionDOC_EliminaDocumento(request)
        End Function
        
        ''' <summary>
        ''' idDocumenti is Object(), unlike the Long() arrays used for attachments. Nothing here
        ''' converts the elements to one id type before sending.
        ''' </summary>
        Public Function SolutionDOC_EliminaDocumento(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idUtente = idUtente
            ' Duplicate ids and Nothing elements in idDocumenti are passed through. Nothing here
            ' filters the array.
            inValue.idDocumenti = idDocumenti
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_EliminaDocumento(inValue)
            ' The String answer is returned unparsed, whatever the number of documents sent.
            Return retVal.SolutionDOC_EliminaDocumentoResult
        End Function
        
        ''' <summary>
        ''' A separate operation with request type SolutionDOC_EliminaDocumentoControllaPermessi.
        ''' The trailing 1 on the response type only keeps the two type names apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_EliminaDocumento1(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi) As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_EliminaDocumento1
            ' The channel member called is SolutionDOC_EliminaDocumento1, the operation bound to
            ' the ControllaPermessi request type.
            Return MyBase.Channel.SolutionDOC_EliminaDocumento1(request)
        End Function
        
        ''' <summary>
        ''' controllaPermessi and eliminaSoloFileFisico are adjacent Booleans, so a swapped call
        ''' still compiles. This is a separate contract operation from SolutionDOC_EliminaDocumento
        ''' with its own request type, not an overload of it.
        ''' </summary>
        Public Function SolutionDOC_EliminaDocumento1(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal idDocumenti() As Object, ByVal controllaPermessi As Boolean, ByVal eliminaSoloFileFisico As Boolean) As String
            ' The request type here, SolutionDOC_EliminaDocumentoControllaPermessi, is not
            ' SolutionDOC_EliminaDocumentoRequest, so one request object cannot serve both
            ' operations.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi = New FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idUtente = idUtente
            inValue.idDocumenti = idDocumenti
            ' The two flags are assigned to their own members by name here. A swap can only come
            ' from the caller's argument list, not from this method.
            inValue.controllaPermessi = controllaPermessi
            inValue.eliminaSoloFileFisico = eliminaSoloFileFisico
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_EliminaDocumento1(inValue)
            ' The result member is named after the request type, not after the method with its
            ' trailing 1.
            Return retVal.SolutionDOC_EliminaDocumentoControllaPermessiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_SostituisciFileDocumento. Its request names a path instead
        ''' of carrying file bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_SostituisciFileDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_SostituisciFileDocumento
            Return MyBase.Channel.SolutionDOC_SostituisciFileDocumento(request)
        End Function
        
        ''' <summary>
        ''' Only the text of percorso is sent. This client never opens that path, so it has to mean
        ''' something where the service reads it. Compare SolutionDOC_SostituisciDocumento, which
        ''' sends the file's bytes instead.
        ''' </summary>
        Public Function SolutionDOC_SostituisciFileDocumento(ByVal aliasUtente As String, ByVal password() As Byte, ByVal idDoc As Long, ByVal percorso As String, ByVal nomeFile As String, ByVal isCompressed As Boolean) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoRequest()
            inValue.aliasUtente = aliasUtente
            inValue.password = password
            ' idDoc is a Long, so ids above Integer.MaxValue (2,147,483,647), such as
            ' 3,000,000,000, can be passed.
            inValue.idDoc = idDoc
            inValue.percorso = percorso
            inValue.nomeFile = nomeFile
            ' isCompressed is only copied. This client cannot tell whether the file at percorso
            ' really is compressed.
            inValue.isCompressed = isCompressed
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_SostituisciFileDocumento(inValue)
            ' The String answer is returned unparsed. Whether the replacement happened is for the
            ' caller to read from it.
            Return retVal.SolutionDOC_SostituisciFileDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_SostituisciDocumento. Callers that build the request
        ''' themselves put the file's bytes in its file member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_SostituisciDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_SostituisciDocumento
            Return MyBase.Channel.SolutionDOC_SostituisciDocumento(request)
        End Function
        
        ''' <summary>
        ''' The whole file is held in memory and sent in one message. With a text message encoding,
        ''' byte arrays travel as base64, which grows them by a third: 3,000,000 bytes become
        ''' 4,000,000 characters. isCompressed is only a flag; nothing here compresses or inspects
        ''' the bytes.
        ''' </summary>
        Public Function SolutionDOC_SostituisciDocumento(ByVal aliasUtente As String, ByVal password() As Byte, ByVal idDoc As Long, ByVal file() As Byte, ByVal nomeFile As String, ByVal isCompressed As Boolean) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoRequest()
            inValue.aliasUtente = aliasUtente
            inValue.password = password
            inValue.idDoc = idDoc
            ' The Byte() goes into the request as one member, so the whole array is serialized
            ' into a single outgoing message.
            inValue.file = file
            inValue.nomeFile = nomeFile
            inValue.isCompressed = isCompressed
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_SostituisciDocumento(inValue)
            ' The String answer is returned unparsed, as with the path-based variant.
            Return retVal.SolutionDOC_SostituisciDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_AggiungiAllegato. The request holds one attachment together
        ''' with its name, title and notes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_AggiungiAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_AggiungiAllegato
            Return MyBase.Channel.SolutionDOC_AggiungiAllegato(request)
        End Function
        
        ''' <summary>
        ''' The attachment's bytes are sent whole in one message alongside nomeFile, titolo and
        ''' note. nomeFile is not checked against the content. idDocumentoConservato is a Long.
        ''' </summary>
        Public Function SolutionDOC_AggiungiAllegato(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long, ByVal nomeFile As String, ByVal file() As Byte, ByVal titolo As String, ByVal note As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoRequest()
            inValue.username = username
            ' The credentials here are named username and pwd, not Alias_Utente and Password as in
            ' the document operations. The request members use the same spelling as these
            ' parameters.
            inValue.pwd = pwd
            inValue.idDocumentoConservato = idDocumentoConservato
            inValue.nomeFile = nomeFile
            ' file is the attachment content. An empty array and Nothing are different values and
            ' both are sent as given; nothing here rejects a zero-length attachment.
            inValue.file = file
            inValue.titolo = titolo
            inValue.note = note
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_AggiungiAllegato(inValue)
            ' Whatever the service reports back is in this String. Nothing here parses an
            ' attachment id out of it.
            Return retVal.SolutionDOC_AggiungiAllegatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_RimuoviAllegati, which takes one document id and a list of
        ''' attachment ids.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_RimuoviAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_RimuoviAllegati
            Return MyBase.Channel.SolutionDOC_RimuoviAllegati(request)
        End Function
        
        ''' <summary>
        ''' idAllegati is sent as given: Nothing stays Nothing and duplicates are not removed.
        ''' </summary>
        Public Function SolutionDOC_RimuoviAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long, ByVal idAllegati() As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservato = idDocumentoConservato
            ' idAllegati is Long(), like the document id. Ids held as text have to be converted to
            ' Long before this call.
            inValue.idAllegati = idAllegati
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_RimuoviAllegati(inValue)
            Return retVal.SolutionDOC_RimuoviAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_RimuoviTuttiAllegati. Its request has no attachment list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_RimuoviTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_RimuoviTuttiAllegati
            Return MyBase.Channel.SolutionDOC_RimuoviTuttiAllegati(request)
        End Function
        
        ''' <summary>
        ''' Takes no attachment list, unlike SolutionDOC_RimuoviAllegati; only the document id is
        ''' sent.
        ''' </summary>
        Public Function SolutionDOC_RimuoviTuttiAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            ' The document id is the only selector sent. Nothing here confirms it before the call
            ' goes out.
            inValue.idDocumentoConservato = idDocumentoConservato
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_RimuoviTuttiAllegati(inValue)
            Return retVal.SolutionDOC_RimuoviTuttiAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_ModificaTitoloAllegato. The request holds the attachment id
        ''' and the new title.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_ModificaTitoloAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_ModificaTitoloAllegato
            Return MyBase.Channel.SolutionDOC_ModificaTitoloAllegato(request)
        End Function
        
        ''' <summary>
        ''' Sends only the new title; notes are not part of this request, unlike
        ''' SolutionDOC_ModificaAllegato.
        ''' </summary>
        Public Function SolutionDOC_ModificaTitoloAllegato(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal titolo As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoRequest()
            inValue.username = username
            inValue.pwd = pwd
            ' idAllegato identifies one attachment. No document id is sent with it.
            inValue.idAllegato = idAllegato
            inValue.titolo = titolo
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_ModificaTitoloAllegato(inValue)
            Return retVal.SolutionDOC_ModificaTitoloAllegatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_ModificaNoteAllegato. The request holds the attachment id
        ''' and the new notes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_ModificaNoteAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_ModificaNoteAllegato
            Return MyBase.Channel.SolutionDOC_ModificaNoteAllegato(request)
        End Function
        
        ''' <summary>
        ''' Sends only the notes; the title is not part of this request.
        ''' </summary>
        Public Function SolutionDOC_ModificaNoteAllegato(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal note As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idAllegato = idAllegato
            ' note is sent as given. Nothing and an empty String are different values, and nothing
            ' here maps one to the other.
            inValue.note = note
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_ModificaNoteAllegato(inValue)
            Return retVal.SolutionDOC_ModificaNoteAllegatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_ModificaAllegato, which carries the title and the notes in
        ''' one request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_ModificaAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_ModificaAllegato
            Return MyBase.Channel.SolutionDOC_ModificaAllegato(request)
        End Function
        
        ''' <summary>
        ''' Sends titolo and note together and reads no current values first. A Nothing passed for
        ''' either goes out as Nothing rather than keeping what is stored.
        ''' </summary>
        Public Function SolutionDOC_ModificaAllegato(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, ByVal titolo As String, ByVal note As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idAllegato = idAllegato
            inValue.titolo = titolo
            inValue.note = note
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_ModificaAllegato(inValue)
            ' The String answer is returned unparsed. Nothing here tells which of the two fields
            ' was changed.
            Return retVal.SolutionDOC_ModificaAllegatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_AggiornaPercorsoAllegati. The request carries credentials
        ''' and one document id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_AggiornaPercorsoAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_AggiornaPercorsoAllegati
            Return MyBase.Channel.SolutionDOC_AggiornaPercorsoAllegati(request)
        End Function
        
        ''' <summary>
        ''' Only the document id is sent; this client passes no path.
        ''' </summary>
        Public Function SolutionDOC_AggiornaPercorsoAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservato = idDocumentoConservato
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_AggiornaPercorsoAllegati(inValue)
            Return retVal.SolutionDOC_AggiornaPercorsoAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_GetAllegati. Its response wraps a DataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_GetAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_GetAllegati
            Return MyBase.Channel.SolutionDOC_GetAllegati(request)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable whose columns come from the service response. None are defined here.
        ''' </summary>
        Public Function SolutionDOC_GetAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long) As System.Data.DataTable
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservato = idDocumentoConservato
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_GetAllegati(inValue)
            ' The DataTable is rebuilt from the schema and rows in the reply through its own XML
            ' serialization support. This method adds no check for an empty or Nothing table.
            Return retVal.SolutionDOC_GetAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_ScaricaAllegato. The response object carries both the bytes
        ''' and errorMsg, which the plain overload splits into a return value and a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_ScaricaAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_ScaricaAllegato
            Return MyBase.Channel.SolutionDOC_ScaricaAllegato(request)
        End Function
        
        ''' <summary>
        ''' errorMsg carries OutAttribute and is ByRef. Its incoming value is never read or sent. It
        ''' is always set from the response, so callers should look at it as well as at the returned
        ''' bytes.
        ''' </summary>
        Public Function SolutionDOC_ScaricaAllegato(ByVal username As String, ByVal pwd() As Byte, ByVal idAllegato As Long, <System.Runtime.InteropServices.OutAttribute()> ByRef errorMsg As String) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoRequest = New FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoRequest()
            inValue.username = username
            inValue.pwd = pwd
            ' The attachment id alone selects the file. No document id is sent.
            inValue.idAllegato = idAllegato
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_ScaricaAllegato(inValue)
            ' This assignment runs before the bytes are returned, so errorMsg is set even when the
            ' result is Nothing or empty.
            errorMsg = retVal.errorMsg
            ' The bytes are returned as they arrived, with no length or content check.
            Return retVal.SolutionDOC_ScaricaAllegatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_CopiaAllegati. The source document, the destination document
        ''' and the attachment ids travel in one request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_CopiaAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_CopiaAllegati
            Return MyBase.Channel.SolutionDOC_CopiaAllegati(request)
        End Function
        
        ''' <summary>
        ''' Origine and Destinazione are both Long and sit next to each other. A call with them
        ''' reversed compiles and sends the ids the wrong way round.
        ''' </summary>
        Public Function SolutionDOC_CopiaAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long, ByVal idAllegati() As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            inValue.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            ' Nothing here checks the attachment ids against the source document before sending
            ' them.
            inValue.idAllegati = idAllegati
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_CopiaAllegati(inValue)
            Return retVal.SolutionDOC_CopiaAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_CopiaTuttiAllegati. The request has both document ids and no
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_CopiaTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_CopiaTuttiAllegati
            Return MyBase.Channel.SolutionDOC_CopiaTuttiAllegati(request)
        End Function
        
        ''' <summary>
        ''' Source and destination ids are adjacent Longs, so their order is not checked by the
        ''' compiler. No attachment list is sent; compare SolutionDOC_CopiaAllegati.
        ''' </summary>
        Public Function SolutionDOC_CopiaTuttiAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            ' The request goes out even when both ids are equal. Nothing here compares them.
            inValue.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_CopiaTuttiAllegati(inValue)
            Return retVal.SolutionDOC_CopiaTuttiAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_SpostaAllegati. Its request has the same members as the
        ''' request of the copy variant.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_SpostaAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_SpostaAllegati
            Return MyBase.Channel.SolutionDOC_SpostaAllegati(request)
        End Function
        
        ''' <summary>
        ''' Same shape as SolutionDOC_CopiaAllegati: adjacent Long ids for source and destination,
        ''' in that order, plus the attachment ids. Nothing here checks that the two document ids
        ''' differ.
        ''' </summary>
        Public Function SolutionDOC_SpostaAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long, ByVal idAllegati() As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            inValue.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            ' idAllegati is copied as given. Duplicates and an empty array are not filtered here.
            inValue.idAllegati = idAllegati
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_SpostaAllegati(inValue)
            Return retVal.SolutionDOC_SpostaAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_SpostaTuttiAllegati. The request holds just the two document
        ''' ids.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_SpostaTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_SpostaTuttiAllegati
            Return MyBase.Channel.SolutionDOC_SpostaTuttiAllegati(request)
        End Function
        
        ''' <summary>
        ''' Source and destination are adjacent Longs, so a swapped call compiles. No attachment ids
        ''' are sent.
        ''' </summary>
        Public Function SolutionDOC_SpostaTuttiAllegati(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservatoOrigine As Long, ByVal idDocumentoConservatoDestinazione As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiRequest = New FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiRequest()
            inValue.username = username
            inValue.pwd = pwd
            inValue.idDocumentoConservatoOrigine = idDocumentoConservatoOrigine
            ' A positional call with 10 then 20 names document 10 as the source and 20 as the
            ' destination. Swapping them to 20 then 10 compiles just the same.
            inValue.idDocumentoConservatoDestinazione = idDocumentoConservatoDestinazione
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_SpostaTuttiAllegati(inValue)
            Return retVal.SolutionDOC_SpostaTuttiAllegatiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_GetVersioniDocumento. Its response wraps the DataTable of
        ''' versions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_GetVersioniDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_GetVersioniDocumento
            Return MyBase.Channel.SolutionDOC_GetVersioniDocumento(request)
        End Function
        
        ''' <summary>
        ''' The version list comes back as a DataTable shaped by the service. idDocumentoConservato
        ''' is a Long.
        ''' </summary>
        Public Function SolutionDOC_GetVersioniDocumento(ByVal username As String, ByVal pwd() As Byte, ByVal idDocumentoConservato As Long) As System.Data.DataTable
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoRequest()
            inValue.username = username
            inValue.pwd = pwd
            ' idDocumentoConservato is a Long. Under Option Strict Off a String argument converts
            ' implicitly and throws InvalidCastException when the text is not numeric.
            inValue.idDocumentoConservato = idDocumentoConservato
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_GetVersioniDocumento(inValue)
            Return retVal.SolutionDOC_GetVersioniDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDoc_DownloadVersioneDocumento. The request holds credentials and
        ''' one version id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDoc_DownloadVersioneDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDoc_DownloadVersioneDocumento
            Return MyBase.Channel.SolutionDoc_DownloadVersioneDocumento(request)
        End Function
        
        ''' <summary>
        ''' The whole version comes back as one Byte() in a single response. WCF's default
        ''' MaxReceivedMessageSize on the receiving side is 65,536 bytes, so larger files fault
        ''' unless the binding raises that limit.
        ''' </summary>
        Public Function SolutionDoc_DownloadVersioneDocumento(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idVersioneDocumento As Long) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' This version id is separate from idDocumentoConservato. Nothing here maps a document
            ' to its versions.
            inValue.idVersioneDocumento = idVersioneDocumento
            Dim retVal As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDoc_DownloadVersioneDocumento(inValue)
            ' The bytes come back exactly as deserialized. Nothing here checks them for length or
            ' content.
            Return retVal.SolutionDoc_DownloadVersioneDocumentoResult
        End Function
        
        ''' <summary>
        ''' Credentials travel inside the WebServiceLogin object, not as a separate alias and
        ''' password. The operation already uses plain parameters, so it has only this one method.
        ''' </summary>
        Public Function SolutionDOC_FirmaDocumentoConservato(ByVal login As WebServiceLogin, ByVal request As DocumentsDigitalSignatureRequest) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_FirmaDocumentoConservato
            ' Both arguments are objects that are passed on unchanged. A Nothing login or request
            ' reaches the channel as Nothing, with no check here.
            Return MyBase.Channel.SolutionDOC_FirmaDocumentoConservato(login, request)
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_DatiInstallazione. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_DatiInstallazione(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneRequest) As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_DatiInstallazione
            Return MyBase.Channel.SolutionDOC_DatiInstallazione(request)
        End Function
        
        ''' <summary>
        ''' Returns Object(); elements have to be cast by the caller.
        ''' </summary>
        Public Function SolutionDOC_DatiInstallazione(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneRequest = New FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_DatiInstallazione(inValue)
            ' The array is returned uncast. Callers index and convert its elements themselves.
            Return retVal.SolutionDOC_DatiInstallazioneResult
        End Function
        
        ''' <summary>
        ''' Message form of Queue_Initializing. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Queue_Initializing(ByVal request As FenbeNorWS.CalriTec.Queue_InitializingRequest) As FenbeNorWS.CalriTec.Queue_InitializingResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Queue_Initializing
            Return MyBase.Channel.Queue_Initializing(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials and returns a String. Nothing here keeps that result, so the
        ''' caller has to hold it for the calls that follow.
        ''' </summary>
        Public Function Queue_Initializing(ByVal username As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.Queue_InitializingRequest = New FenbeNorWS.CalriTec.Queue_InitializingRequest()
            inValue.username = username
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.Queue_InitializingResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Queue_Initializing(inValue)
            Return retVal.Queue_InitializingResult
        End Function
        
        ''' <summary>
        ''' Message form of Queue_Transferring. The request holds one chunk of bytes together with
        ''' its position.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Queue_Transferring(ByVal request As FenbeNorWS.CalriTec.Queue_TransferringRequest) As FenbeNorWS.CalriTec.Queue_TransferringResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Queue_Transferring
            Return MyBase.Channel.Queue_Transferring(request)
        End Function
        
        ''' <summary>
        ''' offset is a Long, so positions past Integer.MaxValue (2,147,483,647) can be passed. A
        ''' chunk starting at 3 GiB has offset 3,221,225,472, which an Integer could not hold.
        ''' Nothing here checks that buffer length and offset fit together or that chunks are sent
        ''' in order. Each call is independent and carries the full credentials again.
        ''' </summary>
        Public Function Queue_Transferring(ByVal username As String, ByVal Password() As Byte, ByVal transactionGUID As String, ByVal pathFileZipServer As String, ByVal buffer() As Byte, ByVal offset As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.Queue_TransferringRequest = New FenbeNorWS.CalriTec.Queue_TransferringRequest()
            inValue.username = username
            inValue.Password = Password
            ' transactionGUID is a String, so any text compiles. Nothing here checks that it is a
            ' GUID or that it matches an earlier Queue call.
            inValue.transactionGUID = transactionGUID
            inValue.pathFileZipServer = pathFileZipServer
            ' Each chunk's buffer is serialized whole into its own message. With a text encoding,
            ' a 1,048,576-byte chunk travels as 1,398,104 base64 characters, so the chunk size has
            ' to stay well below the receiving side's message limit.
            inValue.buffer = buffer
            ' The offset travels unchanged. This client computes no position, so the caller keeps
            ' the running total of bytes already sent.
            inValue.offset = offset
            ' With 1,048,576-byte chunks, successive calls pass offsets 0, 1,048,576 and
            ' 2,097,152. A final 500-byte chunk then goes at 3,145,728, the sum of all earlier
            ' buffer lengths.
            Dim retVal As FenbeNorWS.CalriTec.Queue_TransferringResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Queue_Transferring(inValue)
            Return retVal.Queue_TransferringResult
        End Function
        
        ''' <summary>
        ''' Message form of Queue_Archiving. The request holds the transaction and the server-side
        ''' zip path, but no bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Queue_Archiving(ByVal request As FenbeNorWS.CalriTec.Queue_ArchivingRequest) As FenbeNorWS.CalriTec.Queue_ArchivingResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Queue_Archiving
            Return MyBase.Channel.Queue_Archiving(request)
        End Function
        
        ''' <summary>
        ''' transactionGUID and pathFileZipServer are plain Strings, sent as given without any check
        ''' that an earlier transfer used the same values.
        ''' </summary>
        Public Function Queue_Archiving(ByVal username As String, ByVal Password() As Byte, ByVal transactionGUID As String, ByVal pathFileZipServer As String) As String
            Dim inValue As FenbeNorWS.CalriTec.Queue_ArchivingRequest = New FenbeNorWS.CalriTec.Queue_ArchivingRequest()
            inValue.username = username
            inValue.Password = Password
            inValue.transactionGUID = transactionGUID
            inValue.pathFileZipServer = pathFileZipServer
            Dim retVal As FenbeNorWS.CalriTec.Queue_ArchivingResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Queue_Archiving(inValue)
            ' The String answer is returned unparsed. Whether archiving finished is for the caller
            ' to read from it.
            Return retVal.Queue_ArchivingResult
        End Function
        
        ''' <summary>
        ''' Message form of Queue_TransferringLocale. Its request has the same members as the
        ''' Queue_Archiving request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Queue_TransferringLocale(ByVal request As FenbeNorWS.CalriTec.Queue_TransferringLocaleRequest) As FenbeNorWS.CalriTec.Queue_TransferringLocaleResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Queue_TransferringLocale
            Return MyBase.Channel.Queue_TransferringLocale(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as Queue_Archiving. This client reads no local file; only the path text is
        ''' sent.
        ''' </summary>
        Public Function Queue_TransferringLocale(ByVal username As String, ByVal Password() As Byte, ByVal transactionGUID As String, ByVal pathFileZipServer As String) As String
            Dim inValue As FenbeNorWS.CalriTec.Queue_TransferringLocaleRequest = New FenbeNorWS.CalriTec.Queue_TransferringLocaleRequest()
            inValue.username = username
            inValue.Password = Password
            inValue.transactionGUID = transactionGUID
            inValue.pathFileZipServer = pathFileZipServer
            Dim retVal As FenbeNorWS.CalriTec.Queue_TransferringLocaleResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Queue_TransferringLocale(inValue)
            Return retVal.Queue_TransferringLocaleResult
        End Function
        
        ''' <summary>
        ''' Message form of Queue_DeleteProcess. Its request member is named guid, matching the
        ''' plain overload's parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Queue_DeleteProcess(ByVal request As FenbeNorWS.CalriTec.Queue_DeleteProcessRequest) As FenbeNorWS.CalriTec.Queue_DeleteProcessResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Queue_DeleteProcess
            Return MyBase.Channel.Queue_DeleteProcess(request)
        End Function
        
        ''' <summary>
        ''' The identifier parameter here is named guid, not transactionGUID as in the other Queue
        ''' calls.
        ''' </summary>
        Public Function Queue_DeleteProcess(ByVal username As String, ByVal Password() As Byte, ByVal guid As String) As String
            Dim inValue As FenbeNorWS.CalriTec.Queue_DeleteProcessRequest = New FenbeNorWS.CalriTec.Queue_DeleteProcessRequest()
            inValue.username = username
            inValue.Password = Password
            ' guid is plain text. A System.Guid has to be turned into a String by the caller, for
            ' example with ToString, and the format chosen is what the service receives.
            inValue.guid = guid
            Dim retVal As FenbeNorWS.CalriTec.Queue_DeleteProcessResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Queue_DeleteProcess(inValue)
            Return retVal.Queue_DeleteProcessResult
        End Function
        
        ''' <summary>
        ''' Message form of GetGruppiUtente. The request holds credentials and one user id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGruppiUtente(ByVal request As FenbeNorWS.CalriTec.GetGruppiUtenteRequest) As FenbeNorWS.CalriTec.GetGruppiUtenteResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetGruppiUtente
            Return MyBase.Channel.GetGruppiUtente(request)
        End Function
        
        ''' <summary>
        ''' idUtente is a String. The groups come back as Object() to be cast.
        ''' </summary>
        Public Function GetGruppiUtente(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.GetGruppiUtenteRequest = New FenbeNorWS.CalriTec.GetGruppiUtenteRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idUtente = idUtente
            Dim retVal As FenbeNorWS.CalriTec.GetGruppiUtenteResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetGruppiUtente(inValue)
            Return retVal.GetGruppiUtenteResult
        End Function
        
        ''' <summary>
        ''' Message form of GetCurrentUserProfile. Its response wraps a UserProfileResponse object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrentUserProfile(ByVal request As FenbeNorWS.CalriTec.GetCurrentUserProfileRequest) As FenbeNorWS.CalriTec.GetCurrentUserProfileResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetCurrentUserProfile
            Return MyBase.Channel.GetCurrentUserProfile(request)
        End Function
        
        ''' <summary>
        ''' Returns a typed UserProfileResponse rather than the untyped arrays most operations give.
        ''' </summary>
        Public Function GetCurrentUserProfile(ByVal Alias_Utente As String, ByVal Password() As Byte) As FenbeNorWS.CalriTec.UserProfileResponse
            Dim inValue As FenbeNorWS.CalriTec.GetCurrentUserProfileRequest = New FenbeNorWS.CalriTec.GetCurrentUserProfileRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.GetCurrentUserProfileResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetCurrentUserProfile(inValue)
            ' The profile object is returned as deserialized. Its members are defined by the
            ' UserProfileResponse type, not here.
            Return retVal.GetCurrentUserProfileResult
        End Function
        
        ''' <summary>
        ''' Single-method operation with no credentials. Returns a Short, not an Integer.
        ''' </summary>
        Public Function SolutionDoc_Contatto() As Short Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDoc_Contatto
            ' The Short result comes straight from the channel. Storing it in an Integer widens it
            ' without loss, since Short values lie between -32,768 and 32,767.
            Return MyBase.Channel.SolutionDoc_Contatto
        End Function
        
        ''' <summary>
        ''' No credentials and no parameters; the channel result is returned as is.
        ''' </summary>
        Public Function SerialNumber() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SerialNumber
            Return MyBase.Channel.SerialNumber
        End Function
        
        ''' <summary>
        ''' No credentials or parameters are sent. The channel's String is returned unchanged.
        ''' </summary>
        Public Function CodePartner() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CodePartner
            Return MyBase.Channel.CodePartner
        End Function
        
        ''' <summary>
        ''' Another parameterless query without a request wrapper, so it has no message-form twin.
        ''' </summary>
        Public Function SDForEasy() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SDForEasy
            Return MyBase.Channel.SDForEasy
        End Function
        
        ''' <summary>
        ''' Like the other parameterless queries, this passes the channel's String straight back.
        ''' </summary>
        Public Function SDFullText() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SDFullText
            Return MyBase.Channel.SDFullText
        End Function
        
        ''' <summary>
        ''' Only the text of pathXml is sent, and no credentials. This client never opens that path.
        ''' </summary>
        Public Function SolutionDOC_Archiviazione(ByVal pathXml As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Archiviazione
            ' The String answer is not parsed. Success or failure has to be read from its text by
            ' the caller.
            Return MyBase.Channel.SolutionDOC_Archiviazione(pathXml)
        End Function
        
        ''' <summary>
        ''' Same input as SolutionDOC_Archiviazione, but returns an untyped Object() to be cast by
        ''' the caller.
        ''' </summary>
        Public Function SolutionDOC_Archiviazione_InfoDocumenti(ByVal pathXml As String) As Object() Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Archiviazione_InfoDocumenti
            ' The path is sent as text and the array comes back uncast.
            Return MyBase.Channel.SolutionDOC_Archiviazione_InfoDocumenti(pathXml)
        End Function
        
        ''' <summary>
        ''' No credentials in the parameters; company and user go as Integers and the document types
        ''' as an Integer array.
        ''' </summary>
        Public Function Archiviazione_Possibile(ByVal Id_Azienda As Integer, ByVal Id_Utente As Integer, ByVal Tipologie() As Integer) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Archiviazione_Possibile
            ' Tipologie goes as an Integer array. An empty array and Nothing are both passed
            ' through unchanged.
            Return MyBase.Channel.Archiviazione_Possibile(Id_Azienda, Id_Utente, Tipologie)
        End Function
        
        ''' <summary>
        ''' Returns the server's answer as text. Its format is not defined here, so parse it with a
        ''' known culture and format.
        ''' </summary>
        Public Function Now_Server() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Now_Server
            ' Under Option Strict Off, assigning this String to a Date variable compiles and is
            ' parsed with the current culture. A different day and month order can then give the
            ' wrong date or throw InvalidCastException.
            Return MyBase.Channel.Now_Server
        End Function
        
        ''' <summary>
        ''' to is a keyword and is bracketed as a parameter. This single-method operation carries no
        ''' credentials; only the two strings are sent.
        ''' </summary>
        Public Function SolutionDOC_Email(ByVal from As String, ByVal [to] As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Email
            ' Both addresses are sent as given. Nothing here validates their format or splits
            ' lists.
            Return MyBase.Channel.SolutionDOC_Email(from, [to])
        End Function
        
        ''' <summary>
        ''' Returns a DataSet with no credentials passed; table layout comes from the service.
        ''' </summary>
        Public Function InformazioniKey() As System.Data.DataSet Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.InformazioniKey
            ' This operation has no request wrapper, so this is its only method. The DataSet comes
            ' straight from the channel.
            Return MyBase.Channel.InformazioniKey
        End Function
        
        ''' <summary>
        ''' No parameters are sent. The String from the channel is returned as it arrived.
        ''' </summary>
        Public Function ArchivioDocumento() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ArchivioDocumento
            Return MyBase.Channel.ArchivioDocumento
        End Function
        
        ''' <summary>
        ''' numeroDocumentiArchiviati is an Integer, so values above 2,147,483,647 cannot be passed.
        ''' </summary>
        Public Function ArchiviatoDocumento(ByVal numeroDocumentiArchiviati As Integer) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ArchiviatoDocumento
            ' Under Option Strict Off a Long argument converts implicitly and throws
            ' OverflowException above 2,147,483,647, for example for 3,000,000,000.
            Return MyBase.Channel.ArchiviatoDocumento(numeroDocumentiArchiviati)
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_CheckUtente. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_CheckUtente(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteRequest) As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_CheckUtente
            Return MyBase.Channel.Pdfcreator_CheckUtente(request)
        End Function
        
        ''' <summary>
        ''' Pdfcreator_ and PdfCreator_ differ only in case. Visual Basic identifiers are
        ''' case-insensitive, so the compiler treats them as one prefix, and a new member differing
        ''' only in case from an existing one with the same parameters will not compile.
        ''' </summary>
        Public Function Pdfcreator_CheckUtente(ByVal Alias_Utente As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteRequest = New FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_CheckUtente(inValue)
            ' The check result comes back as a String. Callers compare its text; nothing here
            ' turns it into a Boolean.
            Return retVal.Pdfcreator_CheckUtenteResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetAziendeUtente. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetAziendeUtente(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetAziendeUtente
            Return MyBase.Channel.Pdfcreator_GetAziendeUtente(request)
        End Function
        
        ''' <summary>
        ''' Credentials go in and the companies come back as an untyped Object(). Each element has
        ''' whatever type the serializer produced.
        ''' </summary>
        Public Function Pdfcreator_GetAziendeUtente(ByVal Alias_utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetAziendeUtente(inValue)
            Return retVal.Pdfcreator_GetAziendeUtenteResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetTipologie. The request holds credentials and the company
        ''' id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetTipologie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetTipologie
            Return MyBase.Channel.Pdfcreator_GetTipologie(request)
        End Function
        
        ''' <summary>
        ''' IdAzienda is a String here, while GetStatoDocumentiArchiviati takes the company id as
        ''' Integer. Convert before calling.
        ''' </summary>
        Public Function Pdfcreator_GetTipologie(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdAzienda As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetTipologieRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' Under Option Strict Off an Integer company id passed here converts to its decimal
            ' text, so 7 arrives as "7".
            inValue.IdAzienda = IdAzienda
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetTipologie(inValue)
            Return retVal.Pdfcreator_GetTipologieResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetNumeroTipologie. The request holds credentials and one
        ''' type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetNumeroTipologie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetNumeroTipologie
            Return MyBase.Channel.Pdfcreator_GetNumeroTipologie(request)
        End Function
        
        ''' <summary>
        ''' Returns a String even though the name speaks of a count, so parse it before doing
        ''' arithmetic.
        ''' </summary>
        Public Function Pdfcreator_GetNumeroTipologie(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' IdTipologia is the id of one type, sent as text. No count is computed on this side.
            inValue.IdTipologia = IdTipologia
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetNumeroTipologie(inValue)
            Return retVal.Pdfcreator_GetNumeroTipologieResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetIndiciTipologia. The request holds credentials and one
        ''' type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetIndiciTipologia(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetIndiciTipologia
            Return MyBase.Channel.Pdfcreator_GetIndiciTipologia(request)
        End Function
        
        ''' <summary>
        ''' The indexes of one type come back as an Object(). As with the other Pdfcreator_ lookups,
        ''' each element has to be cast by the caller.
        ''' </summary>
        Public Function Pdfcreator_GetIndiciTipologia(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdTipologia = IdTipologia
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetIndiciTipologia(inValue)
            Return retVal.Pdfcreator_GetIndiciTipologiaResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetCartellineRoot. Its request has credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetCartellineRoot(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetCartellineRoot
            Return MyBase.Channel.Pdfcreator_GetCartellineRoot(request)
        End Function
        
        ''' <summary>
        ''' Returns the root folders in one array with no page number. The Impaginate variant below
        ''' takes a page number instead.
        ''' </summary>
        Public Function Pdfcreator_GetCartellineRoot(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetCartellineRoot(inValue)
            Return retVal.Pdfcreator_GetCartellineRootResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetCartellineRootImpaginate. The request adds PaginaAttuale
        ''' to the credentials.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetCartellineRootImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetCartellineRootImpaginate
            Return MyBase.Channel.Pdfcreator_GetCartellineRootImpaginate(request)
        End Function
        
        ''' <summary>
        ''' PaginaAttuale is an Integer. Whether pages count from 0 or 1 is not fixed here, so take
        ''' that from the service's behaviour.
        ''' </summary>
        Public Function Pdfcreator_GetCartellineRootImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' A zero or negative page number is sent as given. Nothing here clamps it to a valid
            ' range.
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetCartellineRootImpaginate(inValue)
            Return retVal.Pdfcreator_GetCartellineRootImpaginateResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetCartellineFiglie. The request holds the parent folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetCartellineFiglie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetCartellineFiglie
            Return MyBase.Channel.Pdfcreator_GetCartellineFiglie(request)
        End Function
        
        ''' <summary>
        ''' padre is a String id, passed through without checking it is numeric.
        ''' </summary>
        Public Function Pdfcreator_GetCartellineFiglie(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' padre is copied as text. Under Option Strict Off a numeric folder id converts
            ' implicitly, so 15 arrives as "15".
            inValue.padre = padre
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetCartellineFiglie(inValue)
            Return retVal.Pdfcreator_GetCartellineFiglieResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetCartellineFiglieImpaginate. The request holds the parent
        ''' id and a page number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetCartellineFiglieImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetCartellineFiglieImpaginate
            Return MyBase.Channel.Pdfcreator_GetCartellineFiglieImpaginate(request)
        End Function
        
        ''' <summary>
        ''' padre and PaginaAttuale together select one page of child folders. Nothing here
        ''' validates either.
        ''' </summary>
        Public Function Pdfcreator_GetCartellineFiglieImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.padre = padre
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetCartellineFiglieImpaginate(inValue)
            Return retVal.Pdfcreator_GetCartellineFiglieImpaginateResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_SearchCartelline. The request holds the folder name to search
        ''' for.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_SearchCartelline(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineRequest) As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_SearchCartelline
            Return MyBase.Channel.Pdfcreator_SearchCartelline(request)
        End Function
        
        ''' <summary>
        ''' NomeCartella is sent as typed. Nothing here adds wildcards, trims spaces or changes case
        ''' before sending.
        ''' </summary>
        Public Function Pdfcreator_SearchCartelline(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineRequest = New FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.NomeCartella = NomeCartella
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_SearchCartelline(inValue)
            Return retVal.Pdfcreator_SearchCartellineResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_SearchCartellineImpaginate. The request holds the name filter
        ''' and the page number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_SearchCartellineImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_SearchCartellineImpaginate
            Return MyBase.Channel.Pdfcreator_SearchCartellineImpaginate(request)
        End Function
        
        ''' <summary>
        ''' Paged form of Pdfcreator_SearchCartelline. The page number is an Integer and the name
        ''' filter a String, both sent as given.
        ''' </summary>
        Public Function Pdfcreator_SearchCartellineImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateRequest = New FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.NomeCartella = NomeCartella
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_SearchCartellineImpaginate(inValue)
            Return retVal.Pdfcreator_SearchCartellineImpaginateResult
        End Function
        
        ''' <summary>
        ''' Message form of Pdfcreator_GetCodiceCartellina. The request holds one folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Pdfcreator_GetCodiceCartellina(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.Pdfcreator_GetCodiceCartellina
            Return MyBase.Channel.Pdfcreator_GetCodiceCartellina(request)
        End Function
        
        ''' <summary>
        ''' Sends one folder id and returns the service's String answer. Neither is checked here.
        ''' </summary>
        Public Function Pdfcreator_GetCodiceCartellina(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String) As String
            Dim inValue As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaRequest = New FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idCartellina = idCartellina
            Dim retVal As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).Pdfcreator_GetCodiceCartellina(inValue)
            Return retVal.Pdfcreator_GetCodiceCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetListDocLock. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetListDocLock(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockRequest) As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetListDocLock
            Return MyBase.Channel.PdfCreator_GetListDocLock(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials. The untyped Object() result is cast by the caller.
        ''' </summary>
        Public Function PdfCreator_GetListDocLock(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockRequest = New FenbeNorWS.CalriTec.PdfCreator_GetListDocLockRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetListDocLock(inValue)
            Return retVal.PdfCreator_GetListDocLockResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetInfoDocument. The request holds the document id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetInfoDocument(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentRequest) As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetInfoDocument
            Return MyBase.Channel.PdfCreator_GetInfoDocument(request)
        End Function
        
        ''' <summary>
        ''' Id_Documento is a String here, while lock lookups take a Long.
        ''' </summary>
        Public Function PdfCreator_GetInfoDocument(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentRequest = New FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Id_Documento = Id_Documento
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetInfoDocument(inValue)
            Return retVal.PdfCreator_GetInfoDocumentResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetCampiIndiceDoc. The request holds one document id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetCampiIndiceDoc(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocRequest) As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetCampiIndiceDoc
            Return MyBase.Channel.PdfCreator_GetCampiIndiceDoc(request)
        End Function
        
        ''' <summary>
        ''' A Long id held for PdfCreator_GetIdUtenteLock converts to text here under Option Strict
        ''' Off, so 1234 arrives as "1234".
        ''' </summary>
        Public Function PdfCreator_GetCampiIndiceDoc(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocRequest = New FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Id_Documento = Id_Documento
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetCampiIndiceDoc(inValue)
            Return retVal.PdfCreator_GetCampiIndiceDocResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_AddCartellina. The request holds the parent id, the name and
        ''' the description.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_AddCartellina(ByVal request As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaRequest) As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_AddCartellina
            Return MyBase.Channel.PdfCreator_AddCartellina(request)
        End Function
        
        ''' <summary>
        ''' Idpadre, NomeCartella and Descrizione are adjacent Strings, so a reordered call
        ''' compiles.
        ''' </summary>
        Public Function PdfCreator_AddCartellina(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaRequest = New FenbeNorWS.CalriTec.PdfCreator_AddCartellinaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Idpadre = Idpadre
            inValue.NomeCartella = NomeCartella
            inValue.Descrizione = Descrizione
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_AddCartellina(inValue)
            ' The String answer for the new folder is returned unparsed. Nothing here extracts an
            ' id from it.
            Return retVal.PdfCreator_AddCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetStatoDocumento. The request holds the two Integer ids and
        ''' the file name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetStatoDocumento(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetStatoDocumento
            Return MyBase.Channel.PdfCreator_GetStatoDocumento(request)
        End Function
        
        ''' <summary>
        ''' Takes company and type ids as Integers and nomeFile as a String. Returns a String status
        ''' whose values are not defined here.
        ''' </summary>
        Public Function PdfCreator_GetStatoDocumento(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoRequest = New FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            inValue.id_Azienda = id_Azienda
            inValue.id_Tipologia = id_Tipologia
            ' nomeFile is sent exactly as given, with no trimming, case change or removal of a
            ' directory part.
            inValue.nomeFile = nomeFile
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetStatoDocumento(inValue)
            Return retVal.PdfCreator_GetStatoDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIdDocumento. Its request has the same members as the
        ''' status request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIdDocumento(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIdDocumento
            Return MyBase.Channel.PdfCreator_GetIdDocumento(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as PdfCreator_GetStatoDocumento. The id comes back as a String, although
        ''' PdfCreator_GetIdUtenteLock takes document ids as Long, so convert explicitly.
        ''' </summary>
        Public Function PdfCreator_GetIdDocumento(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            inValue.id_Azienda = id_Azienda
            inValue.id_Tipologia = id_Tipologia
            inValue.nomeFile = nomeFile
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIdDocumento(inValue)
            ' The id is returned as text. To pass it to PdfCreator_GetIdUtenteLock, convert it
            ' with Long.Parse, which throws FormatException on an empty String, or with CLng,
            ' which throws InvalidCastException on one.
            Return retVal.PdfCreator_GetIdDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIdUtenteLock. The request holds one Long document id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIdUtenteLock(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIdUtenteLock
            Return MyBase.Channel.PdfCreator_GetIdUtenteLock(request)
        End Function
        
        ''' <summary>
        ''' idDocumento is a Long here but a String in PdfCreator_GetInfoDocument.
        ''' </summary>
        Public Function PdfCreator_GetIdUtenteLock(ByVal alias_Utente As String, ByVal password() As Byte, ByVal idDocumento As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            inValue.idDocumento = idDocumento
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIdUtenteLock(inValue)
            ' The lock owner comes back as a String. An empty result and Nothing are both passed
            ' on unchanged.
            Return retVal.PdfCreator_GetIdUtenteLockResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIndici. The request holds credentials and one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIndici(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIndici
            Return MyBase.Channel.PdfCreator_GetIndici(request)
        End Function
        
        ''' <summary>
        ''' Id_Tipologia is text. Pdfcreator_GetIndiciTipologia takes the same kind of id under the
        ''' name IdTipologia, but the two are separate operations with separate request types.
        ''' </summary>
        Public Function PdfCreator_GetIndici(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIndiciRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIndiciRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIndiciResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIndici(inValue)
            Return retVal.PdfCreator_GetIndiciResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIndiciLocale. The request adds the elenco flag to the
        ''' fields of PdfCreator_GetIndici.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIndiciLocale(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIndiciLocale
            Return MyBase.Channel.PdfCreator_GetIndiciLocale(request)
        End Function
        
        ''' <summary>
        ''' Same as PdfCreator_GetIndici plus the elenco flag. As the only Boolean it cannot be
        ''' confused with another argument.
        ''' </summary>
        Public Function PdfCreator_GetIndiciLocale(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String, ByVal elenco As Boolean) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            ' elenco is always sent, as True or False, since a Boolean cannot be left unset.
            inValue.elenco = elenco
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIndiciLocale(inValue)
            Return retVal.PdfCreator_GetIndiciLocaleResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIndiciCampo. The request holds one field-definition id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIndiciCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIndiciCampo
            Return MyBase.Channel.PdfCreator_GetIndiciCampo(request)
        End Function
        
        ''' <summary>
        ''' Id_DefinizioneCampo is the only selector sent. The values come back as an untyped
        ''' Object().
        ''' </summary>
        Public Function PdfCreator_GetIndiciCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_DefinizioneCampo As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_DefinizioneCampo = Id_DefinizioneCampo
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIndiciCampo(inValue)
            Return retVal.PdfCreator_GetIndiciCampoResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_AddIndiceCampo. The request holds the field name, the text
        ''' and the type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_AddIndiceCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_AddIndiceCampo
            Return MyBase.Channel.PdfCreator_AddIndiceCampo(request)
        End Function
        
        ''' <summary>
        ''' NomeCampo, Testo and Id_Tipologia are three Strings in a row, so a reordered call
        ''' compiles and sends the wrong fields.
        ''' </summary>
        Public Function PdfCreator_AddIndiceCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Testo As String, ByVal Id_Tipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoRequest = New FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.NomeCampo = NomeCampo
            inValue.Testo = Testo
            ' Id_Tipologia is the last of the three Strings. In a positional call it must come
            ' third after the password, or it lands in NomeCampo or Testo.
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_AddIndiceCampo(inValue)
            Return retVal.PdfCreator_AddIndiceCampoResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetIdDefinizioneCampo. The request holds a field name and a
        ''' type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetIdDefinizioneCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetIdDefinizioneCampo
            Return MyBase.Channel.PdfCreator_GetIdDefinizioneCampo(request)
        End Function
        
        ''' <summary>
        ''' NomeCampo and Id_Tipologia are adjacent Strings, so a reordered call compiles and looks
        ''' up the wrong field.
        ''' </summary>
        Public Function PdfCreator_GetIdDefinizioneCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Id_Tipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoRequest = New FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.NomeCampo = NomeCampo
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetIdDefinizioneCampo(inValue)
            Return retVal.PdfCreator_GetIdDefinizioneCampoResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetInfoRinominaFile. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetInfoRinominaFile(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileRequest) As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetInfoRinominaFile
            Return MyBase.Channel.PdfCreator_GetInfoRinominaFile(request)
        End Function
        
        ''' <summary>
        ''' The type id goes as text and the answer comes back as an uncast Object().
        ''' </summary>
        Public Function PdfCreator_GetInfoRinominaFile(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileRequest = New FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetInfoRinominaFile(inValue)
            Return retVal.PdfCreator_GetInfoRinominaFileResult
        End Function
        
        ''' <summary>
        ''' Message form of PdfCreator_GetCompletamentoAutomaticoIndici. The request holds the type,
        ''' the field and the search text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PdfCreator_GetCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.PdfCreator_GetCompletamentoAutomaticoIndici
            Return MyBase.Channel.PdfCreator_GetCompletamentoAutomaticoIndici(request)
        End Function
        
        ''' <summary>
        ''' IdTipologia, nomeCampo and parolaDaCercare are adjacent Strings; the compiler does not
        ''' catch them swapped.
        ''' </summary>
        Public Function PdfCreator_GetCompletamentoAutomaticoIndici(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal nomeCampo As String, ByVal parolaDaCercare As String) As String
            Dim inValue As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciRequest = New FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdTipologia = IdTipologia
            inValue.nomeCampo = nomeCampo
            ' parolaDaCercare goes as typed. Nothing here trims it or enforces a minimum length
            ' before a lookup is sent.
            inValue.parolaDaCercare = parolaDaCercare
            Dim retVal As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).PdfCreator_GetCompletamentoAutomaticoIndici(inValue)
            Return retVal.PdfCreator_GetCompletamentoAutomaticoIndiciResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetNomiCartelline. The request holds credentials and the
        ''' Object() array of folder ids.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetNomiCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetNomiCartelline
            Return MyBase.Channel.SolutionScan_GetNomiCartelline(request)
        End Function
        
        ''' <summary>
        ''' Id_Cartelline is Object(), so mixed element types compile. Each is serialized with its
        ''' run-time type, and the untyped result array has to be cast element by element.
        ''' </summary>
        Public Function SolutionScan_GetNomiCartelline(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Cartelline() As Object) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineRequest = New FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' The array goes into the request as it is. A Nothing array is sent as Nothing, and no
            ' element is converted here.
            inValue.Id_Cartelline = Id_Cartelline
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetNomiCartelline(inValue)
            Return retVal.SolutionScan_GetNomiCartellineResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetInfoRinominaFile. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetInfoRinominaFile(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetInfoRinominaFile
            Return MyBase.Channel.SolutionScan_GetInfoRinominaFile(request)
        End Function
        
        ''' <summary>
        ''' Same shape as PdfCreator_GetInfoRinominaFile: credentials plus a type id as text in, an
        ''' Object() out. The two use different request types and contract members.
        ''' </summary>
        Public Function SolutionScan_GetInfoRinominaFile(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileRequest = New FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetInfoRinominaFile(inValue)
            Return retVal.SolutionScan_GetInfoRinominaFileResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetInfoRinominaFile_Lookup. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetInfoRinominaFile_Lookup(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetInfoRinominaFile_Lookup
            Return MyBase.Channel.SolutionScan_GetInfoRinominaFile_Lookup(request)
        End Function
        
        ''' <summary>
        ''' Same input as SolutionScan_GetInfoRinominaFile but a separate operation with its own
        ''' result field.
        ''' </summary>
        Public Function SolutionScan_GetInfoRinominaFile_Lookup(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupRequest = New FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetInfoRinominaFile_Lookup(inValue)
            ' The result is read from the _LookupResult member, not from the GetInfoRinominaFile
            ' result member.
            Return retVal.SolutionScan_GetInfoRinominaFile_LookupResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetInfoEspressioneCartellina. The request holds one type
        ''' id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetInfoEspressioneCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetInfoEspressioneCartellina
            Return MyBase.Channel.SolutionScan_GetInfoEspressioneCartellina(request)
        End Function
        
        ''' <summary>
        ''' Returns an Object() for one type id. The array's content is not inspected here.
        ''' </summary>
        Public Function SolutionScan_GetInfoEspressioneCartellina(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaRequest = New FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetInfoEspressioneCartellina(inValue)
            Return retVal.SolutionScan_GetInfoEspressioneCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIndici. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIndici(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIndici
            Return MyBase.Channel.SolutionScan_GetIndici(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as SolutionScan_GetIndiciLocale without the elenco flag. It is a separate
        ''' operation, not an overload that supplies a default for elenco.
        ''' </summary>
        Public Function SolutionScan_GetIndici(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIndiciRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIndiciRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIndiciResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIndici(inValue)
            Return retVal.SolutionScan_GetIndiciResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIndiciLocale. The request adds elenco to the type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIndiciLocale(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIndiciLocale
            Return MyBase.Channel.SolutionScan_GetIndiciLocale(request)
        End Function
        
        ''' <summary>
        ''' elenco is the only Boolean, so it cannot be misplaced among the Strings.
        ''' </summary>
        Public Function SolutionScan_GetIndiciLocale(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String, ByVal elenco As Boolean) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            ' elenco is always sent as an explicit True or False.
            inValue.elenco = elenco
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIndiciLocale(inValue)
            Return retVal.SolutionScan_GetIndiciLocaleResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIndiciCampo. The request holds one field-definition id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIndiciCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIndiciCampo
            Return MyBase.Channel.SolutionScan_GetIndiciCampo(request)
        End Function
        
        ''' <summary>
        ''' The field-definition id travels as a String. The String returned by
        ''' SolutionScan_GetIdDefinizioneCampo has the same type and can be passed without
        ''' conversion.
        ''' </summary>
        Public Function SolutionScan_GetIndiciCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_DefinizioneCampo As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_DefinizioneCampo = Id_DefinizioneCampo
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIndiciCampo(inValue)
            Return retVal.SolutionScan_GetIndiciCampoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_AddIndiceCampo. The request holds the field name, the text
        ''' and the type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_AddIndiceCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_AddIndiceCampo
            Return MyBase.Channel.SolutionScan_AddIndiceCampo(request)
        End Function
        
        ''' <summary>
        ''' NomeCampo, Testo and Id_Tipologia are three adjacent Strings; a reordered call compiles.
        ''' </summary>
        Public Function SolutionScan_AddIndiceCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Testo As String, ByVal Id_Tipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoRequest = New FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.NomeCampo = NomeCampo
            inValue.Testo = Testo
            inValue.Id_Tipologia = Id_Tipologia
            ' The String answer is returned unparsed. Nothing here confirms that the field was
            ' added.
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_AddIndiceCampo(inValue)
            Return retVal.SolutionScan_AddIndiceCampoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIdDefinizioneCampo. The request holds a field name and a
        ''' type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIdDefinizioneCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIdDefinizioneCampo
            Return MyBase.Channel.SolutionScan_GetIdDefinizioneCampo(request)
        End Function
        
        ''' <summary>
        ''' NomeCampo and Id_Tipologia are adjacent Strings, so a swapped call compiles and asks for
        ''' a different field.
        ''' </summary>
        Public Function SolutionScan_GetIdDefinizioneCampo(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal NomeCampo As String, ByVal Id_Tipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.NomeCampo = NomeCampo
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIdDefinizioneCampo(inValue)
            Return retVal.SolutionScan_GetIdDefinizioneCampoResult
        End Function
        
        ''' <summary>
        ''' No credentials in the parameters. Both ids are Strings and are sent unchecked.
        ''' </summary>
        Public Function SolutionScan_GetIdTipologia(ByVal IdAzienda As String, ByVal NumeroTipologia As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIdTipologia
            ' This operation has no request wrapper, so both Strings go straight to the channel as
            ' separate arguments.
            Return MyBase.Channel.SolutionScan_GetIdTipologia(IdAzienda, NumeroTipologia)
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_CheckUtente. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_CheckUtente(ByVal request As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteRequest) As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_CheckUtente
            Return MyBase.Channel.SolutionScan_CheckUtente(request)
        End Function
        
        ''' <summary>
        ''' Works like Pdfcreator_CheckUtente for this group: credentials in, a String answer out,
        ''' with no Boolean conversion here.
        ''' </summary>
        Public Function SolutionScan_CheckUtente(ByVal Alias_Utente As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteRequest = New FenbeNorWS.CalriTec.SolutionScan_CheckUtenteRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_CheckUtente(inValue)
            Return retVal.SolutionScan_CheckUtenteResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetAziendeUtente. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetAziendeUtente(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteRequest) As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetAziendeUtente
            Return MyBase.Channel.SolutionScan_GetAziendeUtente(request)
        End Function
        
        ''' <summary>
        ''' Returns the companies as an untyped Object(), like the Pdfcreator_ counterpart.
        ''' </summary>
        Public Function SolutionScan_GetAziendeUtente(ByVal Alias_utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteRequest = New FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetAziendeUtente(inValue)
            Return retVal.SolutionScan_GetAziendeUtenteResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetTipologie. The request holds the company id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetTipologie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetTipologieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetTipologieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetTipologie
            Return MyBase.Channel.SolutionScan_GetTipologie(request)
        End Function
        
        ''' <summary>
        ''' IdAzienda is a String here, as in Pdfcreator_GetTipologie. An Integer company id
        ''' converts to its decimal text under Option Strict Off.
        ''' </summary>
        Public Function SolutionScan_GetTipologie(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdAzienda As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetTipologieRequest = New FenbeNorWS.CalriTec.SolutionScan_GetTipologieRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdAzienda = IdAzienda
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetTipologieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetTipologie(inValue)
            Return retVal.SolutionScan_GetTipologieResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetNumeroTipologie. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetNumeroTipologie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetNumeroTipologie
            Return MyBase.Channel.SolutionScan_GetNumeroTipologie(request)
        End Function
        
        ''' <summary>
        ''' The count comes back as a String and must be parsed before arithmetic.
        ''' </summary>
        Public Function SolutionScan_GetNumeroTipologie(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieRequest = New FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdTipologia = IdTipologia
            ' Integer.TryParse on this String avoids an exception for empty or non-numeric text,
            ' where Integer.Parse throws FormatException.
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetNumeroTipologie(inValue)
            Return retVal.SolutionScan_GetNumeroTipologieResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIndiciTipologia. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIndiciTipologia(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIndiciTipologia
            Return MyBase.Channel.SolutionScan_GetIndiciTipologia(request)
        End Function
        
        ''' <summary>
        ''' Sends the type id as text and returns the untyped Object() as it arrived.
        ''' </summary>
        Public Function SolutionScan_GetIndiciTipologia(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdTipologia = IdTipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIndiciTipologia(inValue)
            Return retVal.SolutionScan_GetIndiciTipologiaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCartellineRoot. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCartellineRoot(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCartellineRoot
            Return MyBase.Channel.SolutionScan_GetCartellineRoot(request)
        End Function
        
        ''' <summary>
        ''' Returns all root folders in one reply with no page number. The Impaginate variant takes
        ''' a page instead.
        ''' </summary>
        Public Function SolutionScan_GetCartellineRoot(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCartellineRoot(inValue)
            Return retVal.SolutionScan_GetCartellineRootResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCartellineRootImpaginate. The request holds one page
        ''' number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCartellineRootImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCartellineRootImpaginate
            Return MyBase.Channel.SolutionScan_GetCartellineRootImpaginate(request)
        End Function
        
        ''' <summary>
        ''' PaginaAttuale is an Integer and is sent as given; this client does no page arithmetic.
        ''' </summary>
        Public Function SolutionScan_GetCartellineRootImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCartellineRootImpaginate(inValue)
            Return retVal.SolutionScan_GetCartellineRootImpaginateResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCartellineFiglie. The request holds the parent folder
        ''' id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCartellineFiglie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCartellineFiglie
            Return MyBase.Channel.SolutionScan_GetCartellineFiglie(request)
        End Function
        
        ''' <summary>
        ''' padre is text and is not checked here. A numeric id converts to its decimal text under
        ''' Option Strict Off.
        ''' </summary>
        Public Function SolutionScan_GetCartellineFiglie(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.padre = padre
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCartellineFiglie(inValue)
            Return retVal.SolutionScan_GetCartellineFiglieResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCartellineFiglieImpaginate. The request holds the parent
        ''' id and a page number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCartellineFiglieImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCartellineFiglieImpaginate
            Return MyBase.Channel.SolutionScan_GetCartellineFiglieImpaginate(request)
        End Function
        
        ''' <summary>
        ''' Child folders of padre, one page at a time; both values go out unchecked.
        ''' </summary>
        Public Function SolutionScan_GetCartellineFiglieImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal padre As String, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.padre = padre
            ' PaginaAttuale is copied as given. Nothing here adds or subtracts one to switch page
            ' numbering base.
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCartellineFiglieImpaginate(inValue)
            Return retVal.SolutionScan_GetCartellineFiglieImpaginateResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_SearchCartelline. The request holds the name to search for.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_SearchCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_SearchCartelline
            Return MyBase.Channel.SolutionScan_SearchCartelline(request)
        End Function
        
        ''' <summary>
        ''' The name goes as typed, with no trimming or wildcard handling, and all matches come back
        ''' in one uncast Object().
        ''' </summary>
        Public Function SolutionScan_SearchCartelline(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineRequest = New FenbeNorWS.CalriTec.SolutionScan_SearchCartellineRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.NomeCartella = NomeCartella
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_SearchCartelline(inValue)
            Return retVal.SolutionScan_SearchCartellineResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_SearchCartellineImpaginate. The request holds the name
        ''' filter and the page number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_SearchCartellineImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_SearchCartellineImpaginate
            Return MyBase.Channel.SolutionScan_SearchCartellineImpaginate(request)
        End Function
        
        ''' <summary>
        ''' Paged search by folder name; the page number base is not fixed here.
        ''' </summary>
        Public Function SolutionScan_SearchCartellineImpaginate(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal NomeCartella As String, ByVal PaginaAttuale As Integer) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateRequest = New FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.NomeCartella = NomeCartella
            inValue.PaginaAttuale = PaginaAttuale
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_SearchCartellineImpaginate(inValue)
            Return retVal.SolutionScan_SearchCartellineImpaginateResult
        End Function
        
        ''' <summary>
        ''' The page size arrives as a String. Parse it before using it in page arithmetic; under
        ''' Option Strict Off an implicit conversion compiles but throws on non-numeric text.
        ''' </summary>
        Public Function SolutionScan_GetPagingSize() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetPagingSize
            ' No credentials are sent. Integer.TryParse avoids an exception when the text is empty
            ' or not numeric, whereas Integer.Parse throws FormatException.
            Return MyBase.Channel.SolutionScan_GetPagingSize
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetElencoCartelline. The request holds one folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetElencoCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetElencoCartelline
            Return MyBase.Channel.SolutionScan_GetElencoCartelline(request)
        End Function
        
        ''' <summary>
        ''' IdCartella is a String passed through unchanged. Returns Object().
        ''' </summary>
        Public Function SolutionScan_GetElencoCartelline(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal IdCartella As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineRequest = New FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.IdCartella = IdCartella
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetElencoCartelline(inValue)
            Return retVal.SolutionScan_GetElencoCartellineResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCodiceCartellina. The request holds one folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCodiceCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCodiceCartellina
            Return MyBase.Channel.SolutionScan_GetCodiceCartellina(request)
        End Function
        
        ''' <summary>
        ''' Sends one folder id as text and returns the String answer. Neither is checked here.
        ''' </summary>
        Public Function SolutionScan_GetCodiceCartellina(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idCartellina = idCartellina
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCodiceCartellina(inValue)
            Return retVal.SolutionScan_GetCodiceCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetListDocLock. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetListDocLock(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockRequest) As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetListDocLock
            Return MyBase.Channel.SolutionScan_GetListDocLock(request)
        End Function
        
        ''' <summary>
        ''' Credentials go in and the list comes back as an uncast Object(), with no filtering on
        ''' this side.
        ''' </summary>
        Public Function SolutionScan_GetListDocLock(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockRequest = New FenbeNorWS.CalriTec.SolutionScan_GetListDocLockRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetListDocLock(inValue)
            Return retVal.SolutionScan_GetListDocLockResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetInfoDocument. The request holds one document id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetInfoDocument(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetInfoDocument
            Return MyBase.Channel.SolutionScan_GetInfoDocument(request)
        End Function
        
        ''' <summary>
        ''' The document id travels as text and the details come back as an untyped Object().
        ''' </summary>
        Public Function SolutionScan_GetInfoDocument(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentRequest = New FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Id_Documento = Id_Documento
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetInfoDocument(inValue)
            Return retVal.SolutionScan_GetInfoDocumentResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCampiIndiceDoc. The request holds one document id as
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCampiIndiceDoc(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCampiIndiceDoc
            Return MyBase.Channel.SolutionScan_GetCampiIndiceDoc(request)
        End Function
        
        ''' <summary>
        ''' Same input as SolutionScan_GetInfoDocument but a separate operation with its own request
        ''' and result members.
        ''' </summary>
        Public Function SolutionScan_GetCampiIndiceDoc(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Id_Documento As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Id_Documento = Id_Documento
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCampiIndiceDoc(inValue)
            Return retVal.SolutionScan_GetCampiIndiceDocResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_AddCartellina. The request holds the parent id, the name
        ''' and the description.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_AddCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_AddCartellina
            Return MyBase.Channel.SolutionScan_AddCartellina(request)
        End Function
        
        ''' <summary>
        ''' Same fields as PdfCreator_AddCartellina, with the same risk of swapped adjacent Strings.
        ''' </summary>
        Public Function SolutionScan_AddCartellina(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaRequest = New FenbeNorWS.CalriTec.SolutionScan_AddCartellinaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Idpadre = Idpadre
            inValue.NomeCartella = NomeCartella
            inValue.Descrizione = Descrizione
            ' This interface call reaches the SolutionScan_AddCartellina operation, not the
            ' CodiceCartella variant below.
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_AddCartellina(inValue)
            Return retVal.SolutionScan_AddCartellinaResult
        End Function
        
        ''' <summary>
        ''' A separate contract operation from SolutionScan_AddCartellina, with request type
        ''' AddCartellinaCodiceCartella. The trailing 1 on the response type keeps it apart from
        ''' that name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_AddCartellina1(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella) As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_AddCartellina1
            ' The channel member is SolutionScan_AddCartellina1, so the request goes to the
            ' CodiceCartella operation, not to SolutionScan_AddCartellina.
            Return MyBase.Channel.SolutionScan_AddCartellina1(request)
        End Function
        
        ''' <summary>
        ''' Adds CodiceCartella to the fields of SolutionScan_AddCartellina. Five Strings in a row,
        ''' so the compiler does not catch a swapped Idpadre and NomeCartella.
        ''' </summary>
        Public Function SolutionScan_AddCartellina1(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Idpadre As String, ByVal NomeCartella As String, ByVal Descrizione As String, ByVal CodiceCartella As String) As String
            ' The request type SolutionScan_AddCartellinaCodiceCartella is distinct from
            ' SolutionScan_AddCartellinaRequest, so a request built for one overload cannot be
            ' passed to the other.
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella = New FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Idpadre = Idpadre
            inValue.NomeCartella = NomeCartella
            inValue.Descrizione = Descrizione
            ' CodiceCartella is sent as given. Nothing here checks it against codes returned by
            ' SolutionScan_GetCodiceCartellina.
            inValue.CodiceCartella = CodiceCartella
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_AddCartellina1(inValue)
            ' The result member is named after the request type,
            ' SolutionScan_AddCartellinaCodiceCartellaResult, not after the method with its
            ' trailing 1.
            Return retVal.SolutionScan_AddCartellinaCodiceCartellaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetStatoDocumento. The request holds the two Integer ids
        ''' and the file name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetStatoDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetStatoDocumento
            Return MyBase.Channel.SolutionScan_GetStatoDocumento(request)
        End Function
        
        ''' <summary>
        ''' Company and type ids are Integers and nomeFile a String. The status comes back as text.
        ''' </summary>
        Public Function SolutionScan_GetStatoDocumento(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoRequest = New FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            inValue.id_Azienda = id_Azienda
            inValue.id_Tipologia = id_Tipologia
            ' nomeFile is copied exactly. Nothing here removes a directory part or changes its
            ' case.
            inValue.nomeFile = nomeFile
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetStatoDocumento(inValue)
            Return retVal.SolutionScan_GetStatoDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIdDocumento. Its request has the same members as the
        ''' status request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIdDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIdDocumento
            Return MyBase.Channel.SolutionScan_GetIdDocumento(request)
        End Function
        
        ''' <summary>
        ''' The result is a String id, to be converted before passing it to members that take a
        ''' Long.
        ''' </summary>
        Public Function SolutionScan_GetIdDocumento(ByVal alias_Utente As String, ByVal password() As Byte, ByVal id_Azienda As Integer, ByVal id_Tipologia As Integer, ByVal nomeFile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            inValue.id_Azienda = id_Azienda
            inValue.id_Tipologia = id_Tipologia
            inValue.nomeFile = nomeFile
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIdDocumento(inValue)
            ' Under Option Strict Off this String converts implicitly when passed to a Long
            ' parameter: "15" becomes 15, while an empty String throws InvalidCastException at
            ' that call.
            Return retVal.SolutionScan_GetIdDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIdUtenteLock. The request holds one Long document id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIdUtenteLock(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIdUtenteLock
            Return MyBase.Channel.SolutionScan_GetIdUtenteLock(request)
        End Function
        
        ''' <summary>
        ''' idDocumento is a Long here, while SolutionScan_GetInfoDocument takes a String.
        ''' </summary>
        Public Function SolutionScan_GetIdUtenteLock(ByVal alias_Utente As String, ByVal password() As Byte, ByVal idDocumento As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockRequest()
            inValue.alias_Utente = alias_Utente
            inValue.password = password
            ' A Long id above 2,147,483,647, such as 3,000,000,000, is sent intact, since no
            ' Integer conversion takes place here.
            inValue.idDocumento = idDocumento
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIdUtenteLock(inValue)
            Return retVal.SolutionScan_GetIdUtenteLockResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetCompletamentoAutomaticoIndici. The request holds the
        ''' type, the field and the search text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetCompletamentoAutomaticoIndici
            Return MyBase.Channel.SolutionScan_GetCompletamentoAutomaticoIndici(request)
        End Function
        
        ''' <summary>
        ''' Three adjacent Strings; a swapped call compiles and searches the wrong field.
        ''' </summary>
        Public Function SolutionScan_GetCompletamentoAutomaticoIndici(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal nomeCampo As String, ByVal parolaDaCercare As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciRequest = New FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdTipologia = IdTipologia
            inValue.nomeCampo = nomeCampo
            ' parolaDaCercare is sent as typed, with no trimming and no minimum length enforced
            ' here.
            inValue.parolaDaCercare = parolaDaCercare
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetCompletamentoAutomaticoIndici(inValue)
            Return retVal.SolutionScan_GetCompletamentoAutomaticoIndiciResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetIdentificatoriEspessioniPathCartellina. The request
        ''' holds credentials only. The method name is used exactly as the contract spells it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetIdentificatoriEspessioniPathCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetIdentificatoriEspessioniPathCartellina
            Return MyBase.Channel.SolutionScan_GetIdentificatoriEspessioniPathCartellina(request)
        End Function
        
        ''' <summary>
        ''' Credentials go in and an uncast Object() comes back. Nothing here interprets the
        ''' identifiers.
        ''' </summary>
        Public Function SolutionScan_GetIdentificatoriEspessioniPathCartellina(ByVal Alias_utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaRequest = New FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetIdentificatoriEspessioniPathCartellina(inValue)
            Return retVal.SolutionScan_GetIdentificatoriEspessioniPathCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetDTDArchiviazione. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetDTDArchiviazione(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneRequest) As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetDTDArchiviazione
            Return MyBase.Channel.SolutionScan_GetDTDArchiviazione(request)
        End Function
        
        ''' <summary>
        ''' Returns a Byte(), not text; the encoding of its content is not defined here.
        ''' </summary>
        Public Function SolutionScan_GetDTDArchiviazione(ByVal Alias_utente As String, ByVal Password() As Byte) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneRequest = New FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetDTDArchiviazione(inValue)
            ' The bytes are returned untouched. To read them as text the caller picks an Encoding,
            ' and a wrong choice garbles characters outside ASCII.
            Return retVal.SolutionScan_GetDTDArchiviazioneResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionScan_GetInfoScriptCompletamento. The request holds one type id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionScan_GetInfoScriptCompletamento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionScan_GetInfoScriptCompletamento
            Return MyBase.Channel.SolutionScan_GetInfoScriptCompletamento(request)
        End Function
        
        ''' <summary>
        ''' Sends a type id as text and returns the String answer unparsed.
        ''' </summary>
        Public Function SolutionScan_GetInfoScriptCompletamento(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal Id_Tipologia As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoRequest = New FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.Id_Tipologia = Id_Tipologia
            Dim retVal As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionScan_GetInfoScriptCompletamento(inValue)
            Return retVal.SolutionScan_GetInfoScriptCompletamentoResult
        End Function
        
        ''' <summary>
        ''' Message form of AddCartellinaByPath. The request holds the path parts, the separator, a
        ''' visibility id and a permission flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCartellinaByPath(ByVal request As FenbeNorWS.CalriTec.AddCartellinaByPathRequest) As FenbeNorWS.CalriTec.AddCartellinaByPathResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.AddCartellinaByPath
            Return MyBase.Channel.AddCartellinaByPath(request)
        End Function
        
        ''' <summary>
        ''' PathCartellina is an array and Separator a String, and both are sent as given. This
        ''' client neither joins the array with the separator nor splits anything by it.
        ''' controllaPermessi is the only Boolean, so it cannot be swapped with another flag.
        ''' </summary>
        Public Function AddCartellinaByPath(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal PathCartellina() As String, ByVal Separator As String, ByVal IdVisiblita As String, ByVal controllaPermessi As Boolean) As String
            Dim inValue As FenbeNorWS.CalriTec.AddCartellinaByPathRequest = New FenbeNorWS.CalriTec.AddCartellinaByPathRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' With PathCartellina set to the three names A, B and C and Separator set to "/", the
            ' array and the separator both go out as given; this client never builds the text
            ' A/B/C itself.
            inValue.PathCartellina = PathCartellina
            inValue.Separator = Separator
            ' IdVisiblita is a String id sent unchecked. The request member has this exact
            ' spelling.
            inValue.IdVisiblita = IdVisiblita
            inValue.controllaPermessi = controllaPermessi
            Dim retVal As FenbeNorWS.CalriTec.AddCartellinaByPathResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).AddCartellinaByPath(inValue)
            ' The String answer is returned unparsed. Nothing here extracts the id of the folder
            ' created or found.
            Return retVal.AddCartellinaByPathResult
        End Function
        
        ''' <summary>
        ''' No credentials; only the message text is sent.
        ''' </summary>
        Public Function ScriviLog(ByVal messaggio As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ScriviLog
            ' The message goes as one String argument. Nothing here adds a timestamp, user name or
            ' severity level.
            Return MyBase.Channel.ScriviLog(messaggio)
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetConfigurazioni. The request holds
        ''' credentials, a company id, a file path and a URL.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetConfigurazioni(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetConfigurazioni
            Return MyBase.Channel.SolutionDocRemoteClient_GetConfigurazioni(request)
        End Function
        
        ''' <summary>
        ''' PathFileXml and UrlWebService are plain Strings sent to the service. This client neither
        ''' reads the file nor calls that URL.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetConfigurazioni(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idAzienda As String, ByVal PathFileXml As String, ByVal UrlWebService As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' idAzienda is text here, while GetStatoDocumentiArchiviati takes the company id as an
            ' Integer.
            inValue.idAzienda = idAzienda
            inValue.PathFileXml = PathFileXml
            inValue.UrlWebService = UrlWebService
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetConfigurazioni(inValue)
            ' The configuration comes back as one String. Nothing here parses it as XML or into
            ' settings.
            Return retVal.SolutionDocRemoteClient_GetConfigurazioniResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetConfigurazioniXML. The request has no file
        ''' path member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetConfigurazioniXML(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetConfigurazioniXML
            Return MyBase.Channel.SolutionDocRemoteClient_GetConfigurazioniXML(request)
        End Function
        
        ''' <summary>
        ''' Same as SolutionDocRemoteClient_GetConfigurazioni without PathFileXml; the result is a
        ''' String.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetConfigurazioniXML(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idAzienda As String, ByVal UrlWebService As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idAzienda = idAzienda
            ' UrlWebService is text only. This client calls no URL other than its own endpoint.
            inValue.UrlWebService = UrlWebService
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetConfigurazioniXML(inValue)
            Return retVal.SolutionDocRemoteClient_GetConfigurazioniXMLResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_SetPathRemoteClient. The request holds a user id
        ''' and an executable path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_SetPathRemoteClient(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_SetPathRemoteClient
            Return MyBase.Channel.SolutionDocRemoteClient_SetPathRemoteClient(request)
        End Function
        
        ''' <summary>
        ''' PathEseguibile is only text. Nothing here checks that it exists locally.
        ''' </summary>
        Public Function SolutionDocRemoteClient_SetPathRemoteClient(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal PathEseguibile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idUtente = idUtente
            ' The path is sent exactly as typed, with no normalising of separators or quoting.
            inValue.PathEseguibile = PathEseguibile
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_SetPathRemoteClient(inValue)
            Return retVal.SolutionDocRemoteClient_SetPathRemoteClientResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetPathRemoteClient. The request holds
        ''' credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetPathRemoteClient(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetPathRemoteClient
            Return MyBase.Channel.SolutionDocRemoteClient_GetPathRemoteClient(request)
        End Function
        
        ''' <summary>
        ''' Credentials go in and a String answer comes back, with no file-system check on this
        ''' side.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetPathRemoteClient(ByVal Alias_Utente As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetPathRemoteClient(inValue)
            Return retVal.SolutionDocRemoteClient_GetPathRemoteClientResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_SetDataScadenzaSC. The request holds a user id
        ''' and the date as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_SetDataScadenzaSC(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_SetDataScadenzaSC
            Return MyBase.Channel.SolutionDocRemoteClient_SetDataScadenzaSC(request)
        End Function
        
        ''' <summary>
        ''' dataScadenza is a String here, not a Date as in CreateSharedLink. Its format is up to
        ''' the caller, and nothing here parses or checks it.
        ''' </summary>
        Public Function SolutionDocRemoteClient_SetDataScadenzaSC(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idUtente As String, ByVal dataScadenza As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idUtente = idUtente
            ' Any text compiles here, including an empty String. Turning a Date into text with
            ' ToString uses the current culture unless the caller gives an explicit format.
            inValue.dataScadenza = dataScadenza
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_SetDataScadenzaSC(inValue)
            Return retVal.SolutionDocRemoteClient_SetDataScadenzaSCResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_CheckOutDocumentiConservati. The request holds
        ''' the id list as one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_CheckOutDocumentiConservati(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_CheckOutDocumentiConservati
            Return MyBase.Channel.SolutionDocRemoteClient_CheckOutDocumentiConservati(request)
        End Function
        
        ''' <summary>
        ''' elencoIdDocumento carries a whole list in one String. This client does not split or
        ''' check it, so the separator must match what the service expects. The documents come back
        ''' as one Byte() in a single response, bounded by the binding's receive size limit.
        ''' </summary>
        Public Function SolutionDocRemoteClient_CheckOutDocumentiConservati(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' Three ids might be written as "1;2;3" or as "1,2,3". This client sends whichever
            ' form it is given, character for character.
            inValue.elencoIdDocumento = elencoIdDocumento
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_CheckOutDocumentiConservati(inValue)
            ' The Byte() is returned without inspection. Nothing here unpacks it or checks that it
            ' holds every requested document.
            Return retVal.SolutionDocRemoteClient_CheckOutDocumentiConservatiResult
        End Function
        
        ''' <summary>
        ''' A separate operation from SolutionDocRemoteClient_CheckOutDocumentiConservati, with
        ''' request type CheckOutDocumentiConservatiInfoEsclusi. The trailing 1 marks its response
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_CheckOutDocumentiConservati1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_CheckOutDocumentiConservati1
            ' The channel member is SolutionDocRemoteClient_CheckOutDocumentiConservati1, so the
            ' request goes to the InfoEsclusi operation, not to the plain check-out.
            Return MyBase.Channel.SolutionDocRemoteClient_CheckOutDocumentiConservati1(request)
        End Function
        
        ''' <summary>
        ''' elencoEsclusi goes both ways. The caller's current text is sent in the request, and the
        ''' variable is then replaced with the value from the response. A variable that held a list
        ''' before the call is overwritten, even with Nothing.
        ''' </summary>
        Public Function SolutionDocRemoteClient_CheckOutDocumentiConservati1(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String, ByRef elencoEsclusi As String) As Byte()
            ' A new request is built, but elencoEsclusi is taken from the caller's variable, so
            ' not every member starts from its default.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' elencoIdDocumento uses the same one-String list form as the plain check-out above.
            inValue.elencoIdDocumento = elencoIdDocumento
            ' The incoming value is put into the request, so leftover text from an earlier call is
            ' sent unless the caller resets the variable first.
            inValue.elencoEsclusi = elencoEsclusi
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_CheckOutDocumentiConservati1(inValue)
            ' This overwrite always happens once the response arrives, whatever the returned value
            ' is. If the call throws, the caller's variable keeps its old value.
            elencoEsclusi = retVal.elencoEsclusi
            ' The bytes come from the InfoEsclusi result member. The caller reads elencoEsclusi,
            ' already overwritten above, alongside them.
            Return retVal.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_UnLockDocumentiCheckOut. The request holds the
        ''' id list as one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_UnLockDocumentiCheckOut(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_UnLockDocumentiCheckOut
            Return MyBase.Channel.SolutionDocRemoteClient_UnLockDocumentiCheckOut(request)
        End Function
        
        ''' <summary>
        ''' The list of ids is one String passed through unchanged, as for check-out.
        ''' </summary>
        Public Function SolutionDocRemoteClient_UnLockDocumentiCheckOut(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoIdDocumento As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' The same list String used for check-out can be passed here unchanged. Nothing here
            ' compares the two lists.
            inValue.elencoIdDocumento = elencoIdDocumento
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_UnLockDocumentiCheckOut(inValue)
            Return retVal.SolutionDocRemoteClient_UnLockDocumentiCheckOutResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_CheckInDocumentiConservati. The request carries
        ''' the zip bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_CheckInDocumentiConservati
            Return MyBase.Channel.SolutionDocRemoteClient_CheckInDocumentiConservati(request)
        End Function
        
        ''' <summary>
        ''' The zip goes whole in one message, so the binding's send and receive size limits bound
        ''' it. Text encoding adds a third: 1,500,000 bytes travel as 2,000,000 characters.
        ''' </summary>
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' An empty array is sent as an empty array and Nothing as Nothing. Nothing here
            ' rejects a zip with no content.
            inValue.FileCheckInZip = FileCheckInZip
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_CheckInDocumentiConservati(inValue)
            ' The String answer is returned unparsed. Per-document outcomes, if any, are inside
            ' its text.
            Return retVal.SolutionDocRemoteClient_CheckInDocumentiConservatiResult
        End Function
        
        ''' <summary>
        ''' A separate operation with its own request type. The trailing 1 names its response type,
        ''' not a variant of the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_CheckInDocumentiConservati1
            Return MyBase.Channel.SolutionDocRemoteClient_CheckInDocumentiConservati1(request)
        End Function
        
        ''' <summary>
        ''' elencoEsclusi is sent with the request and then replaced from the response, as in the
        ''' check-out variant above. It is an in/out value, not a pure output.
        ''' </summary>
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati1(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte, ByRef elencoEsclusi As String) As String
            ' The request type here is the InfoEsclusi one, not
            ' SolutionDocRemoteClient_CheckInDocumentiConservatiRequest, so this overload reaches
            ' a different contract operation.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.FileCheckInZip = FileCheckInZip
            ' A variable reused from an earlier call carries that call's result into this request
            ' unless the caller clears it first.
            inValue.elencoEsclusi = elencoEsclusi
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_CheckInDocumentiConservati1(inValue)
            ' The caller's variable takes the response value here, Nothing included.
            elencoEsclusi = retVal.elencoEsclusi
            ' The String result comes from the InfoEsclusi result member, after elencoEsclusi has
            ' already been overwritten.
            Return retVal.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusiResult
        End Function
        
        ''' <summary>
        ''' A separate operation with request type CheckInDocumentiConservatiInfoDocEsclusi. The
        ''' trailing 1 names its response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati2(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_CheckInDocumentiConservati2
            ' The channel member is SolutionDocRemoteClient_CheckInDocumentiConservati2, distinct
            ' from both other check-in operations.
            Return MyBase.Channel.SolutionDocRemoteClient_CheckInDocumentiConservati2(request)
        End Function
        
        ''' <summary>
        ''' Both descrizioneEsclusi and elencoDocEsclusi go both ways. Their incoming values are
        ''' sent with the zip bytes, and both variables are then replaced from the response. Callers
        ''' that reuse variables across calls send the previous results back unless they clear them
        ''' first.
        ''' </summary>
        Public Function SolutionDocRemoteClient_CheckInDocumentiConservati2(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FileCheckInZip() As Byte, ByRef descrizioneEsclusi As String, ByRef elencoDocEsclusi As String) As String
            ' The request type carries two in/out strings next to the zip. Of the three check-in
            ' variants it is the only one with descrizioneEsclusi.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.FileCheckInZip = FileCheckInZip
            ' descrizioneEsclusi is sent before elencoDocEsclusi. Both come from the caller's
            ' variables, which this method never resets.
            inValue.descrizioneEsclusi = descrizioneEsclusi
            inValue.elencoDocEsclusi = elencoDocEsclusi
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_CheckInDocumentiConservati2(inValue)
            ' Both ByRef strings are written only after the service answers. An exception from the
            ' call leaves both with the values they had before.
            descrizioneEsclusi = retVal.descrizioneEsclusi
            elencoDocEsclusi = retVal.elencoDocEsclusi
            ' The String result is read last, after both ByRef variables have been updated.
            Return retVal.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusiResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetElencoDocumentiRecupero. The request holds
        ''' the company, the type, the year, ten index filters and a full-text filter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoDocumentiRecupero(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoDocumentiRecupero
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoDocumentiRecupero(request)
        End Function
        
        ''' <summary>
        ''' Sixteen Strings in a row. indice1 to indice10 are copied one-for-one into the request
        ''' fields of the same number, so the mapping is by position: a value given in the wrong
        ''' slot filters on a different field. annoArchiviazione is text too, and nothing here
        ''' checks it is a year.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoDocumentiRecupero(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String) As System.Data.DataSet
            ' Every member is assigned below, so each filter goes out with whatever value the
            ' caller passed, including Nothing.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.ID_Azienda = ID_Azienda
            inValue.Id_Tipologia = Id_Tipologia
            ' annoArchiviazione is text. Under Option Strict Off an Integer year converts to its
            ' digits, so 2000 arrives as "2000".
            inValue.annoArchiviazione = annoArchiviazione
            ' To filter on the third index only, pass Nothing or an empty String for indice1 and
            ' indice2 and the value for indice3. Which of the two empty values the service treats
            ' as no filter is not set here.
            inValue.indice1 = indice1
            inValue.indice2 = indice2
            inValue.indice3 = indice3
            inValue.indice4 = indice4
            inValue.indice5 = indice5
            inValue.indice6 = indice6
            inValue.indice7 = indice7
            inValue.indice8 = indice8
            inValue.indice9 = indice9
            inValue.indice10 = indice10
            ' fulltext is sent as typed. Nothing here builds a query syntax from it.
            inValue.fulltext = fulltext
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoDocumentiRecupero(inValue)
            ' The DataSet comes back as rebuilt from the reply, with no check for empty tables.
            Return retVal.SolutionDocRemoteClient_GetElencoDocumentiRecuperoResult
        End Function
        
        ''' <summary>
        ''' A separate operation with request type GetElencoDocumentiRecuperoNomeFile. The trailing
        ''' 1 names its response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoDocumentiRecupero1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoDocumentiRecupero1
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoDocumentiRecupero1(request)
        End Function
        
        ''' <summary>
        ''' Same positional index fields as SolutionDocRemoteClient_GetElencoDocumentiRecupero, plus
        ''' nomeFile. This is a separate contract operation with request type
        ''' GetElencoDocumentiRecuperoNomeFile, and its result comes from the NomeFile result field.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoDocumentiRecupero1(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String, ByVal nomeFile As String) As System.Data.DataSet
            ' The request type is GetElencoDocumentiRecuperoNomeFile, so this overload reaches a
            ' different operation from the one above even with identical index values.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.ID_Azienda = ID_Azienda
            inValue.Id_Tipologia = Id_Tipologia
            inValue.annoArchiviazione = annoArchiviazione
            inValue.indice1 = indice1
            inValue.indice2 = indice2
            inValue.indice3 = indice3
            inValue.indice4 = indice4
            inValue.indice5 = indice5
            inValue.indice6 = indice6
            inValue.indice7 = indice7
            inValue.indice8 = indice8
            inValue.indice9 = indice9
            inValue.indice10 = indice10
            inValue.fulltext = fulltext
            ' nomeFile is the only member beyond those of GetElencoDocumentiRecupero. It is sent
            ' exactly as given.
            inValue.nomeFile = nomeFile
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoDocumentiRecupero1(inValue)
            Return retVal.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFileResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetElencoDocumentiPaging. The request holds all
        ''' the filters plus the page size and the page number.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoDocumentiPaging(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoDocumentiPaging
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoDocumentiPaging(request)
        End Function
        
        ''' <summary>
        ''' pageSize and pageNumber are Strings, not numbers. Under Option Strict Off an Integer
        ''' argument compiles and is turned into text. Nothing here checks that the page values are
        ''' positive or that the indexes line up with their slots.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoDocumentiPaging(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal ID_Azienda As String, ByVal Id_Tipologia As String, ByVal annoArchiviazione As String, ByVal indice1 As String, ByVal indice2 As String, ByVal indice3 As String, ByVal indice4 As String, ByVal indice5 As String, ByVal indice6 As String, ByVal indice7 As String, ByVal indice8 As String, ByVal indice9 As String, ByVal indice10 As String, ByVal fulltext As String, ByVal nomeFile As String, ByVal pageSize As String, ByVal pageNumber As String) As System.Data.DataSet
            ' All nineteen members are assigned from parameters, so the paged request carries
            ' every filter of GetElencoDocumentiRecupero1 as well.
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.ID_Azienda = ID_Azienda
            inValue.Id_Tipologia = Id_Tipologia
            inValue.annoArchiviazione = annoArchiviazione
            inValue.indice1 = indice1
            inValue.indice2 = indice2
            inValue.indice3 = indice3
            inValue.indice4 = indice4
            inValue.indice5 = indice5
            inValue.indice6 = indice6
            inValue.indice7 = indice7
            inValue.indice8 = indice8
            inValue.indice9 = indice9
            inValue.indice10 = indice10
            inValue.fulltext = fulltext
            ' nomeFile is sent as given, alongside the index filters.
            inValue.nomeFile = nomeFile
            ' For the third page of 25 items, pageSize is "25" and pageNumber "3". No arithmetic
            ' on these values happens here.
            inValue.pageSize = pageSize
            inValue.pageNumber = pageNumber
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoDocumentiPaging(inValue)
            ' Only the requested page comes back. Nothing here fetches further pages
            ' automatically.
            Return retVal.SolutionDocRemoteClient_GetElencoDocumentiPagingResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_DownloadDocumentoRecuperato. The request holds
        ''' one document id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_DownloadDocumentoRecuperato(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_DownloadDocumentoRecuperato
            Return MyBase.Channel.SolutionDocRemoteClient_DownloadDocumentoRecuperato(request)
        End Function
        
        ''' <summary>
        ''' idDocumento is a String here, while other operations take document ids as Long. The file
        ''' comes back whole as one Byte().
        ''' </summary>
        Public Function SolutionDocRemoteClient_DownloadDocumentoRecuperato(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idDocumento As String) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' A Long id converts to its decimal text here under Option Strict Off, so 9876543210
            ' arrives as "9876543210".
            inValue.idDocumento = idDocumento
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_DownloadDocumentoRecuperato(inValue)
            ' The bytes are returned as they arrived, with no length or content check.
            Return retVal.SolutionDocRemoteClient_DownloadDocumentoRecuperatoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetElencoDocumentiCartellina. The request holds
        ''' one folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoDocumentiCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoDocumentiCartellina
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoDocumentiCartellina(request)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet shaped by the service, with the folder id given as a String.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoDocumentiCartellina(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' idCartellina is copied as text. A numeric folder id converts implicitly under Option
            ' Strict Off.
            inValue.idCartellina = idCartellina
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoDocumentiCartellina(inValue)
            Return retVal.SolutionDocRemoteClient_GetElencoDocumentiCartellinaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia. The
        ''' request holds one folder id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as SolutionDocRemoteClient_GetElencoDocumentiCartellina; the result is a
        ''' separate DataSet shaped by the service.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idCartellina As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idCartellina = idCartellina
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia(inValue)
            ' The DataSet is returned as rebuilt from the reply. No tables are merged with the
            ' other folder listing.
            Return retVal.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_GetElencoRevisioniDocumento. The request holds
        ''' the document list as one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_GetElencoRevisioniDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_GetElencoRevisioniDocumento
            Return MyBase.Channel.SolutionDocRemoteClient_GetElencoRevisioniDocumento(request)
        End Function
        
        ''' <summary>
        ''' elencoDocumenti is a single String for a list, passed through unsplit.
        ''' </summary>
        Public Function SolutionDocRemoteClient_GetElencoRevisioniDocumento(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal elencoDocumenti As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' The list String is sent unchanged, so its separator must match the one used for the
            ' check-out lists.
            inValue.elencoDocumenti = elencoDocumenti
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_GetElencoRevisioniDocumento(inValue)
            ' The revisions come back as a String, not a DataSet. Nothing here parses them.
            Return retVal.SolutionDocRemoteClient_GetElencoRevisioniDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_DownloadPDFEmbedded. The request holds one path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_DownloadPDFEmbedded(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_DownloadPDFEmbedded
            Return MyBase.Channel.SolutionDocRemoteClient_DownloadPDFEmbedded(request)
        End Function
        
        ''' <summary>
        ''' Only the path string is sent; the PDF comes back as one Byte() in a single response.
        ''' WCF's default 65,536-byte receive limit applies unless the binding raises it.
        ''' </summary>
        Public Function SolutionDocRemoteClient_DownloadPDFEmbedded(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal pathFile As String) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' pathFile is text only. This client opens no local file with it.
            inValue.pathFile = pathFile
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_DownloadPDFEmbedded(inValue)
            Return retVal.SolutionDocRemoteClient_DownloadPDFEmbeddedResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDocRemoteClient_UpLoadFilePDF. The request carries the zipped
        ''' bytes and a path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDocRemoteClient_UpLoadFilePDF(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDocRemoteClient_UpLoadFilePDF
            Return MyBase.Channel.SolutionDocRemoteClient_UpLoadFilePDF(request)
        End Function
        
        ''' <summary>
        ''' The zipped PDF is sent whole with pathFile as plain text. This client reads nothing from
        ''' pathFile.
        ''' </summary>
        Public Function SolutionDocRemoteClient_UpLoadFilePDF(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal FilePDFZip() As Byte, ByVal pathFile As String) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFRequest = New FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' A 750,000-byte zip becomes 1,000,000 base64 characters in a text-encoded message,
            ' before the envelope and the other fields are added.
            inValue.FilePDFZip = FilePDFZip
            inValue.pathFile = pathFile
            Dim retVal As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDocRemoteClient_UpLoadFilePDF(inValue)
            ' The String answer is returned unparsed.
            Return retVal.SolutionDocRemoteClient_UpLoadFilePDFResult
        End Function
        
        ''' <summary>
        ''' This method implements the contract's SolutionDOC_Archiviazione_Internet under a longer
        ''' name, as its Implements clause shows. The name SolutionDOC_Archiviazione_Internet is
        ''' left to the plain-parameter overload below. Renaming this method is harmless while the
        ''' Implements clause stays; removing that clause leaves the contract member unimplemented
        ''' and the class will not compile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CalriTec_Service_SolutionDocSoap_SolutionDOC_Archiviazione_Internet(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetRequest) As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Archiviazione_Internet
            ' The request passes to the channel untouched. This method is the only implementation
            ' of the contract's SolutionDOC_Archiviazione_Internet member in this class.
            Return MyBase.Channel.SolutionDOC_Archiviazione_Internet(request)
        End Function
        
        ''' <summary>
        ''' The zip is sent as bytes in one message, with no user name or password in the
        ''' parameters. The text-encoded size is about four thirds of the array length, so a
        ''' 6,000,000-byte zip travels as about 8,000,000 characters.
        ''' </summary>
        Public Function SolutionDOC_Archiviazione_Internet(ByVal FileZip() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetRequest = New FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetRequest()
            ' FileZip is the only member assigned. Nothing here zips, hashes or checks the bytes.
            inValue.FileZip = FileZip
            ' The call goes through the interface on purpose. The contract member
            ' SolutionDOC_Archiviazione_Internet is implemented by the method above under a
            ' different name. No method of that name on this class takes the request message, so
            ' only the interface cast reaches it.
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_Archiviazione_Internet(inValue)
            Return retVal.SolutionDOC_Archiviazione_InternetResult
        End Function
        
        ''' <summary>
        ''' No credentials; only the path text is sent, and this client reads no file there.
        ''' </summary>
        Public Function ControllaPermessi(ByVal pathFile As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ControllaPermessi
            ' The String answer is returned as it arrived, with no parsing here.
            Return MyBase.Channel.ControllaPermessi(pathFile)
        End Function
        
        ''' <summary>
        ''' Takes nothing and returns a String. Nothing here stores it, so the caller passes it on
        ''' to later calls itself.
        ''' </summary>
        Public Function CreatePathFileZip() As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreatePathFileZip
            ' There is no request wrapper, so the call goes straight to the channel with no
            ' arguments.
            Return MyBase.Channel.CreatePathFileZip
        End Function
        
        ''' <summary>
        ''' Message form of AppendChunk. The request holds a file path, one buffer and its offset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AppendChunk(ByVal request As FenbeNorWS.CalriTec.AppendChunkRequest) As FenbeNorWS.CalriTec.AppendChunkResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.AppendChunk
            Return MyBase.Channel.AppendChunk(request)
        End Function
        
        ''' <summary>
        ''' Unlike most operations, no user name or password goes in these parameters. Anything that
        ''' identifies the caller must come from the binding or endpoint. Offset is a Long, so
        ''' positions beyond 2,147,483,647 fit, and the whole buffer goes in one message.
        ''' </summary>
        Public Function AppendChunk(ByVal FilePath As String, ByVal buffer() As Byte, ByVal Offset As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.AppendChunkRequest = New FenbeNorWS.CalriTec.AppendChunkRequest()
            ' FilePath is text. A String returned by CreatePathFileZip has the same type and can
            ' be passed as is, but nothing here connects the two calls.
            inValue.FilePath = FilePath
            ' With 524,288-byte buffers, a 1,300,000-byte file needs three calls at offsets 0,
            ' 524,288 and 1,048,576, the last carrying 251,424 bytes.
            inValue.buffer = buffer
            ' Offset is sent as given. This client keeps no record of earlier chunks and checks no
            ' gaps or overlaps.
            inValue.Offset = Offset
            Dim retVal As FenbeNorWS.CalriTec.AppendChunkResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).AppendChunk(inValue)
            ' Each call returns its own String answer. Nothing here checks that the chunk was
            ' accepted before the caller sends the next one.
            Return retVal.AppendChunkResult
        End Function
        
        ''' <summary>
        ''' FileZip and hashFileZip are strings sent as given. Nothing here computes or checks a
        ''' hash, so hashFileZip has to be produced by the caller.
        ''' </summary>
        Public Function SolutionDOC_Archiviazione_Internet_TOM(ByVal FileZip As String, ByVal hashFileZip As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_Archiviazione_Internet_TOM
            ' Both arguments go straight to the channel. There is no request wrapper and no
            ' message form for this operation.
            Return MyBase.Channel.SolutionDOC_Archiviazione_Internet_TOM(FileZip, hashFileZip)
        End Function
        
        ''' <summary>
        ''' Returns a Long; this client does not use it to size any buffer.
        ''' </summary>
        Public Function GetMaxRequestLength() As Long Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetMaxRequestLength
            ' Under Option Strict Off, assigning this Long to an Integer compiles and throws
            ' OverflowException when the value exceeds 2,147,483,647.
            Return MyBase.Channel.GetMaxRequestLength
        End Function
        
        ''' <summary>
        ''' Only FilePath is sent. No hash is computed on this side.
        ''' </summary>
        Public Function CheckFileHash(ByVal FilePath As String) As String Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CheckFileHash
            ' The String answer is returned unparsed. Any hash it contains is not compared with
            ' anything here.
            Return MyBase.Channel.CheckFileHash(FilePath)
        End Function
        
        ''' <summary>
        ''' Message form of GetProtocollo. The request holds one id as text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProtocollo(ByVal request As FenbeNorWS.CalriTec.GetProtocolloRequest) As FenbeNorWS.CalriTec.GetProtocolloResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetProtocollo
            Return MyBase.Channel.GetProtocollo(request)
        End Function
        
        ''' <summary>
        ''' idProtocollo is a String and the result is text, both passed through unchanged.
        ''' </summary>
        Public Function GetProtocollo(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idProtocollo As String) As String
            Dim inValue As FenbeNorWS.CalriTec.GetProtocolloRequest = New FenbeNorWS.CalriTec.GetProtocolloRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' idProtocollo is copied as text. A numeric id converts to its digits under Option
            ' Strict Off.
            inValue.idProtocollo = idProtocollo
            Dim retVal As FenbeNorWS.CalriTec.GetProtocolloResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetProtocollo(inValue)
            Return retVal.GetProtocolloResult
        End Function
        
        ''' <summary>
        ''' Message form of GetElencoProtocolli. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetElencoProtocolli(ByVal request As FenbeNorWS.CalriTec.GetElencoProtocolliRequest) As FenbeNorWS.CalriTec.GetElencoProtocolliResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetElencoProtocolli
            Return MyBase.Channel.GetElencoProtocolli(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped Object(), so the caller casts each element.
        ''' </summary>
        Public Function GetElencoProtocolli(ByVal Alias_Utente As String, ByVal Password() As Byte) As Object()
            Dim inValue As FenbeNorWS.CalriTec.GetElencoProtocolliRequest = New FenbeNorWS.CalriTec.GetElencoProtocolliRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.GetElencoProtocolliResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetElencoProtocolli(inValue)
            ' The list comes back whole in one Object(), with no paging or filtering on this side.
            Return retVal.GetElencoProtocolliResult
        End Function
        
        ''' <summary>
        ''' Message form of GetListaRubriche. The request holds one user id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetListaRubriche(ByVal request As FenbeNorWS.CalriTec.GetListaRubricheRequest) As FenbeNorWS.CalriTec.GetListaRubricheResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetListaRubriche
            Return MyBase.Channel.GetListaRubriche(request)
        End Function
        
        ''' <summary>
        ''' The user name parameter is userName here, not Alias_Utente; the request field has the
        ''' same spelling.
        ''' </summary>
        Public Function GetListaRubriche(ByVal userName As String, ByVal Password() As Byte, ByVal idUtente As String) As Object()
            Dim inValue As FenbeNorWS.CalriTec.GetListaRubricheRequest = New FenbeNorWS.CalriTec.GetListaRubricheRequest()
            inValue.userName = userName
            inValue.Password = Password
            ' idUtente is copied as text and is not checked here.
            inValue.idUtente = idUtente
            Dim retVal As FenbeNorWS.CalriTec.GetListaRubricheResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetListaRubriche(inValue)
            Return retVal.GetListaRubricheResult
        End Function
        
        ''' <summary>
        ''' Message form of SearchAccounts. The request holds the address-book id, the user id, the
        ''' filter and the value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchAccounts(ByVal request As FenbeNorWS.CalriTec.SearchAccountsRequest) As FenbeNorWS.CalriTec.SearchAccountsResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SearchAccounts
            Return MyBase.Channel.SearchAccounts(request)
        End Function
        
        ''' <summary>
        ''' idRubrica and idUtente are adjacent Strings, as are filtroRicerca and valore, so the
        ''' compiler catches no swap. Returns a DataSet shaped by the service.
        ''' </summary>
        Public Function SearchAccounts(ByVal userName As String, ByVal Password() As Byte, ByVal idRubrica As String, ByVal idUtente As String, ByVal filtroRicerca As String, ByVal valore As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.SearchAccountsRequest = New FenbeNorWS.CalriTec.SearchAccountsRequest()
            inValue.userName = userName
            inValue.Password = Password
            inValue.idRubrica = idRubrica
            inValue.idUtente = idUtente
            inValue.filtroRicerca = filtroRicerca
            ' Both search strings go as typed, with no trimming or wildcard handling here.
            inValue.valore = valore
            Dim retVal As FenbeNorWS.CalriTec.SearchAccountsResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SearchAccounts(inValue)
            ' The DataSet is returned without checks for empty tables.
            Return retVal.SearchAccountsResult
        End Function
        
        ''' <summary>
        ''' Message form of SearchContatcs. Its request mirrors the SearchAccounts request member
        ''' for member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchContatcs(ByVal request As FenbeNorWS.CalriTec.SearchContatcsRequest) As FenbeNorWS.CalriTec.SearchContatcsResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SearchContatcs
            Return MyBase.Channel.SearchContatcs(request)
        End Function
        
        ''' <summary>
        ''' Same parameter shape as SearchAccounts, with the same risk of swapped adjacent Strings.
        ''' The operation name is used exactly as the contract declares it.
        ''' </summary>
        Public Function SearchContatcs(ByVal userName As String, ByVal Password() As Byte, ByVal idRubrica As String, ByVal idUtente As String, ByVal filtroRicerca As String, ByVal valore As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.SearchContatcsRequest = New FenbeNorWS.CalriTec.SearchContatcsRequest()
            inValue.userName = userName
            inValue.Password = Password
            inValue.idRubrica = idRubrica
            inValue.idUtente = idUtente
            inValue.filtroRicerca = filtroRicerca
            ' valore is sent as typed. An empty String and Nothing are distinct and both pass
            ' through.
            inValue.valore = valore
            Dim retVal As FenbeNorWS.CalriTec.SearchContatcsResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SearchContatcs(inValue)
            Return retVal.SearchContatcsResult
        End Function
        
        ''' <summary>
        ''' Message form of SolutionDOC_FullTextSearch. The request holds the credentials and a
        ''' criteria object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SolutionDOC_FullTextSearch(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchRequest) As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.SolutionDOC_FullTextSearch
            Return MyBase.Channel.SolutionDOC_FullTextSearch(request)
        End Function
        
        ''' <summary>
        ''' The criteria object goes as given, and a typed FullTextSearchResponse comes back rather
        ''' than a DataSet.
        ''' </summary>
        Public Function SolutionDOC_FullTextSearch(ByVal username As String, ByVal password() As Byte, ByVal criteria As FenbeNorWS.CalriTec.FullTextSearchCriteria) As FenbeNorWS.CalriTec.FullTextSearchResponse
            Dim inValue As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchRequest = New FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchRequest()
            inValue.username = username
            inValue.password = password
            ' criteria is an object reference put into the request. A Nothing criteria is sent as
            ' Nothing, with no check here.
            inValue.criteria = criteria
            Dim retVal As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).SolutionDOC_FullTextSearch(inValue)
            Return retVal.SolutionDOC_FullTextSearchResult
        End Function
        
        ''' <summary>
        ''' Message form of AggiungiNuovaNotaDocumento. The request holds the note text and one
        ''' document id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AggiungiNuovaNotaDocumento(ByVal request As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoRequest) As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.AggiungiNuovaNotaDocumento
            Return MyBase.Channel.AggiungiNuovaNotaDocumento(request)
        End Function
        
        ''' <summary>
        ''' IdDocumentiConservato is a single Long despite the plural name. The result is an untyped
        ''' Object().
        ''' </summary>
        Public Function AggiungiNuovaNotaDocumento(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal TestoNota As String, ByVal IdDocumentiConservato As Long) As Object()
            Dim inValue As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoRequest = New FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.TestoNota = TestoNota
            ' A Long id above 2,147,483,647 fits here, for example 3,000,000,000.
            inValue.IdDocumentiConservato = IdDocumentiConservato
            Dim retVal As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).AggiungiNuovaNotaDocumento(inValue)
            Return retVal.AggiungiNuovaNotaDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of InviaMail. The request holds the sender, the recipients, the subject,
        ''' the body and flags.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InviaMail(ByVal request As FenbeNorWS.CalriTec.InviaMailRequest) As FenbeNorWS.CalriTec.InviaMailResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.InviaMail
            Return MyBase.Channel.InviaMail(request)
        End Function
        
        ''' <summary>
        ''' From, To and BCC are single Strings, and any list format inside them is not defined
        ''' here. BodyType is an Integer whose values are not checked here. pathFileZipAllegati is
        ''' only text; this client reads no attachment file.
        ''' </summary>
        Public Function InviaMail(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal From As String, ByVal [To] As String, ByVal BCC As String, ByVal subject As String, ByVal BodyType As Integer, ByVal Body As String, ByVal MDNRequest As Boolean, ByVal pathFileZipAllegati As String) As String
            Dim inValue As FenbeNorWS.CalriTec.InviaMailRequest = New FenbeNorWS.CalriTec.InviaMailRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.From = From
            ' To is a keyword and needs brackets as a parameter name; as a member after the dot it
            ' does not.
            inValue.To = [To]
            inValue.BCC = BCC
            inValue.subject = subject
            ' BodyType is an Integer copied as is. No named constants for its values exist in this
            ' class.
            inValue.BodyType = BodyType
            inValue.Body = Body
            ' MDNRequest is a Boolean sent as given. Nothing here waits for or reads any receipt.
            inValue.MDNRequest = MDNRequest
            inValue.pathFileZipAllegati = pathFileZipAllegati
            Dim retVal As FenbeNorWS.CalriTec.InviaMailResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).InviaMail(inValue)
            Return retVal.InviaMailResult
        End Function
        
        ''' <summary>
        ''' Message form of InviaMailById. The request holds the recipients, the text and the ids of
        ''' the documents to send.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InviaMailById(ByVal request As FenbeNorWS.CalriTec.InviaMailByIdRequest) As FenbeNorWS.CalriTec.InviaMailByIdResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.InviaMailById
            Return MyBase.Channel.InviaMailById(request)
        End Function
        
        ''' <summary>
        ''' Three recipient Strings in a row (Destinatari, DestinatariCopia,
        ''' DestinatariCopiaNascosta), then Oggetto and Messaggio, then two Booleans. Positional
        ''' mistakes compile, so named arguments are the sure form. The documents go by id as a Long
        ''' array, not as bytes.
        ''' </summary>
        Public Function InviaMailById(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal Destinatari As String, ByVal DestinatariCopia As String, ByVal DestinatariCopiaNascosta As String, ByVal Oggetto As String, ByVal Messaggio As String, ByVal IsMessaggioHMTL As Boolean, ByVal ConfermaLettura As Boolean, ByVal IdDocumentiConservati() As Long) As String
            Dim inValue As FenbeNorWS.CalriTec.InviaMailByIdRequest = New FenbeNorWS.CalriTec.InviaMailByIdRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.Destinatari = Destinatari
            inValue.DestinatariCopia = DestinatariCopia
            inValue.DestinatariCopiaNascosta = DestinatariCopiaNascosta
            inValue.Oggetto = Oggetto
            inValue.Messaggio = Messaggio
            inValue.IsMessaggioHMTL = IsMessaggioHMTL
            inValue.ConfermaLettura = ConfermaLettura
            ' IdDocumentiConservati goes as Long(). An empty array and Nothing are both sent as
            ' given.
            inValue.IdDocumentiConservati = IdDocumentiConservati
            Dim retVal As FenbeNorWS.CalriTec.InviaMailByIdResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).InviaMailById(inValue)
            Return retVal.InviaMailByIdResult
        End Function
        
        ''' <summary>
        ''' Message form of CreatePathFileZipMail. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePathFileZipMail(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipMailRequest) As FenbeNorWS.CalriTec.CreatePathFileZipMailResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreatePathFileZipMail
            Return MyBase.Channel.CreatePathFileZipMail(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, which this client does not keep for later calls.
        ''' </summary>
        Public Function CreatePathFileZipMail(ByVal Alias_Utente As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.CreatePathFileZipMailRequest = New FenbeNorWS.CalriTec.CreatePathFileZipMailRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.CreatePathFileZipMailResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreatePathFileZipMail(inValue)
            Return retVal.CreatePathFileZipMailResult
        End Function
        
        ''' <summary>
        ''' Message form of CreatePathFileZipMailDocumento. The request holds one document id as
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePathFileZipMailDocumento(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoRequest) As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreatePathFileZipMailDocumento
            Return MyBase.Channel.CreatePathFileZipMailDocumento(request)
        End Function
        
        ''' <summary>
        ''' idDocumento is a String here, not a Long as in InviaMailById.
        ''' </summary>
        Public Function CreatePathFileZipMailDocumento(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal idDocumento As String) As String
            Dim inValue As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoRequest = New FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.idDocumento = idDocumento
            Dim retVal As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreatePathFileZipMailDocumento(inValue)
            ' The String answer is returned unchanged. Nothing here stores it for a later
            ' InviaMail call.
            Return retVal.CreatePathFileZipMailDocumentoResult
        End Function
        
        ''' <summary>
        ''' Message form of ConvertDocumentXML. The request holds a path, a model id, a target
        ''' extension and a cleanup flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ConvertDocumentXML(ByVal request As FenbeNorWS.CalriTec.ConvertDocumentXMLRequest) As FenbeNorWS.CalriTec.ConvertDocumentXMLResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.ConvertDocumentXML
            Return MyBase.Channel.ConvertDocumentXML(request)
        End Function
        
        ''' <summary>
        ''' pathFileZipXMLDocument is text only and this client never opens it. The converted
        ''' document comes back as one Byte(), so the binding's receive limit bounds its size.
        ''' </summary>
        Public Function ConvertDocumentXML(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal pathFileZipXMLDocument As String, ByVal idModello As String, ByVal estensioneTrasformazione As String, ByVal eliminaCartellaTemporanea As Boolean) As Byte()
            Dim inValue As FenbeNorWS.CalriTec.ConvertDocumentXMLRequest = New FenbeNorWS.CalriTec.ConvertDocumentXMLRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            inValue.pathFileZipXMLDocument = pathFileZipXMLDocument
            inValue.idModello = idModello
            inValue.estensioneTrasformazione = estensioneTrasformazione
            ' eliminaCartellaTemporanea is only a flag sent to the service. This client deletes
            ' nothing locally.
            inValue.eliminaCartellaTemporanea = eliminaCartellaTemporanea
            Dim retVal As FenbeNorWS.CalriTec.ConvertDocumentXMLResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).ConvertDocumentXML(inValue)
            Return retVal.ConvertDocumentXMLResult
        End Function
        
        ''' <summary>
        ''' Message form of CreatePathFileZipConvertDocumentXML. The request holds credentials only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePathFileZipConvertDocumentXML(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLRequest) As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CreatePathFileZipConvertDocumentXML
            Return MyBase.Channel.CreatePathFileZipConvertDocumentXML(request)
        End Function
        
        ''' <summary>
        ''' Returns a String that ConvertDocumentXML can take as pathFileZipXMLDocument; this client
        ''' does not link the two calls.
        ''' </summary>
        Public Function CreatePathFileZipConvertDocumentXML(ByVal Alias_Utente As String, ByVal Password() As Byte) As String
            Dim inValue As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLRequest = New FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            Dim retVal As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CreatePathFileZipConvertDocumentXML(inValue)
            Return retVal.CreatePathFileZipConvertDocumentXMLResult
        End Function
        
        ''' <summary>
        ''' Message form of CompilaScript. The request holds the source text and its compile
        ''' settings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CompilaScript(ByVal request As FenbeNorWS.CalriTec.CompilaScriptRequest) As FenbeNorWS.CalriTec.CompilaScriptResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.CompilaScript
            Return MyBase.Channel.CompilaScript(request)
        End Function
        
        ''' <summary>
        ''' Four Strings in a row (script, riferimenti, nomeAssembly, linguaggio). Nothing here
        ''' checks the language name or the reference list format.
        ''' </summary>
        Public Function CompilaScript(ByVal Alias_Utente As String, ByVal Password() As Byte, ByVal script As String, ByVal riferimenti As String, ByVal nomeAssembly As String, ByVal linguaggio As String) As String
            Dim inValue As FenbeNorWS.CalriTec.CompilaScriptRequest = New FenbeNorWS.CalriTec.CompilaScriptRequest()
            inValue.Alias_Utente = Alias_Utente
            inValue.Password = Password
            ' script is the full source text in one String, so its size counts toward the request
            ' message limit. Nothing here reads it from a file.
            inValue.script = script
            inValue.riferimenti = riferimenti
            inValue.nomeAssembly = nomeAssembly
            inValue.linguaggio = linguaggio
            Dim retVal As FenbeNorWS.CalriTec.CompilaScriptResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).CompilaScript(inValue)
            Return retVal.CompilaScriptResult
        End Function
        
        ''' <summary>
        ''' Message form of EseguiScriptCompletamentoAutomaticoIndici. The request holds the type
        ''' id, ten indexes, the full text, the year and the notes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EseguiScriptCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.EseguiScriptCompletamentoAutomaticoIndici
            Return MyBase.Channel.EseguiScriptCompletamentoAutomaticoIndici(request)
        End Function
        
        ''' <summary>
        ''' Indice1 to Indice10 map one-for-one to the request fields of the same number, then
        ''' FullText, AnnoArchiviazione and Note follow. All are Strings, so an argument in the
        ''' wrong position compiles and lands in the wrong field.
        ''' </summary>
        Public Function EseguiScriptCompletamentoAutomaticoIndici(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdTipologia As String, ByVal Indice1 As String, ByVal Indice2 As String, ByVal Indice3 As String, ByVal Indice4 As String, ByVal Indice5 As String, ByVal Indice6 As String, ByVal Indice7 As String, ByVal Indice8 As String, ByVal Indice9 As String, ByVal Indice10 As String, ByVal FullText As String, ByVal AnnoArchiviazione As String, ByVal Note As String) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciRequest = New FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' IdTipologia comes first, before the ten indexes. A positional call that leaves it
            ' out shifts every later value by one field.
            inValue.IdTipologia = IdTipologia
            inValue.Indice1 = Indice1
            inValue.Indice2 = Indice2
            inValue.Indice3 = Indice3
            inValue.Indice4 = Indice4
            inValue.Indice5 = Indice5
            inValue.Indice6 = Indice6
            inValue.Indice7 = Indice7
            inValue.Indice8 = Indice8
            inValue.Indice9 = Indice9
            inValue.Indice10 = Indice10
            inValue.FullText = FullText
            inValue.AnnoArchiviazione = AnnoArchiviazione
            ' Note is the last String. An argument list that is one short leaves it unassigned
            ' only if the caller names the arguments, since every parameter here is required.
            inValue.Note = Note
            Dim retVal As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).EseguiScriptCompletamentoAutomaticoIndici(inValue)
            Return retVal.EseguiScriptCompletamentoAutomaticoIndiciResult
        End Function
        
        ''' <summary>
        ''' Message form of EseguiScriptControlloConservazione. The request holds a script
        ''' identifier and a job id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EseguiScriptControlloConservazione(ByVal request As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneRequest) As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.EseguiScriptControlloConservazione
            Return MyBase.Channel.EseguiScriptControlloConservazione(request)
        End Function
        
        ''' <summary>
        ''' IdLavoro is a String here but a Long in EseguiControlloPreVersamento.
        ''' </summary>
        Public Function EseguiScriptControlloConservazione(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdentificativoScript As String, ByVal IdLavoro As String) As String
            Dim inValue As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneRequest = New FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.IdentificativoScript = IdentificativoScript
            ' Under Option Strict Off a Long job id converts to text here, so the same value can
            ' serve both operations; 123 arrives as "123".
            inValue.IdLavoro = IdLavoro
            Dim retVal As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).EseguiScriptControlloConservazione(inValue)
            Return retVal.EseguiScriptControlloConservazioneResult
        End Function
        
        ''' <summary>
        ''' Message form of EseguiControlloPreVersamento. The request holds one Long job id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EseguiControlloPreVersamento(ByVal request As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoRequest) As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoResponse Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.EseguiControlloPreVersamento
            Return MyBase.Channel.EseguiControlloPreVersamento(request)
        End Function
        
        ''' <summary>
        ''' IdLavoro is a Long here. Returns a typed WSResponseControlloPreVersamento, not text.
        ''' </summary>
        Public Function EseguiControlloPreVersamento(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal IdLavoro As Long) As WSResponseControlloPreVersamento
            Dim inValue As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoRequest = New FenbeNorWS.CalriTec.EseguiControlloPreVersamentoRequest()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            ' A String job id passed positionally converts to Long under Option Strict Off and
            ' throws InvalidCastException when it is not numeric.
            inValue.IdLavoro = IdLavoro
            Dim retVal As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoResponse = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).EseguiControlloPreVersamento(inValue)
            ' The typed response object is returned as deserialized. Its members are defined by
            ' WSResponseControlloPreVersamento, not here.
            Return retVal.EseguiControlloPreVersamentoResult
        End Function
        
        ''' <summary>
        ''' A separate contract operation (GetStatoDocumentiArchiviati1) with its own request and
        ''' response types. It is not another form of GetStatoDocumentiArchiviati.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStatoDocumentiArchiviati1(ByVal request As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet) As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet1 Implements FenbeNorWS.CalriTec.Service_SolutionDocSoap.GetStatoDocumentiArchiviati1
            ' The channel member called is GetStatoDocumentiArchiviati1, which takes the _DataSet
            ' request type, so this never reaches the StatisticheArchivio operation.
            Return MyBase.Channel.GetStatoDocumentiArchiviati1(request)
        End Function
        
        ''' <summary>
        ''' Month and year are plain Integers, so they always carry a number and Nothing cannot be
        ''' sent; use GetStatoDocumentiArchiviati for a nullable filter. checkMantenimento and
        ''' mostraAvvisi are adjacent Booleans that a swapped call would not expose. The result is
        ''' an untyped DataSet whose tables and columns come from the service.
        ''' </summary>
        Public Function GetStatoDocumentiArchiviati1(ByVal Alias_utente As String, ByVal Password() As Byte, ByVal idAzienda As Integer, ByVal mese As Integer, ByVal anno As Integer, ByVal checkMantenimento As Boolean, ByVal mostraAvvisi As Boolean) As System.Data.DataSet
            Dim inValue As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet = New FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet()
            inValue.Alias_utente = Alias_utente
            inValue.Password = Password
            inValue.idAzienda = idAzienda
            ' mese and anno of 0 go out as 0. Whether the service treats 0 as "all" is decided on
            ' its side.
            inValue.mese = mese
            inValue.anno = anno
            inValue.checkMantenimento = checkMantenimento
            inValue.mostraAvvisi = mostraAvvisi
            Dim retVal As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet1 = CType(Me,FenbeNorWS.CalriTec.Service_SolutionDocSoap).GetStatoDocumentiArchiviati1(inValue)
            ' The DataSet is read from the _DataSetResult member of the _DataSet1 response and
            ' returned as is.
            Return retVal.GetStatoDocumentiArchiviati_DataSetResult
        End Function
    End Class
End Namespace
