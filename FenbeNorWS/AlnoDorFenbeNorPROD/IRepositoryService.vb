' Declares the WCF service contract that client code calls to reach the remote repository service.
' Each member maps one .NET method onto one SOAP operation through a fixed Action and ReplyAction
' string, and each declares the same typed error fault. A call goes from a channel or generated
' client built on this interface, over the endpoint whose configured contract matches the
' ConfigurationName, to the service, and the reply or fault comes back on the same request-reply
' exchange. That holds for the Sub operations too, since none of them is marked one-way. The
' operations come in families (PdV, RdV, RdAV, PdA, PdD, documents, antivirus queue, logs, users,
' Soggetti, Aziende, Tipologie, Lavori, webhook endpoints, permissions), and most paged lists have
' a Count twin that takes the same filters without PagingCriteria. No state is kept here, and the
' wire format is fixed by method names, parameter names and attribute strings, so renaming any of
' them changes the messages the service receives.
Option Strict On
Option Explicit On


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' Contract of the repository service that RepositoryServiceClient implements. Every operation
    ''' declares the service's RepositoryServiceErrorData fault, which reaches the caller as
    ''' FaultException(Of RepositoryServiceErrorData).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="AlnoDorFenbeNorPROD.IRepositoryService")>  _
    Public Interface IRepositoryService
        
        ''' <summary>
        ''' Takes no arguments and returns a RepositoryEntry array. The reply is deserialized as
        ''' sent, so a service answer with no entries can come back as Nothing or as an empty array,
        ''' and callers should check for Nothing before iterating. The Action string is what routes
        ''' the request on the service side, so it must stay identical to the service's. The method
        ''' name must also stay the same, because it names the request wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getRepositories", ReplyAction:="http://tempuri.org/IRepositoryService/getRepositoriesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getRepositoriesRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getRepositories() As FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryEntry()
        
        ''' <summary>
        ''' Looks up one repository by a String repositoryId that gets no client-side check. An
        ''' empty, Nothing or unknown id is judged only by the service. An error it reports arrives
        ''' as the typed fault, but only when the fault detail's name and namespace match the
        ''' FaultContract declared here. Otherwise WCF raises a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getRepositoryInfo", ReplyAction:="http://tempuri.org/IRepositoryService/getRepositoryInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getRepositoryInfoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getRepositoryInfo(ByVal repositoryId As String) As FenbeNorWS.AlnoDorFenbeNorPROD.repositoryInfo
        
        ''' <summary>
        ''' Sends a service address and a pair of credentials as ordinary String parameters in the
        ''' SOAP body. Any protection they get in transit comes from the binding's transport or
        ''' message security, not from this contract. The String reply is not typed further, so
        ''' callers must interpret its content themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/checkRemoteSign", ReplyAction:="http://tempuri.org/IRepositoryService/checkRemoteSignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/checkRemoteSignRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function checkRemoteSign(ByVal urlService As String, ByVal userNameFirma As String, ByVal passwordFirma As String) As String
        
        ''' <summary>
        ''' Takes no arguments and returns a String array handed back exactly as the service sent
        ''' it. The client applies no sorting, de-duplication or case folding, so comparisons
        ''' against it must handle case explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getReservedExtensions", ReplyAction:="http://tempuri.org/IRepositoryService/getReservedExtensionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getReservedExtensionsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getReservedExtensions() As String()
        
        ''' <summary>
        ''' Sends a property dictionary and a ContentStream together and returns a String array. The
        ''' dictionary values are typed Object, so each one is serialized with its runtime type.
        ''' Every value must therefore be a type the serializer knows, such as a primitive or a
        ''' declared known type. Any other type makes the call fail on the client during
        ''' serialization, before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/checkIndicePdV", ReplyAction:="http://tempuri.org/IRepositoryService/checkIndicePdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/checkIndicePdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function checkIndicePdV(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal contentStream As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream) As String()
        
        ''' <summary>
        ''' Carries the same Object-valued property dictionary as checkIndicePdV, with the same
        ''' known-type rule for its values, plus the target repositoryId, content, versioningState
        ''' and a policies array. For policies, Nothing and an empty array are serialized
        ''' differently (a null element versus an empty one), so the service can tell them apart.
        ''' The String result is the only output of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createDocument", ReplyAction:="http://tempuri.org/IRepositoryService/createDocumentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createDocumentRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createDocument(ByVal repositoryId As String, ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal contentStream As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream, ByVal versioningState As FenbeNorWS.AlnoDorFenbeNorPROD.VersioningState, ByVal policies As String()) As String
        
        ''' <summary>
        ''' Differs from createDocument in taking two path Strings instead of a ContentStream. Only
        ''' the path text travels in the message, so no file they name is uploaded by this call. The
        ''' service has to resolve pathFileZip and pathFolderEsito by itself. The properties
        ''' dictionary follows the same Object-value serialization rule as the other creation calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createDocumentLocal", ReplyAction:="http://tempuri.org/IRepositoryService/createDocumentLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createDocumentLocalRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createDocumentLocal(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal pathFileZip As String, ByVal pathFolderEsito As String) As String
        
        ''' <summary>
        ''' Pairs the property dictionary with a fileId String rather than content or a path. No
        ''' file bytes are part of this message, so whatever fileId refers to must already be known
        ''' to the service when the call arrives. The String result is returned unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/requestCreateDocumentFile", ReplyAction:="http://tempuri.org/IRepositoryService/requestCreateDocumentFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/requestCreateDocumentFileRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function requestCreateDocumentFile(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal fileId As String) As String
        
        ''' <summary>
        ''' Every filter after idAzienda is Nullable, so passing Nothing sends a null value instead
        ''' of a default. idAzienda is a plain Integer and cannot be left out: in VB, Nothing
        ''' converted to Integer is 0, and 0 is what gets sent. Date filters keep their DateTimeKind
        ''' in the serialized form, so local and UTC values are distinguishable to the service.
        ''' criteria selects the page.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdV(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As System.Nullable(Of Long), ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal annullato As System.Nullable(Of Boolean), ByVal rdvGenerato As System.Nullable(Of Boolean), ByVal conservato As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC()
        
        ''' <summary>
        ''' Same result type as getAllPdV, but the filters arrive as one FilterPdVParam object
        ''' instead of six separate Nullable arguments. Callers can switch between the two forms
        ''' without changing how they read the returned PdVSdC array. idAzienda is again a
        ''' non-nullable Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdVParam", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdVParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdVParamRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdVParam(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdVParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC()
        
        ''' <summary>
        ''' Takes exactly getAllPdV's arguments except criteria and returns a Long. A total that
        ''' matches the pages read with getAllPdV needs identical values in all eight filter
        ''' positions. For example, leaving annullato as Nothing in one call but False in the other
        ''' sends a null in one message and a false in the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdVCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdVCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdVCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdVCount(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As System.Nullable(Of Long), ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal annullato As System.Nullable(Of Boolean), ByVal rdvGenerato As System.Nullable(Of Boolean), ByVal conservato As System.Nullable(Of Boolean)) As Long
        
        ''' <summary>
        ''' Counterpart of getAllPdVParam without paging. Passing the same FilterPdVParam instance
        ''' to both calls keeps the count and the paged results on identical filters, because the
        ''' object is serialized the same way each time as long as it is not changed in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdVParamCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdVParamCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdVParamCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdVParamCount(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdVParam) As Long
        
        ''' <summary>
        ''' Returns one PdVSdC for a String id. The client does no check on idPdV, so an empty or
        ''' unknown id reaches the service as is and is answered there, either with a reply object
        ''' or with the declared fault. A Nothing reply must be handled by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC
        
        ''' <summary>
        ''' Lists what belongs to one PdV as a PdVPdDPreSdC array, keyed by the same idPdV String
        ''' used by getPdV. The client keeps the array in the order the service sent it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getPdVAttachments", ReplyAction:="http://tempuri.org/IRepositoryService/getPdVAttachmentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getPdVAttachmentsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getPdVAttachments(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVPdDPreSdC()
        
        ''' <summary>
        ''' Returns a ContentStream for one PdV, the same type that checkIndicePdV and
        ''' createDocument take as input. Its contents are deserialized in full before the method
        ''' returns, under whatever size quotas the configured binding sets for received messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportIndexPdV", ReplyAction:="http://tempuri.org/IRepositoryService/exportIndexPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportIndexPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportIndexPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream
        
        ''' <summary>
        ''' Selects a single attachment by idPdV plus a path String. The path is sent verbatim with
        ''' no normalization of separators, case or leading characters on the client, so it must
        ''' match the service's form exactly for the lookup to succeed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportPdVAttachment", ReplyAction:="http://tempuri.org/IRepositoryService/exportPdVAttachmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportPdVAttachmentRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportPdVAttachment(ByVal idPdV As String, ByVal path As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream
        
        ''' <summary>
        ''' Returns the RevisionChangeSdC history of one PdV. It uses the same element type as
        ''' getAllRevisionChangesDoc, so code that renders revision lists can serve both the PdV and
        ''' document forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getRevisionChangesPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getRevisionChangesPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getRevisionChangesPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getRevisionChangesPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.RevisionChangeSdC()
        
        ''' <summary>
        ''' Declared as a Sub but not as one-way, so the client still blocks for an empty reply. A
        ''' failure on the service side therefore reaches the caller as the declared fault rather
        ''' than being dropped. motivoAnnullamento is sent as given, including Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/cancelPdV", ReplyAction:="http://tempuri.org/IRepositoryService/cancelPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/cancelPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub cancelPdV(ByVal idPdV As String, ByVal motivoAnnullamento As String)
        
        ''' <summary>
        ''' Mirrors cancelPdV with a motivoRipristino text and the same blocking request-reply
        ''' exchange. The caller learns of success only through the absence of an exception, since
        ''' the operation returns no value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/recoverPdV", ReplyAction:="http://tempuri.org/IRepositoryService/recoverPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/recoverPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub recoverPdV(ByVal idPdV As String, ByVal motivoRipristino As String)
        
        ''' <summary>
        ''' Builds a report array for one setup and company from a ReportPdVRequestParam. idAzienda
        ''' is a non-nullable Integer here, so a company value must always be supplied, and Nothing
        ''' becomes 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getReportPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getReportPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getReportPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getReportPdV(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal reportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdVRequestParam) As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdVSdC()
        
        ''' <summary>
        ''' Unlike most list operations, idAzienda is Nullable here, while filterByUser is a
        ''' required Boolean that defaults to False if the caller passes Nothing. No Count operation
        ''' in this contract takes these arguments, so a total for paging cannot be fetched
        ''' alongside these results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPendingRequest", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPendingRequestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPendingRequestRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPendingRequest(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal requestParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPendingRequestParam, ByVal filterByUser As Boolean, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpSdC()
        
        ''' <summary>
        ''' Fetches a single QueueOpSdC by the String idRequest. That is the same key type that
        ''' deletePendingRequest and resetPendingRequest take, so one value can drive all three
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getPendingRequest", ReplyAction:="http://tempuri.org/IRepositoryService/getPendingRequestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getPendingRequestRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getPendingRequest(ByVal idRequest As String) As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpSdC
        
        ''' <summary>
        ''' Removes a pending request identified by idRequest and returns a String rather than
        ''' nothing. Unlike the Sub operations, the outcome text is available to the caller as well
        ''' as any fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/deletePendingRequest", ReplyAction:="http://tempuri.org/IRepositoryService/deletePendingRequestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/deletePendingRequestRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function deletePendingRequest(ByVal idRequest As String) As String
        
        ''' <summary>
        ''' Takes no arguments and returns the QueueOpTypeSdC array in the order the service sends
        ''' it. No paging or filtering is applied on either side of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getPendingOperationTypes", ReplyAction:="http://tempuri.org/IRepositoryService/getPendingOperationTypesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getPendingOperationTypesRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getPendingOperationTypes() As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpTypeSdC()
        
        ''' <summary>
        ''' forceReset is a plain Boolean, so it is always present in the message, and leaving it as
        ''' Nothing in VB sends False. The String result carries the service's answer for the reset
        ''' of idRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/resetPendingRequest", ReplyAction:="http://tempuri.org/IRepositoryService/resetPendingRequestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/resetPendingRequestRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function resetPendingRequest(ByVal idRequest As String, ByVal forceReset As Boolean) As String
        
        ''' <summary>
        ''' Returns a ContentStream keyed by idOperation, a String id distinct from idRequest in
        ''' name. The reply is deserialized completely before the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportOperationReport", ReplyAction:="http://tempuri.org/IRepositoryService/exportOperationReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportOperationReportRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportOperationReport(ByVal idOperation As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream
        
        ''' <summary>
        ''' Takes only a setup and a non-nullable Integer company and returns a String array. The
        ''' options-free form sits beside createRdVOptions, which adds a CreateRdVOptionsParam and
        ''' otherwise takes the same first two arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createRdV", ReplyAction:="http://tempuri.org/IRepositoryService/createRdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createRdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createRdV(ByVal idSetup As String, ByVal idAzienda As Integer) As String()
        
        ''' <summary>
        ''' Same arguments as createRdV plus a CreateRdVOptionsParam, with the same String array
        ''' result. If options is Nothing, a null element is sent, and what that means is decided
        ''' only by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createRdVOptions", ReplyAction:="http://tempuri.org/IRepositoryService/createRdVOptionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createRdVOptionsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createRdVOptions(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal options As FenbeNorWS.AlnoDorFenbeNorPROD.CreateRdVOptionsParam) As String()
        
        ''' <summary>
        ''' elencoIdPdV is a String array in which Nothing and an empty array reach the service as
        ''' different values, a null element versus an empty list. idAzienda and both dates are
        ''' Nullable, so each filter can be left unset by passing Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllRdV", ReplyAction:="http://tempuri.org/IRepositoryService/getAllRdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllRdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllRdV(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.RdVSdC()
        
        ''' <summary>
        ''' Same filters as getAllRdV without criteria, returning a Long. A total that matches the
        ''' pages of getAllRdV needs the same elencoIdPdV array, dates, company and idSoggettoRdC on
        ''' both calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllRdVCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllRdVCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllRdVCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllRdVCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String) As Long
        
        ''' <summary>
        ''' Returns the whole export as one Byte array in a single reply message. Its size is
        ''' bounded by the binding's maximum received message size and array-length reader quota,
        ''' and exceeding either makes the client raise an exception instead of returning partial
        ''' data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportRdV", ReplyAction:="http://tempuri.org/IRepositoryService/exportRdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportRdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportRdV(ByVal idRdV As String) As Byte()
        
        ''' <summary>
        ''' A Sub keyed by setup and a required Integer company. It still waits for an empty reply
        ''' because it is not one-way, so the caller sees any declared fault raised while unlocking.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/unlockRdVSchedule", ReplyAction:="http://tempuri.org/IRepositoryService/unlockRdVScheduleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/unlockRdVScheduleRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub unlockRdVSchedule(ByVal idSetup As String, ByVal idAzienda As Integer)
        
        ''' <summary>
        ''' Has the same argument list as getAllRdV, filters and paging included, but returns an
        ''' RdAVSdC array. The elencoIdPdV array again distinguishes Nothing from empty on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllRdAV", ReplyAction:="http://tempuri.org/IRepositoryService/getAllRdAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllRdAVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllRdAV(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.RdAVSdC()
        
        ''' <summary>
        ''' Mirrors getAllRdAV without criteria, but its last parameter is named idSoggettoFirma
        ''' rather than idSoggettoRdC. Parameter names become message element names, so each must
        ''' stay spelled exactly as here to match what the service reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllRdAVCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllRdAVCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllRdAVCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllRdAVCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoFirma As String) As Long
        
        ''' <summary>
        ''' Returns an RdAV export as a single Byte array keyed by idRdAV. The whole payload travels
        ''' in one reply under the same message-size quotas that apply to exportRdV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportRdAV", ReplyAction:="http://tempuri.org/IRepositoryService/exportRdAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportRdAVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportRdAV(ByVal idRdAV As String) As Byte()
        
        ''' <summary>
        ''' Keyed by idLavoro rather than setup and company, unlike createRdV, and returns a String
        ''' array. The same idLavoro value is what getLavoro and unlockPdASchedule take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createPdA", ReplyAction:="http://tempuri.org/IRepositoryService/createPdAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createPdARepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createPdA(ByVal idLavoro As String) As String()
        
        ''' <summary>
        ''' Adds a CreatePdAOptionsParam to createPdA's idLavoro argument and returns the same
        ''' String array type. Passing Nothing for options sends a null element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createPdAOptions", ReplyAction:="http://tempuri.org/IRepositoryService/createPdAOptionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createPdAOptionsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createPdAOptions(ByVal idLavoro As String, ByVal options As FenbeNorWS.AlnoDorFenbeNorPROD.CreatePdAOptionsParam) As String()
        
        ''' <summary>
        ''' Filters with a FilterPdAParam object and a Nullable company, and pages with criteria.
        ''' getAllPdACount takes the same first three arguments for the matching total.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdA", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdARepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdA(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdAParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdASdC()
        
        ''' <summary>
        ''' Counterpart of getAllPdA without paging. Reusing the same FilterPdAParam instance and
        ''' company value for both calls keeps the count consistent with the pages read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdACount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdACountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdACountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdACount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdAParam) As Long
        
        ''' <summary>
        ''' Returns a Nullable Date, so the reply can carry no date at all. Callers must test
        ''' HasValue first, because reading Value when it is empty throws InvalidOperationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/checkArchiviazionePdV", ReplyAction:="http://tempuri.org/IRepositoryService/checkArchiviazionePdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/checkArchiviazionePdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function checkArchiviazionePdV(ByVal idPdV As String) As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Takes idLavoro, like createPdA, whereas unlockRdVSchedule takes setup and company. As
        ''' with the other Subs, the client still blocks for a reply that is empty on success.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/unlockPdASchedule", ReplyAction:="http://tempuri.org/IRepositoryService/unlockPdAScheduleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/unlockPdAScheduleRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub unlockPdASchedule(ByVal idLavoro As String)
        
        ''' <summary>
        ''' Builds a ReportPdASdC array from a ReportPdARequestParam for a required Integer company.
        ''' It has the same shape as getReportPdV but different parameter and result types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getReportPdA", ReplyAction:="http://tempuri.org/IRepositoryService/getReportPdAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getReportPdARepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getReportPdA(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal reportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdARequestParam) As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdASdC()
        
        ''' <summary>
        ''' Parameter order starts with idSoggetto before idSetup and idAzienda, unlike most
        ''' operations here. Since all three are positional in the VB call, swapping the two Strings
        ''' compiles but sends the wrong values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getRemainingTimestamps", ReplyAction:="http://tempuri.org/IRepositoryService/getRemainingTimestampsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getRemainingTimestampsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getRemainingTimestamps(ByVal idSoggetto As String, ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer)) As FenbeNorWS.AlnoDorFenbeNorPROD.RemainingTimestampsSdC
        
        ''' <summary>
        ''' Takes a requesting UtenteSdC plus two arrays, one of PdV id Strings and one of
        ''' DocTipologiaSdC, and returns the result as a Byte array. Nothing and empty arrays are
        ''' serialized differently, and the reply is bounded by the binding's message-size quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createPdD", ReplyAction:="http://tempuri.org/IRepositoryService/createPdDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createPdDRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createPdD(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal elencoIdPdV() As String, ByVal elencoIdDoc() As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As Byte()
        
        ''' <summary>
        ''' Takes the same setup, company and requesting user as createPdD but describes the request
        ''' with one RequestPdDParam. It returns a PdDDownloadSdC object instead of raw bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createPdDInfo", ReplyAction:="http://tempuri.org/IRepositoryService/createPdDInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createPdDInfoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createPdDInfo(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal requestPdD As FenbeNorWS.AlnoDorFenbeNorPROD.RequestPdDParam) As FenbeNorWS.AlnoDorFenbeNorPROD.PdDDownloadSdC
        
        ''' <summary>
        ''' Lists PdD entries with a FilterPdDParam, a Nullable company and paging criteria. It
        ''' follows the same filter-object pattern as getAllPdA.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdD", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdDRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdD(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdDParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdDSdC()
        
        ''' <summary>
        ''' Counterpart of getAllPdD without criteria. It returns a Long total for the same
        ''' FilterPdDParam and company values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllPdDCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllPdDCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllPdDCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllPdDCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdDParam) As Long
        
        ''' <summary>
        ''' Takes a RequestMassivePdDParam instead of createPdDInfo's RequestPdDParam, and returns a
        ''' String instead of a download object. The rest of the arguments match createPdDInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/requestCreatePdD", ReplyAction:="http://tempuri.org/IRepositoryService/requestCreatePdDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/requestCreatePdDRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function requestCreatePdD(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal requestPdD As FenbeNorWS.AlnoDorFenbeNorPROD.RequestMassivePdDParam) As String
        
        ''' <summary>
        ''' Identifies the document by a DocTipologiaSdC object rather than a String id and returns
        ''' a ContentStream. The same DocTipologiaSdC type keys getDocumentChecks,
        ''' getDocumentAntivirusChecks and getAllRevisionChangesDoc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportDoc", ReplyAction:="http://tempuri.org/IRepositoryService/exportDocResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportDocRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream
        
        ''' <summary>
        ''' The String-id alternative to exportDoc. It needs neither setup nor company, so only the
        ''' id travels in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportDocById", ReplyAction:="http://tempuri.org/IRepositoryService/exportDocByIdResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportDocByIdRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportDocById(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream
        
        ''' <summary>
        ''' jsonQuery is a plain String that the client neither parses nor validates, so malformed
        ''' JSON still reaches the service and is rejected, if at all, only there. The String result
        ''' and the exportParam object complete the request, which also carries paging criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/exportSearchDoc", ReplyAction:="http://tempuri.org/IRepositoryService/exportSearchDocResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/exportSearchDocRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function exportSearchDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal jsonQuery As String, ByVal exportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ExportSearchDocParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As String
        
        ''' <summary>
        ''' Filters documents only by the jsonQuery String plus a Nullable company, and returns a
        ''' DocSdC array for the page chosen by criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllDocument", ReplyAction:="http://tempuri.org/IRepositoryService/getAllDocumentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllDocumentRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllDocument(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.DocSdC()
        
        ''' <summary>
        ''' Adds a FilterDocParam to getAllDocument's arguments. Both the JSON text and the filter
        ''' object travel in the same message, and the return type is the same DocSdC array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllDocumentParam", ReplyAction:="http://tempuri.org/IRepositoryService/getAllDocumentParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllDocumentParamRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllDocumentParam(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal searchParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterDocParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.DocSdC()
        
        ''' <summary>
        ''' Counterpart of getAllDocument without paging. The jsonQuery text must be identical,
        ''' character for character, to get a total for the same search, because the client sends it
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllDocumentCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllDocumentCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllDocumentCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllDocumentCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String) As Long
        
        ''' <summary>
        ''' Counterpart of getAllDocumentParam without criteria. It takes both the jsonQuery String
        ''' and the FilterDocParam, so both must match the paged call for the totals to agree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllDocumentParamCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllDocumentParamCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllDocumentParamCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllDocumentParamCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal searchParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterDocParam) As Long
        
        ''' <summary>
        ''' Returns the antivirus check history of one document, identified by a DocTipologiaSdC
        ''' object together with a required Integer company.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getDocumentAntivirusChecks", ReplyAction:="http://tempuri.org/IRepositoryService/getDocumentAntivirusChecksResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getDocumentAntivirusChecksRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getDocumentAntivirusChecks(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.DocAntivirusCheckSdC()
        
        ''' <summary>
        ''' Same key arguments as getDocumentAntivirusChecks but returns DocumentCheckSdC entries. A
        ''' caller showing both kinds of check makes two calls with the same idDoc object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getDocumentChecks", ReplyAction:="http://tempuri.org/IRepositoryService/getDocumentChecksResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getDocumentChecksRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getDocumentChecks(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.DocumentCheckSdC()
        
        ''' <summary>
        ''' Returns RevisionChangeSdC entries for a document keyed by a DocTipologiaSdC. It uses the
        ''' same element type as getRevisionChangesPdV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllRevisionChangesDoc", ReplyAction:="http://tempuri.org/IRepositoryService/getAllRevisionChangesDocResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllRevisionChangesDocRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllRevisionChangesDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.RevisionChangeSdC()
        
        ''' <summary>
        ''' stato is a free String filter with no enumeration on the client, so its spelling must
        ''' match the service's values exactly. idAzienda is Nullable, and criteria pages the
        ''' PdVAntivirusSdC results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueue", ReplyAction:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueueRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllAntiVirusQueue(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal stato As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC()
        
        ''' <summary>
        ''' Counterpart of getAllAntiVirusQueue without criteria. It returns a Long for the same
        ''' setup, company and stato values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueueCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueueCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllAntiVirusQueueCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllAntiVirusQueueCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal stato As String) As Long
        
        ''' <summary>
        ''' Returns the queue entry of one PdV as a single PdVAntivirusSdC. It uses the same type
        ''' that the queue list and addPdVToAntiVirusQueue return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAntiVirusElementFromPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getAntiVirusElementFromPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAntiVirusElementFromPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAntiVirusElementFromPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC
        
        ''' <summary>
        ''' Returns the PdVAntivirusSdC entry for the added PdV, so the caller receives the queued
        ''' element in the same call without a follow-up getAntiVirusElementFromPdV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/addPdVToAntiVirusQueue", ReplyAction:="http://tempuri.org/IRepositoryService/addPdVToAntiVirusQueueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/addPdVToAntiVirusQueueRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function addPdVToAntiVirusQueue(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC
        
        ''' <summary>
        ''' A Sub keyed by idPdV that still waits for an empty reply. Removing from the queue
        ''' returns no entry, unlike addPdVToAntiVirusQueue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/removePdVFromAntiVirusQueue", ReplyAction:="http://tempuri.org/IRepositoryService/removePdVFromAntiVirusQueueResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/removePdVFromAntiVirusQueueRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub removePdVFromAntiVirusQueue(ByVal idPdV As String)
        
        ''' <summary>
        ''' dataInizio and dataFine are plain Date values, not Nullable as elsewhere, so a range is
        ''' always sent. Passing Nothing in VB yields Date.MinValue, midnight on 1 January of year
        ''' 1, and that value is serialized as is. levelLog is a free String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLog", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLogRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLog(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal dataInizio As Date, ByVal dataFine As Date, ByVal levelLog As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LogSdC()
        
        ''' <summary>
        ''' Counterpart of getAllLog without paging. Both Date bounds are required here too, and the
        ''' same MinValue rule applies when Nothing is passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLogCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLogCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLogCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLogCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal dataInizio As Date, ByVal dataFine As Date, ByVal levelLog As String) As Long
        
        ''' <summary>
        ''' Pages the log of one PdV, taking only idPdV and criteria, and returns the same LogSdC
        ''' element type as getAllLog.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLogPdV", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLogPdVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLogPdVRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLogPdV(ByVal idPdV As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LogSdC()
        
        ''' <summary>
        ''' Returns the Long total of log entries for one idPdV, for use with the pages of
        ''' getAllLogPdV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLogPdVCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLogPdVCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLogPdVCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLogPdVCount(ByVal idPdV As String) As Long
        
        ''' <summary>
        ''' Sends a whole UtenteSdC and returns a String. The object is serialized member by member,
        ''' so every field set on it at call time is included in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createUser", ReplyAction:="http://tempuri.org/IRepositoryService/createUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createUser(ByVal user As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC) As String
        
        ''' <summary>
        ''' Takes the same UtenteSdC type as createUser and returns a String. Which user is changed
        ''' is carried inside the object, not in a separate id argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateUser", ReplyAction:="http://tempuri.org/IRepositoryService/updateUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function updateUser(ByVal user As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC) As String
        
        ''' <summary>
        ''' Lists users for a setup and a Nullable company and returns a UtenteSdC array for the
        ''' page chosen by criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllUser", ReplyAction:="http://tempuri.org/IRepositoryService/getAllUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllUser(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC()
        
        ''' <summary>
        ''' Counterpart of getAllUser without criteria. It returns the Long total for the same setup
        ''' and company.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllUserCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllUserCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllUserCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllUserCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer)) As Long
        
        ''' <summary>
        ''' Returns one UtenteSdC by its String idUser. For lookup by login name, getUserByUserName
        ''' takes a username instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getUser", ReplyAction:="http://tempuri.org/IRepositoryService/getUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getUser(ByVal idUser As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC
        
        ''' <summary>
        ''' Takes no arguments, so whatever identifies the user is not part of the message body. The
        ''' returned UtenteSdC depends on the call context the channel supplies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getCurrentUser", ReplyAction:="http://tempuri.org/IRepositoryService/getCurrentUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getCurrentUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getCurrentUser() As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC
        
        ''' <summary>
        ''' Deletes by idUser and returns a String, so the caller gets an outcome text as well as
        ''' any fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/deleteUser", ReplyAction:="http://tempuri.org/IRepositoryService/deleteUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/deleteUserRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function deleteUser(ByVal idUser As String) As String
        
        ''' <summary>
        ''' Links a user to a Soggetto from dataInizio onward. dataInizio is a required Date, so
        ''' Nothing sends Date.MinValue, while idAzienda alone is Nullable. The String result
        ''' carries the service's answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/setSoggettoUtente", ReplyAction:="http://tempuri.org/IRepositoryService/setSoggettoUtenteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/setSoggettoUtenteRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function setSoggettoUtente(ByVal idUtente As String, ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idSoggetto As String, ByVal dataInizio As Date) As String
        
        ''' <summary>
        ''' Returns the UtenteSoggettoSdC history for one idUtente, the same id setSoggettoUtente
        ''' writes to, in the order the service sends it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getStoricoSoggettiUtente", ReplyAction:="http://tempuri.org/IRepositoryService/getStoricoSoggettiUtenteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getStoricoSoggettiUtenteRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getStoricoSoggettiUtente(ByVal idUtente As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSoggettoSdC()
        
        ''' <summary>
        ''' Looks a user up by the username String rather than the id. The text is sent as given
        ''' with no trimming or case change on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getUserByUserName", ReplyAction:="http://tempuri.org/IRepositoryService/getUserByUserNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getUserByUserNameRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getUserByUserName(ByVal username As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC
        
        ''' <summary>
        ''' Sends a full SoggettoSdC, under a parameter named s that must keep that name on the
        ''' wire, and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createSoggetto", ReplyAction:="http://tempuri.org/IRepositoryService/createSoggettoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createSoggettoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createSoggetto(ByVal s As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC) As String
        
        ''' <summary>
        ''' Takes the same SoggettoSdC type as createSoggetto. The entity to change is identified by
        ''' data inside the object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateSoggetto", ReplyAction:="http://tempuri.org/IRepositoryService/updateSoggettoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateSoggettoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function updateSoggetto(ByVal s As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC) As String
        
        ''' <summary>
        ''' Returns one SoggettoSdC by idSoggetto. Its result type is the same as the list
        ''' operations for Soggetti.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getSoggetto", ReplyAction:="http://tempuri.org/IRepositoryService/getSoggettoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getSoggettoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getSoggetto(ByVal idSoggetto As String) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC
        
        ''' <summary>
        ''' Filters by three free Strings, ruolo, ragSociale and nomeCognome. Each is sent as given,
        ''' including Nothing, and criteria pages the SoggettoSdC results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggetti", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggetti(ByVal ruolo As String, ByVal ragSociale As String, ByVal nomeCognome As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC()
        
        ''' <summary>
        ''' Counterpart of getAllSoggetti without paging. The three String filters must match for
        ''' the total to correspond to the pages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggettiCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggettiCount(ByVal ruolo As String, ByVal ragSociale As String, ByVal nomeCognome As String) As Long
        
        ''' <summary>
        ''' delegaFirma is a Nullable Boolean, so it has three states on the wire: true, false, or a
        ''' null value when Nothing is passed. The two Strings filter by device code and certificate
        ''' id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfo", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfoRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggettiBySignInfo(ByVal codDispositivo As String, ByVal certificatoId As String, ByVal delegaFirma As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC()
        
        ''' <summary>
        ''' Counterpart of getAllSoggettiBySignInfo without criteria. It returns the Long total for
        ''' the same three filter values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfoCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfoCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiBySignInfoCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggettiBySignInfoCount(ByVal codDispositivo As String, ByVal certificatoId As String, ByVal delegaFirma As System.Nullable(Of Boolean)) As Long
        
        ''' <summary>
        ''' The filter-object form for Soggetti. It takes a FilterSoggettoParam and paging criteria
        ''' but no setup or company arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggettiParam", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiParamRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggettiParam(ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterSoggettoParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC()
        
        ''' <summary>
        ''' Counterpart of getAllSoggettiParam without paging. It returns a Long for the same
        ''' FilterSoggettoParam.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllSoggettiParamCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllSoggettiParamCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllSoggettiParamCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllSoggettiParamCount(ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterSoggettoParam) As Long
        
        ''' <summary>
        ''' Sends an AziendaSdC under the parameter name az and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/createAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createAzienda(ByVal az As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC) As String
        
        ''' <summary>
        ''' Takes the same AziendaSdC type as createAzienda and returns a String. The target company
        ''' is identified by the object's contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/updateAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function updateAzienda(ByVal az As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC) As String
        
        ''' <summary>
        ''' idAzienda is a String here, while most operations take an Integer. Under Option Strict
        ''' On, an Integer company value cannot be passed implicitly and must be converted
        ''' explicitly by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/getAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAzienda(ByVal idAzienda As String) As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC
        
        ''' <summary>
        ''' Pages the companies of one setup. It takes no idAzienda, since the company is what is
        ''' being listed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllAziende", ReplyAction:="http://tempuri.org/IRepositoryService/getAllAziendeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllAziendeRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllAziende(ByVal idSetup As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC()
        
        ''' <summary>
        ''' Counterpart of getAllAziende without criteria. It returns the Long total for one
        ''' idSetup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllAziendeCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllAziendeCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllAziendeCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllAziendeCount(ByVal idSetup As String) As Long
        
        ''' <summary>
        ''' Takes a required Integer company and returns all its Soggetti as one array. It has no
        ''' paging or Count twin, so the whole list comes back in a single reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getSoggettiAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/getSoggettiAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getSoggettiAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getSoggettiAzienda(ByVal idSetup As String, ByVal idAzienda As Integer) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC()
        
        ''' <summary>
        ''' idAzienda is a String here as in getAzienda, next to a String array of Soggetto ids and
        ''' one idSoggettoFirma. Nothing and an empty array are serialized differently, and the
        ''' String result carries the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/setSoggettiAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/setSoggettiAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/setSoggettiAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function setSoggettiAzienda(ByVal idAzienda As String, ByVal elencoIdSoggetti() As String, ByVal idSoggettoFirma As String) As String
        
        ''' <summary>
        ''' A Sub that binds an endpoint id to a company given by setup and a required Integer. It
        ''' blocks for an empty reply like the other Subs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/setEndpointAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/setEndpointAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/setEndpointAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub setEndpointAzienda(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idEndpoint As String)
        
        ''' <summary>
        ''' Carries the same kind of change as setEndpointAzienda, but as one
        ''' RequestSetWebhookEndpointParam, and returns a String rather than nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/requestSetEndpointAzienda", ReplyAction:="http://tempuri.org/IRepositoryService/requestSetEndpointAziendaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/requestSetEndpointAziendaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function requestSetEndpointAzienda(ByVal request As FenbeNorWS.AlnoDorFenbeNorPROD.RequestSetWebhookEndpointParam) As String
        
        ''' <summary>
        ''' Sends a TipologiaSdC under the parameter name tip and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/createTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createTipologia(ByVal tip As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC) As String
        
        ''' <summary>
        ''' Takes the same TipologiaSdC type as createTipologia. Which tipologia changes is read
        ''' from the object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/updateTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function updateTipologia(ByVal tip As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC) As String
        
        ''' <summary>
        ''' Deletes by idTip, a String, and returns a String outcome. The parameter name idTip
        ''' differs from the idTipologia used elsewhere and must stay as spelled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/deleteTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/deleteTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/deleteTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function deleteTipologia(ByVal idTip As String) As String
        
        ''' <summary>
        ''' idTipologia is a required Long here, while getAllTipologie takes a Nullable Long and
        ''' getTipologia a String. Callers must convert between these forms explicitly under Option
        ''' Strict On.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/setEndpointTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/setEndpointTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/setEndpointTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub setEndpointTipologia(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As Long, ByVal idEndpoint As String)
        
        ''' <summary>
        ''' Looks up one tipologia by a String id. A numeric tipologia id must be converted to text
        ''' by the caller before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/getTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getTipologia(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC
        
        ''' <summary>
        ''' Lists tipologie with a Nullable company and a Nullable Long idTipologia. Passing Nothing
        ''' for either sends a null value, and criteria pages the results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllTipologie", ReplyAction:="http://tempuri.org/IRepositoryService/getAllTipologieResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllTipologieRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllTipologie(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Long), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC()
        
        ''' <summary>
        ''' Counterpart of getAllTipologie without paging. It returns a Long for the same setup,
        ''' company and idTipologia.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllTipologieCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllTipologieCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllTipologieCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllTipologieCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Long)) As Long
        
        ''' <summary>
        ''' Sends a LavoroSdC under the parameter name l and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createLavoro", ReplyAction:="http://tempuri.org/IRepositoryService/createLavoroResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createLavoroRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createLavoro(ByVal l As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC) As String
        
        ''' <summary>
        ''' Takes the same LavoroSdC type as createLavoro and returns a String. The target is
        ''' identified inside the object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateLavoro", ReplyAction:="http://tempuri.org/IRepositoryService/updateLavoroResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateLavoroRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function updateLavoro(ByVal l As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC) As String
        
        ''' <summary>
        ''' Returns one LavoroSdC by idLavoro, the same key that createPdA, createPdAOptions and
        ''' unlockPdASchedule take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getLavoro", ReplyAction:="http://tempuri.org/IRepositoryService/getLavoroResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getLavoroRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getLavoro(ByVal idLavoro As String) As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC
        
        ''' <summary>
        ''' Filters lavori by setup, a Nullable company and a free descrizione String sent as given,
        ''' and pages with criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLavori", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLavoriResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLavoriRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLavori(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal descrizione As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC()
        
        ''' <summary>
        ''' Counterpart of getAllLavori without criteria. The descrizione text must match exactly
        ''' for the count to align with the pages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllLavoriCount", ReplyAction:="http://tempuri.org/IRepositoryService/getAllLavoriCountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllLavoriCountRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllLavoriCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal descrizione As String) As Long
        
        ''' <summary>
        ''' Sends a WebhookEndpointSdC and returns a String. The returned String is what a caller
        ''' holds after creation, since the input object is not modified by the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/createWebhookEndpoint", ReplyAction:="http://tempuri.org/IRepositoryService/createWebhookEndpointResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/createWebhookEndpointRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function createWebhookEndpoint(ByVal endpoint As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC) As String
        
        ''' <summary>
        ''' A Sub that takes the whole WebhookEndpointSdC. Unlike createWebhookEndpoint it returns
        ''' nothing, but it still waits for the reply, so faults reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/updateWebhookEndpoint", ReplyAction:="http://tempuri.org/IRepositoryService/updateWebhookEndpointResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/updateWebhookEndpointRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub updateWebhookEndpoint(ByVal endpoint As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC)
        
        ''' <summary>
        ''' disabled and suspended are Nullable Booleans, each with three wire states including a
        ''' null value for Nothing. name is a free String. No Count operation takes these filters,
        ''' so totals are not available from this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllWebhookEndpoints", ReplyAction:="http://tempuri.org/IRepositoryService/getAllWebhookEndpointsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllWebhookEndpointsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllWebhookEndpoints(ByVal name As String, ByVal disabled As System.Nullable(Of Boolean), ByVal suspended As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC()
        
        ''' <summary>
        ''' Returns one WebhookEndpointSdC by a String id, the same type the list and update
        ''' operations use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getWebhookEndpoint", ReplyAction:="http://tempuri.org/IRepositoryService/getWebhookEndpointResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getWebhookEndpointRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getWebhookEndpoint(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC
        
        ''' <summary>
        ''' Takes a SendPreservationMessagesParam for a setup and a Nullable company and returns a
        ''' String outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/requestSendWebhookPreservationMessages", ReplyAction:="http://tempuri.org/IRepositoryService/requestSendWebhookPreservationMessagesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/requestSendWebhookPreservationMessagesRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function requestSendWebhookPreservationMessages(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal sendMessageParam As FenbeNorWS.AlnoDorFenbeNorPROD.SendPreservationMessagesParam) As String
        
        ''' <summary>
        ''' Takes a RelevantDocumentAgentType value and returns a RelevantDocumentSdC array. No
        ''' paging criteria are accepted, so the whole set comes back in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getRelevantDocuments", ReplyAction:="http://tempuri.org/IRepositoryService/getRelevantDocumentsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getRelevantDocumentsRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getRelevantDocuments(ByVal agentType As FenbeNorWS.AlnoDorFenbeNorPROD.RelevantDocumentAgentType) As FenbeNorWS.AlnoDorFenbeNorPROD.RelevantDocumentSdC()
        
        ''' <summary>
        ''' Returns the permissions of one user across tipologie for a setup and a required Integer
        ''' company, as a TipologiaPermessiUtenteSdC array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getAllTipologiaPermessi", ReplyAction:="http://tempuri.org/IRepositoryService/getAllTipologiaPermessiResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getAllTipologiaPermessiRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getAllTipologiaPermessi(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idUtente As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC()
        
        ''' <summary>
        ''' Returns permissions from the tipologia side, keyed by a String idTipologia. It uses the
        ''' same element type as getAllTipologiaPermessi, so results of either call can be handled
        ''' by the same code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/getPermessiTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/getPermessiTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/getPermessiTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Function getPermessiTipologia(ByVal idTipologia As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC()
        
        ''' <summary>
        ''' A Sub that sends a whole array of TipologiaPermessiUtenteSdC in one message. It still
        ''' blocks for the reply, and Nothing and an empty array are serialized differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/setPermessiTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/setPermessiTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/setPermessiTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub setPermessiTipologia(ByVal listTipPermessiUtenteSdC() As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC)
        
        ''' <summary>
        ''' Removes by idTipologia alone, while removePermessoTipologia also takes an idUtente. Both
        ''' are Subs that wait for an empty reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/removePermessiTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/removePermessiTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/removePermessiTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub removePermessiTipologia(ByVal idTipologia As String)
        
        ''' <summary>
        ''' Narrows the removal to one idTipologia and idUtente pair. Both Strings are positional,
        ''' so swapping them compiles but sends each value under the other's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/removePermessoTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/removePermessoTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/removePermessoTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub removePermessoTipologia(ByVal idTipologia As String, ByVal idUtente As String)
        
        ''' <summary>
        ''' Adds a single TipologiaPermessiUtenteSdC, whereas setPermessiTipologia sends an array of
        ''' the same type. It is the last operation of the contract and uses the same fault
        ''' declaration as all the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRepositoryService/addPermessoTipologia", ReplyAction:="http://tempuri.org/IRepositoryService/addPermessoTipologiaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryServiceErrorData), Action:="http://tempuri.org/IRepositoryService/addPermessoTipologiaRepositoryService.ErrorDataFault", Name:="RepositoryService.ErrorData", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfConservazione")>  _
        Sub addPermessoTipologia(ByVal tipPermessiUtenteSdC As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC)
    End Interface
End Namespace
