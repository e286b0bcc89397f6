' Declares the contract a WCF client channel uses to call the document service, with one interface
' method per SOAP operation, each identified by its Action URI. When a method is called, the
' channel serializes its arguments into a request, sends it, and deserializes the reply into the
' return type. Most methods take one request object and return its paired response type; a smaller
' set takes plain strings, integers or nothing and returns a string, number, object array or
' DataSet. No session requirement and no initiating or terminating operations are declared, so
' each method is an independent request-reply exchange. The endpoint configuration must name
' CalriTec.Service_SolutionDocSoap as its contract for this interface to bind.
Option Strict Off
Option Explicit On


Namespace CalriTec
    
    ''' <summary>
    ''' SOAP 1.1 contract of the document service, as ClientBase builds its channel from it. Every
    ''' operation uses the XmlSerializer format, like the wrapped request classes in this folder,
    ''' and names its SOAP action in http://tempuri.org/.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CalriTec.Service_SolutionDocSoap")>  _
    Public Interface Service_SolutionDocSoap
        
        ''' <summary>
        ''' Name sets the operation on the wire to GetStatoDocumentiArchiviati_StatisticheArchivio,
        ''' while the method keeps a shorter identifier because the last operation in the contract
        ''' shares that base name. ReplyAction "*" leaves the reply's action unconstrained.
        ''' SupportFaults lets the XmlSerializer read SOAP faults, so a server fault is raised as an
        ''' exception from the call. The Object() known type allows object arrays wherever the
        ''' schema permits any type. Each operation below repeats these three settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="GetStatoDocumentiArchiviati_StatisticheArchivio", Action:="http://tempuri.org/GetStatoDocumentiArchiviati_StatisticheArchivio", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatoDocumentiArchiviati(ByVal request As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio) As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_StatisticheArchivio1
        
        ''' <summary>
        ''' Sends an InvioSMSRequest under action InvioSMS and reads the reply into an
        ''' InvioSMSResponse. No Name is given, so the method identifier is also the operation name
        ''' in the contract description. Renaming the method therefore changes that name, even
        ''' though the Action string stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InvioSMS", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InvioSMS(ByVal request As FenbeNorWS.CalriTec.InvioSMSRequest) As FenbeNorWS.CalriTec.InvioSMSResponse
        
        ''' <summary>
        ''' One request object goes in and one response object comes out. The channel serializes
        ''' CreateSharedLinkRequest into the SOAP body and maps the reply body onto
        ''' CreateSharedLinkResponse. If the server answers with a SOAP fault, the call throws
        ''' instead of returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreateSharedLink", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreateSharedLink(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkRequest) As FenbeNorWS.CalriTec.CreateSharedLinkResponse
        
        ''' <summary>
        ''' This is the plain CreateSharedLinkInfo operation. The next declaration reuses the same
        ''' method name with a 1 suffix, and the two stay distinct only through their different
        ''' Action and request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreateSharedLinkInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreateSharedLinkInfo(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkInfoRequest) As FenbeNorWS.CalriTec.CreateSharedLinkInfoResponse
        
        ''' <summary>
        ''' In code the method is CreateSharedLinkInfo1, but Name and Action both carry
        ''' CreateSharedLinkInfoInvioMail, and the request and response types are named after it.
        ''' Each of the two CreateSharedLinkInfo methods accepts only its own request type, so the
        ''' compiler stops one from being sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="CreateSharedLinkInfoInvioMail", Action:="http://tempuri.org/CreateSharedLinkInfoInvioMail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreateSharedLinkInfo1(ByVal request As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail) As FenbeNorWS.CalriTec.CreateSharedLinkInfoInvioMail1
        
        ''' <summary>
        ''' The method name, the Action and both message types all use the name hc44. Keep them in
        ''' step if any is renamed, because the Action is sent verbatim in the SOAPAction header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/hc44", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function hc44(ByVal request As FenbeNorWS.CalriTec.hc44Request) As FenbeNorWS.CalriTec.hc44Response
        
        ''' <summary>
        ''' The Action URI goes out in the SOAPAction header of each SOAP 1.1 request, so it must
        ''' match the server's action for DistribuisciWebPart exactly. The method name is not what
        ''' the server sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DistribuisciWebPart", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function DistribuisciWebPart(ByVal request As FenbeNorWS.CalriTec.DistribuisciWebPartRequest) As FenbeNorWS.CalriTec.DistribuisciWebPartResponse
        
        ''' <summary>
        ''' GetLog follows the request-object pattern: any result is available only inside
        ''' GetLogResponse, which the caller reads after the call returns. A server fault throws
        ''' before any response object exists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLog", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetLog(ByVal request As FenbeNorWS.CalriTec.GetLogRequest) As FenbeNorWS.CalriTec.GetLogResponse
        
        ''' <summary>
        ''' This is the first of four PermessoCartellina operations, each an independent exchange
        ''' with its own types. The contract does not require ExistsPermessoCartellina to be called
        ''' before this one or before RemovePermessoCartellina.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddPermessoCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function AddPermessoCartellina(ByVal request As FenbeNorWS.CalriTec.AddPermessoCartellinaRequest) As FenbeNorWS.CalriTec.AddPermessoCartellinaResponse
        
        ''' <summary>
        ''' Carries SostPermessiRicorsivoCartellinaRequest under its own action. The declaration
        ''' fixes only the message shape and the action; whatever processing follows is done by the
        ''' server, not by the channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SostPermessiRicorsivoCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SostPermessiRicorsivoCartellina(ByVal request As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaRequest) As FenbeNorWS.CalriTec.SostPermessiRicorsivoCartellinaResponse
        
        ''' <summary>
        ''' The answer comes back as a full ExistsPermessoCartellinaResponse object rather than a
        ''' bare Boolean, so the caller must unwrap the value from that object after the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ExistsPermessoCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ExistsPermessoCartellina(ByVal request As FenbeNorWS.CalriTec.ExistsPermessoCartellinaRequest) As FenbeNorWS.CalriTec.ExistsPermessoCartellinaResponse
        
        ''' <summary>
        ''' RemovePermessoCartellina has its own request and response pair. Nothing in the contract
        ''' links it to AddPermessoCartellina, so each call travels as a separate SOAP exchange with
        ''' no shared state on the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RemovePermessoCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function RemovePermessoCartellina(ByVal request As FenbeNorWS.CalriTec.RemovePermessoCartellinaRequest) As FenbeNorWS.CalriTec.RemovePermessoCartellinaResponse
        
        ''' <summary>
        ''' Unlike most operations here, this one takes two plain strings instead of a request
        ''' object. The parameter names FileZip and hashFileZip therefore become the XML element
        ''' names in the request body, and renaming either parameter changes the message. The reply
        ''' is read as an object array, which is where the Object() known type applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Archiviazione_Internet_TOM_InfoDocumenti", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Archiviazione_Internet_TOM_InfoDocumenti(ByVal FileZip As String, ByVal hashFileZip As String) As Object()
        
        ''' <summary>
        ''' The request and response types wrap whatever this operation exchanges. The Action keeps
        ''' the upper-case SolutionDOC_ prefix exactly as written, since the string is sent
        ''' verbatim.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_EliminaFileFisicoSeConservato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_EliminaFileFisicoSeConservato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_EliminaFileFisicoSeConservatoResponse
        
        ''' <summary>
        ''' This is the base SolutionDOC_EliminaDocumento operation. The suffixed method on the next
        ''' declaration is a separate operation with its own action and types, not an overload that
        ''' WCF chooses between at run time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_EliminaDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_EliminaDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoResponse
        
        ''' <summary>
        ''' Name maps SolutionDOC_EliminaDocumento1 to the wire operation
        ''' SolutionDOC_EliminaDocumentoControllaPermessi. A WCF contract rejects two operations
        ''' with the same name, so the suffix keeps the method identifier unique while the message
        ''' uses the full name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionDOC_EliminaDocumentoControllaPermessi", Action:="http://tempuri.org/SolutionDOC_EliminaDocumentoControllaPermessi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_EliminaDocumento1(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi) As FenbeNorWS.CalriTec.SolutionDOC_EliminaDocumentoControllaPermessi1
        
        ''' <summary>
        ''' Distinct from SolutionDOC_SostituisciDocumento on the next declaration: each has its own
        ''' action and request type, so the compiler rejects passing one operation's request to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_SostituisciFileDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_SostituisciFileDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_SostituisciFileDocumentoResponse
        
        ''' <summary>
        ''' Request and response are typed for this operation alone. The XmlSerializer skips reply
        ''' elements it does not recognize, so extra fields sent by the server are lost silently
        ''' unless SolutionDOC_SostituisciDocumentoResponse declares them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_SostituisciDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_SostituisciDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_SostituisciDocumentoResponse
        
        ''' <summary>
        ''' This opens the SolutionDOC_ Allegato operations. Each one is a separate stateless
        ''' exchange, so the contract links one call to the next only through what the caller puts
        ''' into each request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_AggiungiAllegato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_AggiungiAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_AggiungiAllegatoResponse
        
        ''' <summary>
        ''' RimuoviAllegati and RimuoviTuttiAllegati use distinct request types. A request object
        ''' built for one cannot be sent through the other method, so the choice is fixed at compile
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_RimuoviAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_RimuoviAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_RimuoviAllegatiResponse
        
        ''' <summary>
        ''' Its own action separates this operation from SolutionDOC_RimuoviAllegati. The caller
        ''' selects between the two by which method it invokes, since each maps to a different
        ''' SOAPAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_RimuoviTuttiAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_RimuoviTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_RimuoviTuttiAllegatiResponse
        
        ''' <summary>
        ''' ModificaTitoloAllegato, ModificaNoteAllegato and ModificaAllegato each carry their own
        ''' action. Changing values through two of the narrower operations therefore costs two round
        ''' trips, each of which can fault on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_ModificaTitoloAllegato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_ModificaTitoloAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaTitoloAllegatoResponse
        
        ''' <summary>
        ''' Each call is a single round trip, with SolutionDOC_ModificaNoteAllegatoRequest going in
        ''' and the matching response coming out. A SOAP fault is raised to the caller rather than
        ''' returned inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_ModificaNoteAllegato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_ModificaNoteAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaNoteAllegatoResponse
        
        ''' <summary>
        ''' ModificaAllegato differs from the Titolo and Note operations above in both its action
        ''' and its request type. Switching to it means building a different request object, not
        ''' just calling another method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_ModificaAllegato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_ModificaAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ModificaAllegatoResponse
        
        ''' <summary>
        ''' AggiornaPercorsoAllegati frames its request under its own action. The signature fixes
        ''' only the shape of the message and leaves its effects to the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_AggiornaPercorsoAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_AggiornaPercorsoAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_AggiornaPercorsoAllegatiResponse
        
        ''' <summary>
        ''' Results arrive only inside SolutionDOC_GetAllegatiResponse, because the signature
        ''' returns nothing else. The caller reads every returned item from that object after the
        ''' call completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_GetAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_GetAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_GetAllegatiResponse
        
        ''' <summary>
        ''' Whatever ScaricaAllegato returns travels inside one SOAP reply, so its size is bounded
        ''' by the binding's maximum received message size. A reply larger than that limit makes the
        ''' call fail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_ScaricaAllegato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_ScaricaAllegato(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoRequest) As FenbeNorWS.CalriTec.SolutionDOC_ScaricaAllegatoResponse
        
        ''' <summary>
        ''' CopiaAllegati and CopiaTuttiAllegati are declared as two separate operations, each with
        ''' its own action, rather than as one operation with a mode switch in the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_CopiaAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_CopiaAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_CopiaAllegatiResponse
        
        ''' <summary>
        ''' Copies through SolutionDOC_CopiaTuttiAllegatiRequest. Like the other Tutti variants, it
        ''' exists as its own operation alongside the selective one, with an independent request and
        ''' response pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_CopiaTuttiAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_CopiaTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_CopiaTuttiAllegatiResponse
        
        ''' <summary>
        ''' SpostaAllegati uses its own action and types. As with the other Allegato calls, a fault
        ''' surfaces as an exception, and nothing is returned to inspect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_SpostaAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_SpostaAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_SpostaAllegatiResponse
        
        ''' <summary>
        ''' The contract declares no transaction flow across the Copia, Sposta and Rimuovi
        ''' operations. A client sequence of several calls can therefore stop midway if one of them
        ''' faults, leaving the earlier calls in effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_SpostaTuttiAllegati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_SpostaTuttiAllegati(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiRequest) As FenbeNorWS.CalriTec.SolutionDOC_SpostaTuttiAllegatiResponse
        
        ''' <summary>
        ''' GetVersioniDocumento and SolutionDoc_DownloadVersioneDocumento are separate calls. The
        ''' caller connects them only through data it copies from one response into the next
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_GetVersioniDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_GetVersioniDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDOC_GetVersioniDocumentoResponse
        
        ''' <summary>
        ''' The Action uses SolutionDoc_ with lower-case "oc", unlike the SolutionDOC_ operations
        ''' around it. The string is sent verbatim, so this exact casing must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDoc_DownloadVersioneDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDoc_DownloadVersioneDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDoc_DownloadVersioneDocumentoResponse
        
        ''' <summary>
        ''' Takes two complex parameters rather than one request wrapper, so the body carries
        ''' elements named login and request holding the serialized WebServiceLogin and
        ''' DocumentsDigitalSignatureRequest. The reply is a bare String, and the caller must
        ''' interpret whatever that text holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_FirmaDocumentoConservato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_FirmaDocumentoConservato(ByVal login As WebServiceLogin, ByVal request As DocumentsDigitalSignatureRequest) As String
        
        ''' <summary>
        ''' SolutionDOC_DatiInstallazione needs only its request object. No separate setup operation
        ''' is declared to precede it, and its result is read from the response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_DatiInstallazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_DatiInstallazione(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneRequest) As FenbeNorWS.CalriTec.SolutionDOC_DatiInstallazioneResponse
        
        ''' <summary>
        ''' This is the first of five Queue_ operations. They are declared as independent
        ''' request-reply calls without IsInitiating or IsTerminating, so any order the server
        ''' expects among them must be kept by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Queue_Initializing", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Queue_Initializing(ByVal request As FenbeNorWS.CalriTec.Queue_InitializingRequest) As FenbeNorWS.CalriTec.Queue_InitializingResponse
        
        ''' <summary>
        ''' Queue_Transferring carries its own request type. The Locale variant two declarations
        ''' down has a different action and different types, even though the names differ only by
        ''' that suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Queue_Transferring", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Queue_Transferring(ByVal request As FenbeNorWS.CalriTec.Queue_TransferringRequest) As FenbeNorWS.CalriTec.Queue_TransferringResponse
        
        ''' <summary>
        ''' Queue_Archiving is one SOAP exchange per call. A server fault raised here throws from
        ''' the method, and no partial response is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Queue_Archiving", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Queue_Archiving(ByVal request As FenbeNorWS.CalriTec.Queue_ArchivingRequest) As FenbeNorWS.CalriTec.Queue_ArchivingResponse
        
        ''' <summary>
        ''' This is the Locale counterpart of Queue_Transferring, with a separate action. Calling
        ''' the wrong one sends a different SOAPAction and a different request shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Queue_TransferringLocale", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Queue_TransferringLocale(ByVal request As FenbeNorWS.CalriTec.Queue_TransferringLocaleRequest) As FenbeNorWS.CalriTec.Queue_TransferringLocaleResponse
        
        ''' <summary>
        ''' Queue_DeleteProcess closes the Queue_ group. As with the others, a server fault arrives
        ''' as an exception thrown from this call rather than as data inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Queue_DeleteProcess", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Queue_DeleteProcess(ByVal request As FenbeNorWS.CalriTec.Queue_DeleteProcessRequest) As FenbeNorWS.CalriTec.Queue_DeleteProcessResponse
        
        ''' <summary>
        ''' The result is returned inside GetGruppiUtenteResponse. The contract declares no separate
        ''' credential parameter, so identity comes from the request contents or from the binding's
        ''' security settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetGruppiUtente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetGruppiUtente(ByVal request As FenbeNorWS.CalriTec.GetGruppiUtenteRequest) As FenbeNorWS.CalriTec.GetGruppiUtenteResponse
        
        ''' <summary>
        ''' The signature has no argument besides the request object. Whatever the server needs to
        ''' pick the profile must travel inside GetCurrentUserProfileRequest or in the channel's
        ''' credentials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCurrentUserProfile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetCurrentUserProfile(ByVal request As FenbeNorWS.CalriTec.GetCurrentUserProfileRequest) As FenbeNorWS.CalriTec.GetCurrentUserProfileResponse
        
        ''' <summary>
        ''' Takes no parameters and returns a Short, so the reply element is read as a 16-bit
        ''' integer. A value outside -32768 to 32767, or non-numeric text, makes deserialization
        ''' fail and the call throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDoc_Contatto", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDoc_Contatto() As Short
        
        ''' <summary>
        ''' Takes no input. The result comes back as plain text in the return element, with no
        ''' wrapper type, so any format inside it is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SerialNumber", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SerialNumber() As String
        
        ''' <summary>
        ''' Has the same parameterless, string-returning shape as SerialNumber. The request body is
        ''' just an empty wrapper element named after the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CodePartner", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CodePartner() As String
        
        ''' <summary>
        ''' SDForEasy takes nothing and returns a String. Any value encoded in that text has to be
        ''' parsed by the caller, because the contract gives it no further type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SDForEasy", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SDForEasy() As String
        
        ''' <summary>
        ''' SDFullText mirrors SDForEasy: no arguments and a single string reply, sent under its own
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SDFullText", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SDFullText() As String
        
        ''' <summary>
        ''' Takes a single string, pathXml, which is sent as an element of that name, and returns a
        ''' single string. Renaming the parameter would rename the element the server reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Archiviazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Archiviazione(ByVal pathXml As String) As String
        
        ''' <summary>
        ''' Takes the same input as SolutionDOC_Archiviazione but returns Object(). The
        ''' XmlSerializer builds the array element by element, so the caller must check each
        ''' element's runtime type before casting it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Archiviazione_InfoDocumenti", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Archiviazione_InfoDocumenti(ByVal pathXml As String) As Object()
        
        ''' <summary>
        ''' Sends two Int32 values and an Int32 array. The array is written as a sequence of child
        ''' elements under Tipologie, so three entries become three int elements, and the answer
        ''' comes back as a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Archiviazione_Possibile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Archiviazione_Possibile(ByVal Id_Azienda As Integer, ByVal Id_Utente As Integer, ByVal Tipologie() As Integer) As String
        
        ''' <summary>
        ''' Now_Server returns a String, not a DateTime. Converting it to a date, including its
        ''' culture and time zone, is left entirely to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Now_Server", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Now_Server() As String
        
        ''' <summary>
        ''' The parameter to is written [to] because To is a VB keyword. The brackets are not part
        ''' of the name, so the request elements are still called from and to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Email", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Email(ByVal from As String, ByVal [to] As String) As String
        
        ''' <summary>
        ''' Returns a DataSet, which is read through the DataSet's own XML serialization of schema
        ''' plus data. Its tables and columns are rebuilt on the client from whatever the server
        ''' sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InformazioniKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InformazioniKey() As System.Data.DataSet
        
        ''' <summary>
        ''' ArchivioDocumento takes no arguments and returns text. The neighbouring
        ''' ArchiviatoDocumento has a similar name but is a separate operation that takes a count.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchivioDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ArchivioDocumento() As String
        
        ''' <summary>
        ''' numeroDocumentiArchiviati is sent as an xs:int element, so values beyond the Int32 range
        ''' cannot be passed. The reply is a plain string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchiviatoDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ArchiviatoDocumento(ByVal numeroDocumentiArchiviati As Integer) As String
        
        ''' <summary>
        ''' This opens the Pdfcreator_ group, spelled with a lower-case "c", and its action strings
        ''' must keep that casing. This first operation uses Pdfcreator_CheckUtenteRequest and the
        ''' matching response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_CheckUtente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_CheckUtente(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteRequest) As FenbeNorWS.CalriTec.Pdfcreator_CheckUtenteResponse
        
        ''' <summary>
        ''' The result comes back inside Pdfcreator_GetAziendeUtenteResponse. The SolutionScan_
        ''' group declares an operation with the same suffix, but with separate types, so objects
        ''' from one group cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetAziendeUtente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetAziendeUtente(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetAziendeUtenteResponse
        
        ''' <summary>
        ''' As with each request-object operation, reply elements the XmlSerializer does not
        ''' recognize are skipped. A server that adds fields to this response therefore does not
        ''' break the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetTipologie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetTipologie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetTipologieResponse
        
        ''' <summary>
        ''' Returns a response object rather than a bare number, unlike the parameterless operations
        ''' that return a String or Short. The caller must unwrap the value from that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetNumeroTipologie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetNumeroTipologie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetNumeroTipologieResponse
        
        ''' <summary>
        ''' Pdfcreator_GetIndiciTipologia has a SolutionScan_ twin with separate actions and types.
        ''' A client moving between the two groups must rebuild its request objects as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetIndiciTipologia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetIndiciTipologia(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetIndiciTipologiaResponse
        
        ''' <summary>
        ''' Pdfcreator_GetCartellineRoot and its Impaginate variant below are separate operations.
        ''' The Impaginate one has its own request type, so switching between them means building a
        ''' different request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetCartellineRoot", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetCartellineRoot(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootResponse
        
        ''' <summary>
        ''' This is the Impaginate variant of Pdfcreator_GetCartellineRoot, with its own action and
        ''' its own request and response pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetCartellineRootImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetCartellineRootImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineRootImpaginateResponse
        
        ''' <summary>
        ''' Pdfcreator_GetCartellineFiglie sends one request and receives one response under its own
        ''' action. A server fault is thrown from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetCartellineFiglie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetCartellineFiglie(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieResponse
        
        ''' <summary>
        ''' The plain-plus-Impaginate pairing repeats for Root, Figlie and Search, in both the
        ''' Pdfcreator_ and SolutionScan_ groups, each variant under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetCartellineFiglieImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetCartellineFiglieImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCartellineFiglieImpaginateResponse
        
        ''' <summary>
        ''' This is the search operation of the Pdfcreator_ group. A fault raised by the server
        ''' surfaces as an exception from this method rather than as data in the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_SearchCartelline", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_SearchCartelline(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineRequest) As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineResponse
        
        ''' <summary>
        ''' This is the Impaginate variant of Pdfcreator_SearchCartelline, carrying its own request
        ''' and response pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_SearchCartellineImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_SearchCartellineImpaginate(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateRequest) As FenbeNorWS.CalriTec.Pdfcreator_SearchCartellineImpaginateResponse
        
        ''' <summary>
        ''' This is the last Pdfcreator_ operation with a lower-case "c". The next group switches to
        ''' PdfCreator_, and each Action must keep the casing it is written with.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Pdfcreator_GetCodiceCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function Pdfcreator_GetCodiceCartellina(ByVal request As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaRequest) As FenbeNorWS.CalriTec.Pdfcreator_GetCodiceCartellinaResponse
        
        ''' <summary>
        ''' The PdfCreator_ group, with an upper-case "C", starts here. Its action strings are sent
        ''' verbatim with that casing, so they must not be aligned with the Pdfcreator_ spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetListDocLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetListDocLock(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockRequest) As FenbeNorWS.CalriTec.PdfCreator_GetListDocLockResponse
        
        ''' <summary>
        ''' PdfCreator_GetInfoDocument has a SolutionScan_GetInfoDocument twin later in the
        ''' contract. The names match after the prefix, but the two use separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetInfoDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetInfoDocument(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentRequest) As FenbeNorWS.CalriTec.PdfCreator_GetInfoDocumentResponse
        
        ''' <summary>
        ''' No Name is set, so renaming this method would rename the operation in the contract
        ''' description. The Action string would still be sent unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetCampiIndiceDoc", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetCampiIndiceDoc(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocRequest) As FenbeNorWS.CalriTec.PdfCreator_GetCampiIndiceDocResponse
        
        ''' <summary>
        ''' PdfCreator_AddCartellina sends a single request object. Unlike
        ''' SolutionScan_AddCartellina, this group has no second AddCartellina variant with a Name
        ''' override.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_AddCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_AddCartellina(ByVal request As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaRequest) As FenbeNorWS.CalriTec.PdfCreator_AddCartellinaResponse
        
        ''' <summary>
        ''' PdfCreator_GetStatoDocumento takes one round trip, and its result is read from the
        ''' response type once the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetStatoDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetStatoDocumento(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetStatoDocumentoResponse
        
        ''' <summary>
        ''' The result is returned inside a response object, not as a bare string the way
        ''' SolutionScan_GetIdTipologia returns its answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIdDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIdDocumento(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdDocumentoResponse
        
        ''' <summary>
        ''' PdfCreator_GetIdUtenteLock, like PdfCreator_GetListDocLock above, only moves request and
        ''' response objects. Both have SolutionScan_ twins with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIdUtenteLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIdUtenteLock(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdUtenteLockResponse
        
        ''' <summary>
        ''' PdfCreator_GetIndici and PdfCreator_GetIndiciLocale below are separate operations with
        ''' separate request types and actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIndici", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIndici(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciResponse
        
        ''' <summary>
        ''' This is the Locale variant of PdfCreator_GetIndici. It is sent under its own action and
        ''' cannot accept the non-Locale request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIndiciLocale", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIndiciLocale(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciLocaleResponse
        
        ''' <summary>
        ''' PdfCreator_GetIndiciCampo and PdfCreator_AddIndiceCampo below are separate exchanges,
        ''' and the contract enforces no order between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIndiciCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIndiciCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIndiciCampoResponse
        
        ''' <summary>
        ''' PdfCreator_AddIndiceCampo sends a request and receives a response. A server fault throws
        ''' from the call rather than returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_AddIndiceCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_AddIndiceCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_AddIndiceCampoResponse
        
        ''' <summary>
        ''' The result is returned inside a response object. The SolutionScan_ twin of this
        ''' operation uses a different type, so the two cannot share instances.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetIdDefinizioneCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetIdDefinizioneCampo(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoRequest) As FenbeNorWS.CalriTec.PdfCreator_GetIdDefinizioneCampoResponse
        
        ''' <summary>
        ''' SolutionScan_ has this operation plus a _Lookup variant, and the PdfCreator_ group has
        ''' no _Lookup counterpart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetInfoRinominaFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetInfoRinominaFile(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileRequest) As FenbeNorWS.CalriTec.PdfCreator_GetInfoRinominaFileResponse
        
        ''' <summary>
        ''' This is the last PdfCreator_ operation. GetCompletamentoAutomaticoIndici also appears in
        ''' the SolutionScan_ group under a separate action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PdfCreator_GetCompletamentoAutomaticoIndici", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function PdfCreator_GetCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.PdfCreator_GetCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' The SolutionScan_ group begins here. SolutionScan_GetNomiCartelline has no Pdfcreator_
        ''' or PdfCreator_ counterpart in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetNomiCartelline", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetNomiCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_GetNomiCartellineResponse
        
        ''' <summary>
        ''' SolutionScan_GetInfoRinominaFile and its _Lookup variant below each carry their own
        ''' action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetInfoRinominaFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetInfoRinominaFile(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFileResponse
        
        ''' <summary>
        ''' The underscore before Lookup is part of both the method name and the Action, and must be
        ''' kept in both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetInfoRinominaFile_Lookup", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetInfoRinominaFile_Lookup(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoRinominaFile_LookupResponse
        
        ''' <summary>
        ''' SolutionScan_GetInfoEspressioneCartellina is one exchange with its own request and
        ''' response pair, and a fault is raised as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetInfoEspressioneCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetInfoEspressioneCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoEspressioneCartellinaResponse
        
        ''' <summary>
        ''' This operation has the same shape as PdfCreator_GetIndici but a separate action and
        ''' separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIndici", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIndici(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciResponse
        
        ''' <summary>
        ''' This is the Locale variant of SolutionScan_GetIndici, sent under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIndiciLocale", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIndiciLocale(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciLocaleResponse
        
        ''' <summary>
        ''' SolutionScan_GetIndiciCampo reads its result from the response object after a single
        ''' round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIndiciCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIndiciCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciCampoResponse
        
        ''' <summary>
        ''' Nothing in the contract orders SolutionScan_AddIndiceCampo after
        ''' SolutionScan_GetIdDefinizioneCampo or SolutionScan_GetIndiciCampo; the caller decides
        ''' the sequence.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_AddIndiceCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_AddIndiceCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_AddIndiceCampoResponse
        
        ''' <summary>
        ''' The result of SolutionScan_GetIdDefinizioneCampo is read from its response object, not
        ''' returned as a bare value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIdDefinizioneCampo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIdDefinizioneCampo(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdDefinizioneCampoResponse
        
        ''' <summary>
        ''' Takes IdAzienda and NumeroTipologia as strings, not integers, so the caller formats them
        ''' as text. They are sent as elements with those exact names, and the answer is a bare
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIdTipologia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIdTipologia(ByVal IdAzienda As String, ByVal NumeroTipologia As String) As String
        
        ''' <summary>
        ''' SolutionScan_CheckUtente is the twin of Pdfcreator_CheckUtente, under a separate action
        ''' and with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_CheckUtente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_CheckUtente(ByVal request As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteRequest) As FenbeNorWS.CalriTec.SolutionScan_CheckUtenteResponse
        
        ''' <summary>
        ''' This is the SolutionScan_ twin of Pdfcreator_GetAziendeUtente. Its request type must
        ''' come from this group, not the Pdfcreator_ one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetAziendeUtente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetAziendeUtente(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteRequest) As FenbeNorWS.CalriTec.SolutionScan_GetAziendeUtenteResponse
        
        ''' <summary>
        ''' SolutionScan_GetTipologie takes one request and returns one response, and a server fault
        ''' throws from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetTipologie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetTipologie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetTipologieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetTipologieResponse
        
        ''' <summary>
        ''' SolutionScan_GetNumeroTipologie returns a response object, so any count inside it must
        ''' be unwrapped by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetNumeroTipologie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetNumeroTipologie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetNumeroTipologieResponse
        
        ''' <summary>
        ''' SolutionScan_GetIndiciTipologia sends its request under its own action, separate from
        ''' the Pdfcreator_ twin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIndiciTipologia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIndiciTipologia(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIndiciTipologiaResponse
        
        ''' <summary>
        ''' This is the plain Root operation. Its Impaginate variant follows with a different
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCartellineRoot", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCartellineRoot(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootResponse
        
        ''' <summary>
        ''' This is the Impaginate variant of SolutionScan_GetCartellineRoot, sent under its own
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCartellineRootImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCartellineRootImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineRootImpaginateResponse
        
        ''' <summary>
        ''' SolutionScan_GetCartellineFiglie is a single exchange with its own request and response
        ''' pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCartellineFiglie", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCartellineFiglie(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieResponse
        
        ''' <summary>
        ''' This is the Impaginate variant of SolutionScan_GetCartellineFiglie, with its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCartellineFiglieImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCartellineFiglieImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCartellineFiglieImpaginateResponse
        
        ''' <summary>
        ''' This is the search operation of the SolutionScan_ group. A server fault surfaces as an
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_SearchCartelline", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_SearchCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineResponse
        
        ''' <summary>
        ''' This is the Impaginate variant of SolutionScan_SearchCartelline, carrying a separate
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_SearchCartellineImpaginate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_SearchCartellineImpaginate(ByVal request As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateRequest) As FenbeNorWS.CalriTec.SolutionScan_SearchCartellineImpaginateResponse
        
        ''' <summary>
        ''' Takes no parameters and returns a String, so any number inside must be parsed by the
        ''' caller. A reply of "50", for example, still needs Integer.Parse before any arithmetic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetPagingSize", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetPagingSize() As String
        
        ''' <summary>
        ''' SolutionScan_GetElencoCartelline exists only in the SolutionScan_ group and has no
        ''' Pdfcreator_ twin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetElencoCartelline", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetElencoCartelline(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineRequest) As FenbeNorWS.CalriTec.SolutionScan_GetElencoCartellineResponse
        
        ''' <summary>
        ''' This is the twin of Pdfcreator_GetCodiceCartellina under a separate action and with
        ''' separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCodiceCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCodiceCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCodiceCartellinaResponse
        
        ''' <summary>
        ''' SolutionScan_GetListDocLock returns its result inside the response object after a single
        ''' round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetListDocLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetListDocLock(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockRequest) As FenbeNorWS.CalriTec.SolutionScan_GetListDocLockResponse
        
        ''' <summary>
        ''' SolutionScan_GetInfoDocument is the twin of PdfCreator_GetInfoDocument, with separate
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetInfoDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetInfoDocument(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoDocumentResponse
        
        ''' <summary>
        ''' SolutionScan_GetCampiIndiceDoc reads its result from the response object, and a fault
        ''' throws from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCampiIndiceDoc", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCampiIndiceDoc(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCampiIndiceDocResponse
        
        ''' <summary>
        ''' This is SolutionScan_AddCartellina. The next declaration is a second operation whose
        ''' method name differs only by a suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_AddCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_AddCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaResponse
        
        ''' <summary>
        ''' Name maps SolutionScan_AddCartellina1 to SolutionScan_AddCartellinaCodiceCartella, and
        ''' the request and response types follow that name. The suffix exists only because
        ''' operation names within a contract must be unique.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionScan_AddCartellinaCodiceCartella", Action:="http://tempuri.org/SolutionScan_AddCartellinaCodiceCartella", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_AddCartellina1(ByVal request As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella) As FenbeNorWS.CalriTec.SolutionScan_AddCartellinaCodiceCartella1
        
        ''' <summary>
        ''' SolutionScan_GetStatoDocumento takes one round trip, and its result is read from the
        ''' response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetStatoDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetStatoDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetStatoDocumentoResponse
        
        ''' <summary>
        ''' SolutionScan_GetIdDocumento returns a response object, unlike
        ''' SolutionScan_GetIdTipologia, which returns a bare string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIdDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIdDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdDocumentoResponse
        
        ''' <summary>
        ''' SolutionScan_GetIdUtenteLock has the same shape as its PdfCreator_ twin but is sent
        ''' under a separate action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIdUtenteLock", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIdUtenteLock(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdUtenteLockResponse
        
        ''' <summary>
        ''' SolutionScan_GetCompletamentoAutomaticoIndici is the twin of the PdfCreator_ operation,
        ''' with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetCompletamentoAutomaticoIndici", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.SolutionScan_GetCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' The spelling "Espessioni" appears in the method, the Action and both message types
        ''' alike. Changing it in one place only would break the match with the action the server
        ''' expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetIdentificatoriEspessioniPathCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetIdentificatoriEspessioniPathCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaRequest) As FenbeNorWS.CalriTec.SolutionScan_GetIdentificatoriEspessioniPathCartellinaResponse
        
        ''' <summary>
        ''' SolutionScan_GetDTDArchiviazione returns its result inside its response type after one
        ''' exchange.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetDTDArchiviazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetDTDArchiviazione(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneRequest) As FenbeNorWS.CalriTec.SolutionScan_GetDTDArchiviazioneResponse
        
        ''' <summary>
        ''' This is the last SolutionScan_ operation, with its own request and response pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionScan_GetInfoScriptCompletamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionScan_GetInfoScriptCompletamento(ByVal request As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoRequest) As FenbeNorWS.CalriTec.SolutionScan_GetInfoScriptCompletamentoResponse
        
        ''' <summary>
        ''' AddCartellinaByPath has no group prefix and is a separate operation from the
        ''' AddCartellina calls in either group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AddCartellinaByPath", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function AddCartellinaByPath(ByVal request As FenbeNorWS.CalriTec.AddCartellinaByPathRequest) As FenbeNorWS.CalriTec.AddCartellinaByPathResponse
        
        ''' <summary>
        ''' Takes a single string and returns a string. The element name messaggio comes from the
        ''' parameter name, so renaming the parameter changes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ScriviLog", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ScriviLog(ByVal messaggio As String) As String
        
        ''' <summary>
        ''' The SolutionDocRemoteClient_ group begins here. GetConfigurazioni and
        ''' GetConfigurazioniXML below are separate operations with separate response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetConfigurazioni", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetConfigurazioni(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniResponse
        
        ''' <summary>
        ''' This is the XML variant of SolutionDocRemoteClient_GetConfigurazioni, sent under its own
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetConfigurazioniXML", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetConfigurazioniXML(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetConfigurazioniXMLResponse
        
        ''' <summary>
        ''' SetPathRemoteClient and GetPathRemoteClient are two independent calls. The client-side
        ''' contract keeps no state between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_SetPathRemoteClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_SetPathRemoteClient(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetPathRemoteClientResponse
        
        ''' <summary>
        ''' This is the Get counterpart of SolutionDocRemoteClient_SetPathRemoteClient, a single
        ''' exchange with its own types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetPathRemoteClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetPathRemoteClient(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetPathRemoteClientResponse
        
        ''' <summary>
        ''' SolutionDocRemoteClient_SetDataScadenzaSC sends a request object and receives a response
        ''' in one round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_SetDataScadenzaSC", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_SetDataScadenzaSC(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_SetDataScadenzaSCResponse
        
        ''' <summary>
        ''' SolutionDocRemoteClient_CheckOutDocumentiConservati is followed by an InfoEsclusi
        ''' variant that uses a Name override.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_CheckOutDocumentiConservati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_CheckOutDocumentiConservati(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiResponse
        
        ''' <summary>
        ''' Name gives the wire operation
        ''' SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi, and the 1 suffix keeps
        ''' the method identifier unique.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi", Action:="http://tempuri.org/SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_CheckOutDocumentiConservati1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckOutDocumentiConservatiInfoEsclusi1
        
        ''' <summary>
        ''' Nothing in the contract requires this call to follow
        ''' SolutionDocRemoteClient_CheckOutDocumentiConservati; the order of calls is left to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_UnLockDocumentiCheckOut", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_UnLockDocumentiCheckOut(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UnLockDocumentiCheckOutResponse
        
        ''' <summary>
        ''' SolutionDocRemoteClient_CheckInDocumentiConservati has two further variants below,
        ''' suffixed 1 and 2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_CheckInDocumentiConservati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_CheckInDocumentiConservati(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiResponse
        
        ''' <summary>
        ''' This is the InfoEsclusi variant. The method carries suffix 1 and Name carries the full
        ''' operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi", Action:="http://tempuri.org/SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_CheckInDocumentiConservati1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoEsclusi1
        
        ''' <summary>
        ''' This is the InfoDocEsclusi variant. It gets suffix 2 because the plain method name and
        ''' the 1 suffix are already used by the check-in operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi", Action:="http://tempuri.org/SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_CheckInDocumentiConservati2(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_CheckInDocumentiConservatiInfoDocEsclusi1
        
        ''' <summary>
        ''' SolutionDocRemoteClient_GetElencoDocumentiRecupero is followed by a NomeFile variant
        ''' with its own types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoDocumentiRecupero", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoDocumentiRecupero(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoResponse
        
        ''' <summary>
        ''' This is the NomeFile variant, named on the wire through Name while the method carries a
        ''' 1 suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile", Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoDocumentiRecupero1(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiRecuperoNomeFile1
        
        ''' <summary>
        ''' SolutionDocRemoteClient_GetElencoDocumentiPaging returns its result inside the response
        ''' object after a single exchange.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoDocumentiPaging", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoDocumentiPaging(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiPagingResponse
        
        ''' <summary>
        ''' Whatever this operation returns travels inside one SOAP reply. A reply larger than the
        ''' binding's maximum received message size makes the call fail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_DownloadDocumentoRecuperato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_DownloadDocumentoRecuperato(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadDocumentoRecuperatoResponse
        
        ''' <summary>
        ''' SolutionDocRemoteClient_GetElencoDocumentiCartellina has a Tipologia variant below with
        ''' separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoDocumentiCartellina", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoDocumentiCartellina(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaResponse
        
        ''' <summary>
        ''' This is the Tipologia variant of SolutionDocRemoteClient_GetElencoDocumentiCartellina,
        ''' sent under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologia(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoDocumentiCartellinaTipologiaResponse
        
        ''' <summary>
        ''' SolutionDocRemoteClient_GetElencoRevisioniDocumento returns its result inside its
        ''' response type, and a fault throws.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_GetElencoRevisioniDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_GetElencoRevisioniDocumento(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_GetElencoRevisioniDocumentoResponse
        
        ''' <summary>
        ''' Like the other download operations, the reply is bounded by the binding's maximum
        ''' received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_DownloadPDFEmbedded", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_DownloadPDFEmbedded(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_DownloadPDFEmbeddedResponse
        
        ''' <summary>
        ''' The uploaded content travels inside the request body, so the whole request must fit
        ''' within the limits of both the binding and the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDocRemoteClient_UpLoadFilePDF", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDocRemoteClient_UpLoadFilePDF(ByVal request As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFRequest) As FenbeNorWS.CalriTec.SolutionDocRemoteClient_UpLoadFilePDFResponse
        
        ''' <summary>
        ''' Takes a request object, unlike the _TOM operations, which take the plain strings FileZip
        ''' and hashFileZip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Archiviazione_Internet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Archiviazione_Internet(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetRequest) As FenbeNorWS.CalriTec.SolutionDOC_Archiviazione_InternetResponse
        
        ''' <summary>
        ''' Takes a bare pathFile string, sent as an element of that name, and returns a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ControllaPermessi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ControllaPermessi(ByVal pathFile As String) As String
        
        ''' <summary>
        ''' Takes no parameters and returns a string, with no wrapper type on either side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreatePathFileZip", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreatePathFileZip() As String
        
        ''' <summary>
        ''' The contract does not order AppendChunk relative to CreatePathFileZip or
        ''' SolutionDOC_Archiviazione_Internet_TOM, so any sequence the server requires must be
        ''' followed by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AppendChunk", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function AppendChunk(ByVal request As FenbeNorWS.CalriTec.AppendChunkRequest) As FenbeNorWS.CalriTec.AppendChunkResponse
        
        ''' <summary>
        ''' Uses the same parameter names, FileZip and hashFileZip, as the _TOM_InfoDocumenti
        ''' operation, but returns a single string rather than Object().
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_Archiviazione_Internet_TOM", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_Archiviazione_Internet_TOM(ByVal FileZip As String, ByVal hashFileZip As String) As String
        
        ''' <summary>
        ''' Returns a Long read from an xs:long element. A non-numeric reply makes the call throw
        ''' during deserialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMaxRequestLength", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetMaxRequestLength() As Long
        
        ''' <summary>
        ''' Takes a single string, FilePath, and returns a string. The element name comes from the
        ''' parameter name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckFileHash", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CheckFileHash(ByVal FilePath As String) As String
        
        ''' <summary>
        ''' GetProtocollo returns its result inside GetProtocolloResponse after one round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetProtocollo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetProtocollo(ByVal request As FenbeNorWS.CalriTec.GetProtocolloRequest) As FenbeNorWS.CalriTec.GetProtocolloResponse
        
        ''' <summary>
        ''' GetElencoProtocolli is separate from GetProtocollo, with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetElencoProtocolli", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetElencoProtocolli(ByVal request As FenbeNorWS.CalriTec.GetElencoProtocolliRequest) As FenbeNorWS.CalriTec.GetElencoProtocolliResponse
        
        ''' <summary>
        ''' GetListaRubriche sends one request and receives one response, and a fault throws from
        ''' the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetListaRubriche", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetListaRubriche(ByVal request As FenbeNorWS.CalriTec.GetListaRubricheRequest) As FenbeNorWS.CalriTec.GetListaRubricheResponse
        
        ''' <summary>
        ''' SearchAccounts and SearchContatcs below are separate operations with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SearchAccounts", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SearchAccounts(ByVal request As FenbeNorWS.CalriTec.SearchAccountsRequest) As FenbeNorWS.CalriTec.SearchAccountsResponse
        
        ''' <summary>
        ''' The spelling "Contatcs" is shared by the method, the Action and both types, and must
        ''' stay consistent across all of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SearchContatcs", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SearchContatcs(ByVal request As FenbeNorWS.CalriTec.SearchContatcsRequest) As FenbeNorWS.CalriTec.SearchContatcsResponse
        
        ''' <summary>
        ''' SolutionDOC_FullTextSearch returns its results inside its response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SolutionDOC_FullTextSearch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function SolutionDOC_FullTextSearch(ByVal request As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchRequest) As FenbeNorWS.CalriTec.SolutionDOC_FullTextSearchResponse
        
        ''' <summary>
        ''' AggiungiNuovaNotaDocumento is a single exchange under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AggiungiNuovaNotaDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function AggiungiNuovaNotaDocumento(ByVal request As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoRequest) As FenbeNorWS.CalriTec.AggiungiNuovaNotaDocumentoResponse
        
        ''' <summary>
        ''' InviaMail and InviaMailById below are separate operations with separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InviaMail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InviaMail(ByVal request As FenbeNorWS.CalriTec.InviaMailRequest) As FenbeNorWS.CalriTec.InviaMailResponse
        
        ''' <summary>
        ''' This is the ById variant of InviaMail, sent under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InviaMailById", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function InviaMailById(ByVal request As FenbeNorWS.CalriTec.InviaMailByIdRequest) As FenbeNorWS.CalriTec.InviaMailByIdResponse
        
        ''' <summary>
        ''' CreatePathFileZipMail takes a request object, unlike the parameterless
        ''' CreatePathFileZip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreatePathFileZipMail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreatePathFileZipMail(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipMailRequest) As FenbeNorWS.CalriTec.CreatePathFileZipMailResponse
        
        ''' <summary>
        ''' This is the Documento variant of CreatePathFileZipMail, with separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreatePathFileZipMailDocumento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreatePathFileZipMailDocumento(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoRequest) As FenbeNorWS.CalriTec.CreatePathFileZipMailDocumentoResponse
        
        ''' <summary>
        ''' ConvertDocumentXML and CreatePathFileZipConvertDocumentXML below are separate calls, and
        ''' the contract enforces no order between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ConvertDocumentXML", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function ConvertDocumentXML(ByVal request As FenbeNorWS.CalriTec.ConvertDocumentXMLRequest) As FenbeNorWS.CalriTec.ConvertDocumentXMLResponse
        
        ''' <summary>
        ''' CreatePathFileZipConvertDocumentXML returns its result inside its response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreatePathFileZipConvertDocumentXML", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CreatePathFileZipConvertDocumentXML(ByVal request As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLRequest) As FenbeNorWS.CalriTec.CreatePathFileZipConvertDocumentXMLResponse
        
        ''' <summary>
        ''' CompilaScript sends one request and receives one response, and a fault throws from the
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CompilaScript", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function CompilaScript(ByVal request As FenbeNorWS.CalriTec.CompilaScriptRequest) As FenbeNorWS.CalriTec.CompilaScriptResponse
        
        ''' <summary>
        ''' EseguiScriptCompletamentoAutomaticoIndici is independent of CompilaScript, and the
        ''' contract does not require either to be called first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EseguiScriptCompletamentoAutomaticoIndici", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function EseguiScriptCompletamentoAutomaticoIndici(ByVal request As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciRequest) As FenbeNorWS.CalriTec.EseguiScriptCompletamentoAutomaticoIndiciResponse
        
        ''' <summary>
        ''' EseguiScriptControlloConservazione uses its own action and its own request and response
        ''' pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EseguiScriptControlloConservazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function EseguiScriptControlloConservazione(ByVal request As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneRequest) As FenbeNorWS.CalriTec.EseguiScriptControlloConservazioneResponse
        
        ''' <summary>
        ''' EseguiControlloPreVersamento is a single exchange with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EseguiControlloPreVersamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function EseguiControlloPreVersamento(ByVal request As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoRequest) As FenbeNorWS.CalriTec.EseguiControlloPreVersamentoResponse
        
        ''' <summary>
        ''' Name maps GetStatoDocumentiArchiviati1 to GetStatoDocumentiArchiviati_DataSet. It shares
        ''' its base method name with the _StatisticheArchivio operation at the top of the
        ''' interface, so callers pick between the two by request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="GetStatoDocumentiArchiviati_DataSet", Action:="http://tempuri.org/GetStatoDocumentiArchiviati_DataSet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function GetStatoDocumentiArchiviati1(ByVal request As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet) As FenbeNorWS.CalriTec.GetStatoDocumentiArchiviati_DataSet1
    End Interface
End Namespace
