' Gives callers a client proxy for a remote repository service, plus two XML-serializable data
' classes that raise change notifications. Each proxy method passes its arguments unchanged to the
' channel supplied by ClientBase and returns whatever the service replies. All validation,
' filtering, paging and persistence therefore happen remotely. The constructors only decide how
' the binding and endpoint address are found. The channel is created the first time Channel is
' read and is reused by later calls on the same instance. In the data classes, each value lives in
' a private field, every setter raises PropertyChanged, and the Order values in the XML attributes
' fix the element sequence that XmlSerializer reads and writes.
Option Strict On
Option Explicit On

Imports System


Namespace AlnoDorFenbeNorPROD
    
    ''' <summary>
    ''' Typed proxy for IRepositoryService in which every member is a one-line pass-through, so its
    ''' behaviour depends entirely on ClientBase and the remote service. DebuggerStepThrough makes
    ''' the debugger step over these bodies, so breakpoints are better placed in the calling code.
    ''' If a call faults the channel, this instance cannot be used again: call Abort and create a
    ''' new client. Close or Dispose on a faulted instance can throw.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RepositoryServiceClient
        Inherits System.ServiceModel.ClientBase(Of FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService)
        Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService
        
        ''' <summary>
        ''' Resolves the endpoint from the application configuration by contract type alone. If the
        ''' configuration holds no endpoint for IRepositoryService, or more than one, ClientBase
        ''' throws InvalidOperationException here, before any call is made.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses the configured endpoint whose name attribute equals endpointConfigurationName.
        ''' This is the overload to use when the configuration declares several endpoints for the
        ''' same contract, for example one per environment.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding, behaviours and the rest of the endpoint still come from the named configuration
        ''' entry. Only the address is replaced, by the string given here, so one configuration
        ''' entry can serve several servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is passed as an EndpointAddress, which can
        ''' also carry an identity and address headers that a plain string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the binding and address are built in code. They must match
        ''' what the service exposes, because a mismatch only shows up as a communication failure on
        ''' the first operation, not at construction.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns the service's array unchanged. Whether an empty result
        ''' arrives as Nothing or as a zero-length array depends on the reply, so callers should
        ''' handle both.
        ''' </summary>
        Public Function getRepositories() As FenbeNorWS.AlnoDorFenbeNorPROD.RepositoryEntry() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getRepositories
            ' Reading Channel creates the channel if it does not exist yet, and the first
            ' operation opens it implicitly. Endpoint, binding or credential problems therefore
            ' surface as exceptions from whichever method is called first, not from the
            ' constructor.
            Return MyBase.Channel.getRepositories
        End Function
        
        Public Function getRepositoryInfo(ByVal repositoryId As String) As FenbeNorWS.AlnoDorFenbeNorPROD.repositoryInfo Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getRepositoryInfo
            ' Service faults reach the caller as FaultException. Transport problems arrive as
            ' CommunicationException, and expired send or receive timeouts as TimeoutException.
            ' None of these is caught here.
            Return MyBase.Channel.getRepositoryInfo(repositoryId)
        End Function
        
        ''' <summary>
        ''' The two credentials travel as ordinary operation arguments, so how they are protected on
        ''' the wire depends only on the security mode of the binding in use. The returned string is
        ''' passed back without interpretation.
        ''' </summary>
        Public Function checkRemoteSign(ByVal urlService As String, ByVal userNameFirma As String, ByVal passwordFirma As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.checkRemoteSign
            Return MyBase.Channel.checkRemoteSign(urlService, userNameFirma, passwordFirma)
        End Function
        
        ''' <summary>
        ''' Returns the service's list of extensions as a String array. This code keeps no cached
        ''' copy, so each call makes a fresh round trip.
        ''' </summary>
        Public Function getReservedExtensions() As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getReservedExtensions
            Return MyBase.Channel.getReservedExtensions
        End Function
        
        ''' <summary>
        ''' The properties dictionary holds Object values, so the serializer used by the contract
        ''' must be able to write each value's runtime type. A value of a type it does not know
        ''' makes the call fail while the request is being built, before anything reaches the
        ''' service.
        ''' </summary>
        Public Function checkIndicePdV(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal contentStream As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream) As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.checkIndicePdV
            Return MyBase.Channel.checkIndicePdV(properties, contentStream)
        End Function
        
        ''' <summary>
        ''' The five arguments are forwarded positionally, in contract order. policies may be passed
        ''' as an array of any length, and the returned string is whatever identifier or message the
        ''' service sends back.
        ''' </summary>
        Public Function createDocument(ByVal repositoryId As String, ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal contentStream As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream, ByVal versioningState As FenbeNorWS.AlnoDorFenbeNorPROD.VersioningState, ByVal policies As String()) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createDocument
            Return MyBase.Channel.createDocument(repositoryId, properties, contentStream, versioningState, policies)
        End Function
        
        ''' <summary>
        ''' The file system is never touched here: pathFileZip and pathFolderEsito travel as plain
        ''' strings inside the request. Neither path is checked or resolved on this machine before
        ''' sending.
        ''' </summary>
        Public Function createDocumentLocal(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal pathFileZip As String, ByVal pathFolderEsito As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createDocumentLocal
            Return MyBase.Channel.createDocumentLocal(properties, pathFileZip, pathFolderEsito)
        End Function
        
        ''' <summary>
        ''' Sends only a fileId together with the property dictionary, so the referenced file must
        ''' already be known to the service under that identifier. The same Object-value
        ''' serialization rule as checkIndicePdV applies to properties.
        ''' </summary>
        Public Function requestCreateDocumentFile(ByVal properties As System.Collections.Generic.Dictionary(Of String, Object), ByVal fileId As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.requestCreateDocumentFile
            Return MyBase.Channel.requestCreateDocumentFile(properties, fileId)
        End Function
        
        ''' <summary>
        ''' Each Nullable filter is forwarded as given, whether it holds a value or is Nothing.
        ''' criteria carries the paging for the list. idAzienda is a plain Integer, so this overload
        ''' cannot leave the company unspecified.
        ''' </summary>
        Public Function getAllPdV(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As System.Nullable(Of Long), ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal annullato As System.Nullable(Of Boolean), ByVal rdvGenerato As System.Nullable(Of Boolean), ByVal conservato As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdV
            ' The nine arguments map one to one onto the contract operation. Swapping two
            ' Nullable(Of Boolean) arguments still compiles but silently changes the filter, so
            ' keep the order annulato, rdvGenerato, conservato.
            Return MyBase.Channel.getAllPdV(idSetup, idAzienda, idTipologia, dataInizio, dataFine, annullato, rdvGenerato, conservato, criteria)
        End Function
        
        ''' <summary>
        ''' Variant of getAllPdV that takes its filters as one FilterPdVParam object instead of
        ''' separate arguments. Paging is still passed separately through criteria.
        ''' </summary>
        Public Function getAllPdVParam(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdVParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdVParam
            Return MyBase.Channel.getAllPdVParam(idSetup, idAzienda, filter, criteria)
        End Function
        
        ''' <summary>
        ''' Takes the same filter arguments as getAllPdV, minus criteria, and returns a Long total.
        ''' A pager should pass identical filter values to both calls, or the page count and the
        ''' page contents can disagree.
        ''' </summary>
        Public Function getAllPdVCount(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As System.Nullable(Of Long), ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal annullato As System.Nullable(Of Boolean), ByVal rdvGenerato As System.Nullable(Of Boolean), ByVal conservato As System.Nullable(Of Boolean)) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdVCount
            Return MyBase.Channel.getAllPdVCount(idSetup, idAzienda, idTipologia, dataInizio, dataFine, annullato, rdvGenerato, conservato)
        End Function
        
        ''' <summary>
        ''' Counterpart of getAllPdVParam: give it the same idSetup, idAzienda and filter so the
        ''' total matches the rows listed page by page.
        ''' </summary>
        Public Function getAllPdVParamCount(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdVParam) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdVParamCount
            Return MyBase.Channel.getAllPdVParamCount(idSetup, idAzienda, filter)
        End Function
        
        ''' <summary>
        ''' Looks up a single record by its string identifier, and getPdVAttachments below uses the
        ''' same key. The reply object is returned as received.
        ''' </summary>
        Public Function getPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getPdV
            Return MyBase.Channel.getPdV(idPdV)
        End Function
        
        Public Function getPdVAttachments(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVPdDPreSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getPdVAttachments
            Return MyBase.Channel.getPdVAttachments(idPdV)
        End Function
        
        ''' <summary>
        ''' Returns a ContentStream object rather than a byte array. The size of any reply is capped
        ''' by the binding's MaxReceivedMessageSize, and a larger reply fails with a
        ''' CommunicationException.
        ''' </summary>
        Public Function exportIndexPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportIndexPdV
            Return MyBase.Channel.exportIndexPdV(idPdV)
        End Function
        
        ''' <summary>
        ''' path is sent together with idPdV to select one attachment within that record. It is a
        ''' plain string and is not resolved against the local file system here.
        ''' </summary>
        Public Function exportPdVAttachment(ByVal idPdV As String, ByVal path As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportPdVAttachment
            Return MyBase.Channel.exportPdVAttachment(idPdV, path)
        End Function
        
        ''' <summary>
        ''' Returns the change history for one record as an array of RevisionChangeSdC.
        ''' getAllRevisionChangesDoc further down returns the same type for a document.
        ''' </summary>
        Public Function getRevisionChangesPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.RevisionChangeSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getRevisionChangesPdV
            Return MyBase.Channel.getRevisionChangesPdV(idPdV)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value: the only sign of failure is an exception. Callers that need
        ''' to confirm the new state must read the record again, for example with getPdV.
        ''' </summary>
        Public Sub cancelPdV(ByVal idPdV As String, ByVal motivoAnnullamento As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.cancelPdV
            MyBase.Channel.cancelPdV(idPdV, motivoAnnullamento)
        End Sub
        
        ''' <summary>
        ''' Mirrors cancelPdV with a reason string, and likewise reports success only by returning
        ''' without an exception.
        ''' </summary>
        Public Sub recoverPdV(ByVal idPdV As String, ByVal motivoRipristino As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.recoverPdV
            MyBase.Channel.recoverPdV(idPdV, motivoRipristino)
        End Sub
        
        ''' <summary>
        ''' The report filters travel inside ReportPdVRequestParam. Here idAzienda is a required
        ''' Integer, unlike the Nullable(Of Integer) taken by the pending-request queries.
        ''' </summary>
        Public Function getReportPdV(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal reportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdVRequestParam) As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdVSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getReportPdV
            Return MyBase.Channel.getReportPdV(idSetup, idAzienda, reportParam)
        End Function
        
        ''' <summary>
        ''' idAzienda is Nullable(Of Integer), so Nothing can be passed to leave the company out.
        ''' filterByUser is a plain Boolean and is always sent.
        ''' </summary>
        Public Function getAllPendingRequest(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal requestParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPendingRequestParam, ByVal filterByUser As Boolean, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPendingRequest
            Return MyBase.Channel.getAllPendingRequest(idSetup, idAzienda, requestParam, filterByUser, criteria)
        End Function
        
        Public Function getPendingRequest(ByVal idRequest As String) As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getPendingRequest
            Return MyBase.Channel.getPendingRequest(idRequest)
        End Function
        
        ''' <summary>
        ''' Returns a string from the service instead of raising a result flag, so callers must
        ''' check that text to learn the outcome. resetPendingRequest below follows the same
        ''' pattern.
        ''' </summary>
        Public Function deletePendingRequest(ByVal idRequest As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.deletePendingRequest
            Return MyBase.Channel.deletePendingRequest(idRequest)
        End Function
        
        Public Function getPendingOperationTypes() As FenbeNorWS.AlnoDorFenbeNorPROD.QueueOpTypeSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getPendingOperationTypes
            Return MyBase.Channel.getPendingOperationTypes
        End Function
        
        ''' <summary>
        ''' forceReset is forwarded unchanged; what it changes is decided by the service.
        ''' </summary>
        Public Function resetPendingRequest(ByVal idRequest As String, ByVal forceReset As Boolean) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.resetPendingRequest
            Return MyBase.Channel.resetPendingRequest(idRequest, forceReset)
        End Function
        
        ''' <summary>
        ''' Fetches a report by operation identifier and returns it as a ContentStream, subject to
        ''' the same reply-size limit as the other export methods.
        ''' </summary>
        Public Function exportOperationReport(ByVal idOperation As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportOperationReport
            Return MyBase.Channel.exportOperationReport(idOperation)
        End Function
        
        ''' <summary>
        ''' Takes only idSetup and idAzienda and returns a String array. createRdVOptions adds a
        ''' CreateRdVOptionsParam for callers that need more control.
        ''' </summary>
        Public Function createRdV(ByVal idSetup As String, ByVal idAzienda As Integer) As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createRdV
            Return MyBase.Channel.createRdV(idSetup, idAzienda)
        End Function
        
        Public Function createRdVOptions(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal options As FenbeNorWS.AlnoDorFenbeNorPROD.CreateRdVOptionsParam) As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createRdVOptions
            Return MyBase.Channel.createRdVOptions(idSetup, idAzienda, options)
        End Function
        
        ''' <summary>
        ''' The elencoIdPdV array is serialized into the request, and idAzienda may be Nothing.
        ''' getAllRdVCount takes the same first six arguments and should receive identical values so
        ''' that list and total stay consistent.
        ''' </summary>
        Public Function getAllRdV(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.RdVSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllRdV
            Return MyBase.Channel.getAllRdV(idSetup, idAzienda, elencoIdPdV, dataInizio, dataFine, idSoggettoRdC, criteria)
        End Function
        
        Public Function getAllRdVCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllRdVCount
            Return MyBase.Channel.getAllRdVCount(idSetup, idAzienda, elencoIdPdV, dataInizio, dataFine, idSoggettoRdC)
        End Function
        
        ''' <summary>
        ''' Returns the whole content as a Byte array held in memory, so the binding's message-size
        ''' and reader quotas bound how large an export can be. exportRdAV behaves the same way.
        ''' </summary>
        Public Function exportRdV(ByVal idRdV As String) As Byte() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportRdV
            Return MyBase.Channel.exportRdV(idRdV)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value: it ends normally or throws, and nothing else is reported
        ''' back.
        ''' </summary>
        Public Sub unlockRdVSchedule(ByVal idSetup As String, ByVal idAzienda As Integer) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.unlockRdVSchedule
            MyBase.Channel.unlockRdVSchedule(idSetup, idAzienda)
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as getAllRdV, but it returns RdAVSdC records. Use getAllRdAVCount
        ''' for the matching total.
        ''' </summary>
        Public Function getAllRdAV(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoRdC As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.RdAVSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllRdAV
            Return MyBase.Channel.getAllRdAV(idSetup, idAzienda, elencoIdPdV, dataInizio, dataFine, idSoggettoRdC, criteria)
        End Function
        
        ''' <summary>
        ''' The sixth parameter is named idSoggettoFirma here but idSoggettoRdC in getAllRdAV. The
        ''' value is forwarded by position either way, so a pager should pass the same value to both
        ''' calls.
        ''' </summary>
        Public Function getAllRdAVCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal elencoIdPdV() As String, ByVal dataInizio As System.Nullable(Of Date), ByVal dataFine As System.Nullable(Of Date), ByVal idSoggettoFirma As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllRdAVCount
            Return MyBase.Channel.getAllRdAVCount(idSetup, idAzienda, elencoIdPdV, dataInizio, dataFine, idSoggettoFirma)
        End Function
        
        Public Function exportRdAV(ByVal idRdAV As String) As Byte() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportRdAV
            Return MyBase.Channel.exportRdAV(idRdAV)
        End Function
        
        ''' <summary>
        ''' Works from a single idLavoro rather than setup and company. createPdAOptions adds a
        ''' CreatePdAOptionsParam, and both return a String array.
        ''' </summary>
        Public Function createPdA(ByVal idLavoro As String) As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createPdA
            Return MyBase.Channel.createPdA(idLavoro)
        End Function
        
        Public Function createPdAOptions(ByVal idLavoro As String, ByVal options As FenbeNorWS.AlnoDorFenbeNorPROD.CreatePdAOptionsParam) As String() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createPdAOptions
            Return MyBase.Channel.createPdAOptions(idLavoro, options)
        End Function
        
        ''' <summary>
        ''' Filtering is bundled in FilterPdAParam and paging in criteria. getAllPdACount takes the
        ''' same first three arguments for the total.
        ''' </summary>
        Public Function getAllPdA(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdAParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdASdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdA
            Return MyBase.Channel.getAllPdA(idSetup, idAzienda, filter, criteria)
        End Function
        
        Public Function getAllPdACount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdAParam) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdACount
            Return MyBase.Channel.getAllPdACount(idSetup, idAzienda, filter)
        End Function
        
        ''' <summary>
        ''' Returns Nullable(Of Date), so callers must test HasValue before reading Value. Reading
        ''' Value when no date came back throws InvalidOperationException.
        ''' </summary>
        Public Function checkArchiviazionePdV(ByVal idPdV As String) As System.Nullable(Of Date) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.checkArchiviazionePdV
            Return MyBase.Channel.checkArchiviazionePdV(idPdV)
        End Function
        
        ''' <summary>
        ''' Keyed by idLavoro, while unlockRdVSchedule is keyed by setup and company. Like that
        ''' method it reports nothing back except by throwing.
        ''' </summary>
        Public Sub unlockPdASchedule(ByVal idLavoro As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.unlockPdASchedule
            MyBase.Channel.unlockPdASchedule(idLavoro)
        End Sub
        
        ''' <summary>
        ''' Report filters are carried in ReportPdARequestParam, with idAzienda required as an
        ''' Integer.
        ''' </summary>
        Public Function getReportPdA(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal reportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdARequestParam) As FenbeNorWS.AlnoDorFenbeNorPROD.ReportPdASdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getReportPdA
            Return MyBase.Channel.getReportPdA(idSetup, idAzienda, reportParam)
        End Function
        
        ''' <summary>
        ''' Argument order is idSoggetto first, then setup and an optional company. That differs
        ''' from most methods here, which start with idSetup, so take care when passing arguments
        ''' positionally.
        ''' </summary>
        Public Function getRemainingTimestamps(ByVal idSoggetto As String, ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer)) As FenbeNorWS.AlnoDorFenbeNorPROD.RemainingTimestampsSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getRemainingTimestamps
            Return MyBase.Channel.getRemainingTimestamps(idSoggetto, idSetup, idAzienda)
        End Function
        
        ''' <summary>
        ''' Returns the package directly as a Byte array. Message-size quotas therefore bound how
        ''' many records from elencoIdPdV and elencoIdDoc one call can cover.
        ''' </summary>
        Public Function createPdD(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal elencoIdPdV() As String, ByVal elencoIdDoc() As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As Byte() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createPdD
            Return MyBase.Channel.createPdD(idSetup, idAzienda, userRichiedente, elencoIdPdV, elencoIdDoc)
        End Function
        
        ''' <summary>
        ''' Same inputs bundled in RequestPdDParam, but the reply is a PdDDownloadSdC object instead
        ''' of raw bytes.
        ''' </summary>
        Public Function createPdDInfo(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal requestPdD As FenbeNorWS.AlnoDorFenbeNorPROD.RequestPdDParam) As FenbeNorWS.AlnoDorFenbeNorPROD.PdDDownloadSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createPdDInfo
            Return MyBase.Channel.createPdDInfo(idSetup, idAzienda, userRichiedente, requestPdD)
        End Function
        
        Public Function getAllPdD(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdDParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdDSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdD
            Return MyBase.Channel.getAllPdD(idSetup, idAzienda, filter, criteria)
        End Function
        
        Public Function getAllPdDCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterPdDParam) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllPdDCount
            Return MyBase.Channel.getAllPdDCount(idSetup, idAzienda, filter)
        End Function
        
        ''' <summary>
        ''' Takes RequestMassivePdDParam and returns only a string, unlike the byte-returning
        ''' createPdD. That string is the caller's only handle on the result.
        ''' </summary>
        Public Function requestCreatePdD(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal userRichiedente As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC, ByVal requestPdD As FenbeNorWS.AlnoDorFenbeNorPROD.RequestMassivePdDParam) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.requestCreatePdD
            Return MyBase.Channel.requestCreatePdD(idSetup, idAzienda, userRichiedente, requestPdD)
        End Function
        
        ''' <summary>
        ''' A document is identified by a DocTipologiaSdC object together with setup and company.
        ''' exportDocById below uses a single string id instead.
        ''' </summary>
        Public Function exportDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportDoc
            Return MyBase.Channel.exportDoc(idSetup, idAzienda, idDoc)
        End Function
        
        Public Function exportDocById(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.ContentStream Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportDocById
            Return MyBase.Channel.exportDocById(id)
        End Function
        
        ''' <summary>
        ''' jsonQuery is forwarded as text and never parsed here, so malformed JSON is only
        ''' rejected, if at all, by the service. The same applies to every method below that takes
        ''' jsonQuery.
        ''' </summary>
        Public Function exportSearchDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal jsonQuery As String, ByVal exportParam As FenbeNorWS.AlnoDorFenbeNorPROD.ExportSearchDocParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.exportSearchDoc
            Return MyBase.Channel.exportSearchDoc(idSetup, idAzienda, jsonQuery, exportParam, criteria)
        End Function
        
        ''' <summary>
        ''' Paged document search driven by jsonQuery. Pair it with getAllDocumentCount, passing the
        ''' same setup, company and query, to obtain the total.
        ''' </summary>
        Public Function getAllDocument(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.DocSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllDocument
            Return MyBase.Channel.getAllDocument(idSetup, idAzienda, jsonQuery, criteria)
        End Function
        
        ''' <summary>
        ''' Adds a FilterDocParam alongside jsonQuery. getAllDocumentParamCount takes the same first
        ''' four arguments for the matching total.
        ''' </summary>
        Public Function getAllDocumentParam(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal searchParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterDocParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.DocSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllDocumentParam
            Return MyBase.Channel.getAllDocumentParam(idSetup, idAzienda, jsonQuery, searchParam, criteria)
        End Function
        
        Public Function getAllDocumentCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllDocumentCount
            Return MyBase.Channel.getAllDocumentCount(idSetup, idAzienda, jsonQuery)
        End Function
        
        Public Function getAllDocumentParamCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal jsonQuery As String, ByVal searchParam As FenbeNorWS.AlnoDorFenbeNorPROD.FilterDocParam) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllDocumentParamCount
            Return MyBase.Channel.getAllDocumentParamCount(idSetup, idAzienda, jsonQuery, searchParam)
        End Function
        
        ''' <summary>
        ''' Takes the same DocTipologiaSdC key as exportDoc. getDocumentChecks and
        ''' getAllRevisionChangesDoc below use that key too.
        ''' </summary>
        Public Function getDocumentAntivirusChecks(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.DocAntivirusCheckSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getDocumentAntivirusChecks
            Return MyBase.Channel.getDocumentAntivirusChecks(idSetup, idAzienda, idDoc)
        End Function
        
        Public Function getDocumentChecks(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.DocumentCheckSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getDocumentChecks
            Return MyBase.Channel.getDocumentChecks(idSetup, idAzienda, idDoc)
        End Function
        
        Public Function getAllRevisionChangesDoc(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idDoc As FenbeNorWS.AlnoDorFenbeNorPROD.DocTipologiaSdC) As FenbeNorWS.AlnoDorFenbeNorPROD.RevisionChangeSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllRevisionChangesDoc
            Return MyBase.Channel.getAllRevisionChangesDoc(idSetup, idAzienda, idDoc)
        End Function
        
        ''' <summary>
        ''' stato is a free string forwarded unchanged. Any value not recognised by the service is
        ''' not caught here.
        ''' </summary>
        Public Function getAllAntiVirusQueue(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal stato As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllAntiVirusQueue
            Return MyBase.Channel.getAllAntiVirusQueue(idSetup, idAzienda, stato, criteria)
        End Function
        
        Public Function getAllAntiVirusQueueCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal stato As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllAntiVirusQueueCount
            Return MyBase.Channel.getAllAntiVirusQueueCount(idSetup, idAzienda, stato)
        End Function
        
        ''' <summary>
        ''' These three methods work on one record's queue entry: read it, add it, or remove it.
        ''' addPdVToAntiVirusQueue returns the resulting entry, while the remove method returns
        ''' nothing.
        ''' </summary>
        Public Function getAntiVirusElementFromPdV(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAntiVirusElementFromPdV
            Return MyBase.Channel.getAntiVirusElementFromPdV(idPdV)
        End Function
        
        Public Function addPdVToAntiVirusQueue(ByVal idPdV As String) As FenbeNorWS.AlnoDorFenbeNorPROD.PdVAntivirusSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.addPdVToAntiVirusQueue
            Return MyBase.Channel.addPdVToAntiVirusQueue(idPdV)
        End Function
        
        Public Sub removePdVFromAntiVirusQueue(ByVal idPdV As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.removePdVFromAntiVirusQueue
            MyBase.Channel.removePdVFromAntiVirusQueue(idPdV)
        End Sub
        
        ''' <summary>
        ''' Here dataInizio and dataFine are required Date values, not Nullable ones. The Kind of
        ''' each Date affects how it is serialized, so mixing Local and Utc values can shift the
        ''' range the service receives.
        ''' </summary>
        Public Function getAllLog(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal dataInizio As Date, ByVal dataFine As Date, ByVal levelLog As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LogSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLog
            Return MyBase.Channel.getAllLog(idSetup, idAzienda, dataInizio, dataFine, levelLog, criteria)
        End Function
        
        ''' <summary>
        ''' Count counterpart of getAllLog: pass the same dates and levelLog so the total matches
        ''' the paged rows.
        ''' </summary>
        Public Function getAllLogCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal dataInizio As Date, ByVal dataFine As Date, ByVal levelLog As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLogCount
            Return MyBase.Channel.getAllLogCount(idSetup, idAzienda, dataInizio, dataFine, levelLog)
        End Function
        
        ''' <summary>
        ''' Log entries for a single record, paged by criteria. getAllLogPdVCount gives the total
        ''' for the same idPdV.
        ''' </summary>
        Public Function getAllLogPdV(ByVal idPdV As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LogSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLogPdV
            Return MyBase.Channel.getAllLogPdV(idPdV, criteria)
        End Function
        
        Public Function getAllLogPdVCount(ByVal idPdV As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLogPdVCount
            Return MyBase.Channel.getAllLogPdVCount(idPdV)
        End Function
        
        ''' <summary>
        ''' createUser and updateUser both send a whole UtenteSdC and return a string from the
        ''' service.
        ''' </summary>
        Public Function createUser(ByVal user As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createUser
            Return MyBase.Channel.createUser(user)
        End Function
        
        Public Function updateUser(ByVal user As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateUser
            Return MyBase.Channel.updateUser(user)
        End Function
        
        ''' <summary>
        ''' idAzienda is optional here. getAllUserCount takes the same two filters and returns the
        ''' total.
        ''' </summary>
        Public Function getAllUser(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllUser
            Return MyBase.Channel.getAllUser(idSetup, idAzienda, criteria)
        End Function
        
        Public Function getAllUserCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer)) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllUserCount
            Return MyBase.Channel.getAllUserCount(idSetup, idAzienda)
        End Function
        
        Public Function getUser(ByVal idUser As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getUser
            Return MyBase.Channel.getUser(idUser)
        End Function
        
        ''' <summary>
        ''' Takes no argument, so the user returned depends on the call context the service sees.
        ''' ClientCredentials set on this client must be assigned before the first call, because
        ''' they become read-only once the channel opens.
        ''' </summary>
        Public Function getCurrentUser() As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getCurrentUser
            Return MyBase.Channel.getCurrentUser
        End Function
        
        Public Function deleteUser(ByVal idUser As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.deleteUser
            Return MyBase.Channel.deleteUser(idUser)
        End Function
        
        ''' <summary>
        ''' dataInizio is a required Date. idAzienda may be Nothing while the other identifiers are
        ''' strings. The reply text is returned as is.
        ''' </summary>
        Public Function setSoggettoUtente(ByVal idUtente As String, ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idSoggetto As String, ByVal dataInizio As Date) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.setSoggettoUtente
            Return MyBase.Channel.setSoggettoUtente(idUtente, idSetup, idAzienda, idSoggetto, dataInizio)
        End Function
        
        ''' <summary>
        ''' Returns an array of UtenteSoggettoSdC for one idUtente, as sent by the service.
        ''' </summary>
        Public Function getStoricoSoggettiUtente(ByVal idUtente As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSoggettoSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getStoricoSoggettiUtente
            Return MyBase.Channel.getStoricoSoggettiUtente(idUtente)
        End Function
        
        Public Function getUserByUserName(ByVal username As String) As FenbeNorWS.AlnoDorFenbeNorPROD.UtenteSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getUserByUserName
            Return MyBase.Channel.getUserByUserName(username)
        End Function
        
        ''' <summary>
        ''' createSoggetto and updateSoggetto send the whole SoggettoSdC object named s. Any change
        ''' to its fields is made remotely, not on the local instance.
        ''' </summary>
        Public Function createSoggetto(ByVal s As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createSoggetto
            Return MyBase.Channel.createSoggetto(s)
        End Function
        
        Public Function updateSoggetto(ByVal s As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateSoggetto
            Return MyBase.Channel.updateSoggetto(s)
        End Function
        
        Public Function getSoggetto(ByVal idSoggetto As String) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getSoggetto
            Return MyBase.Channel.getSoggetto(idSoggetto)
        End Function
        
        ''' <summary>
        ''' All three filters are plain strings and may be Nothing. getAllSoggettiCount takes the
        ''' same three for the total.
        ''' </summary>
        Public Function getAllSoggetti(ByVal ruolo As String, ByVal ragSociale As String, ByVal nomeCognome As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggetti
            Return MyBase.Channel.getAllSoggetti(ruolo, ragSociale, nomeCognome, criteria)
        End Function
        
        Public Function getAllSoggettiCount(ByVal ruolo As String, ByVal ragSociale As String, ByVal nomeCognome As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggettiCount
            Return MyBase.Channel.getAllSoggettiCount(ruolo, ragSociale, nomeCognome)
        End Function
        
        ''' <summary>
        ''' delegaFirma is Nullable(Of Boolean), so Nothing can be passed. The count variant below
        ''' takes the same three filters.
        ''' </summary>
        Public Function getAllSoggettiBySignInfo(ByVal codDispositivo As String, ByVal certificatoId As String, ByVal delegaFirma As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggettiBySignInfo
            Return MyBase.Channel.getAllSoggettiBySignInfo(codDispositivo, certificatoId, delegaFirma, criteria)
        End Function
        
        Public Function getAllSoggettiBySignInfoCount(ByVal codDispositivo As String, ByVal certificatoId As String, ByVal delegaFirma As System.Nullable(Of Boolean)) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggettiBySignInfoCount
            Return MyBase.Channel.getAllSoggettiBySignInfoCount(codDispositivo, certificatoId, delegaFirma)
        End Function
        
        ''' <summary>
        ''' Filter-object variant of the queries above. getAllSoggettiParamCount takes only the
        ''' filter, for the matching total.
        ''' </summary>
        Public Function getAllSoggettiParam(ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterSoggettoParam, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggettiParam
            Return MyBase.Channel.getAllSoggettiParam(filter, criteria)
        End Function
        
        Public Function getAllSoggettiParamCount(ByVal filter As FenbeNorWS.AlnoDorFenbeNorPROD.FilterSoggettoParam) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllSoggettiParamCount
            Return MyBase.Channel.getAllSoggettiParamCount(filter)
        End Function
        
        Public Function createAzienda(ByVal az As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createAzienda
            Return MyBase.Channel.createAzienda(az)
        End Function
        
        Public Function updateAzienda(ByVal az As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateAzienda
            Return MyBase.Channel.updateAzienda(az)
        End Function
        
        ''' <summary>
        ''' idAzienda is a String here, while many other methods take it as an Integer or
        ''' Nullable(Of Integer). Callers holding the numeric form must convert it before calling.
        ''' </summary>
        Public Function getAzienda(ByVal idAzienda As String) As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAzienda
            Return MyBase.Channel.getAzienda(idAzienda)
        End Function
        
        ''' <summary>
        ''' Paged list of companies for one idSetup. getAllAziendeCount takes the same idSetup for
        ''' the total.
        ''' </summary>
        Public Function getAllAziende(ByVal idSetup As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.AziendaSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllAziende
            Return MyBase.Channel.getAllAziende(idSetup, criteria)
        End Function
        
        Public Function getAllAziendeCount(ByVal idSetup As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllAziendeCount
            Return MyBase.Channel.getAllAziendeCount(idSetup)
        End Function
        
        Public Function getSoggettiAzienda(ByVal idSetup As String, ByVal idAzienda As Integer) As FenbeNorWS.AlnoDorFenbeNorPROD.SoggettoSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getSoggettiAzienda
            Return MyBase.Channel.getSoggettiAzienda(idSetup, idAzienda)
        End Function
        
        ''' <summary>
        ''' idAzienda is a String here too. elencoIdSoggetti and idSoggettoFirma are sent in the
        ''' same request, and a string comes back.
        ''' </summary>
        Public Function setSoggettiAzienda(ByVal idAzienda As String, ByVal elencoIdSoggetti() As String, ByVal idSoggettoFirma As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.setSoggettiAzienda
            Return MyBase.Channel.setSoggettiAzienda(idAzienda, elencoIdSoggetti, idSoggettoFirma)
        End Function
        
        ''' <summary>
        ''' Returns nothing. requestSetEndpointAzienda below takes a RequestSetWebhookEndpointParam
        ''' instead and returns a string.
        ''' </summary>
        Public Sub setEndpointAzienda(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idEndpoint As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.setEndpointAzienda
            MyBase.Channel.setEndpointAzienda(idSetup, idAzienda, idEndpoint)
        End Sub
        
        Public Function requestSetEndpointAzienda(ByVal request As FenbeNorWS.AlnoDorFenbeNorPROD.RequestSetWebhookEndpointParam) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.requestSetEndpointAzienda
            Return MyBase.Channel.requestSetEndpointAzienda(request)
        End Function
        
        Public Function createTipologia(ByVal tip As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createTipologia
            Return MyBase.Channel.createTipologia(tip)
        End Function
        
        Public Function updateTipologia(ByVal tip As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateTipologia
            Return MyBase.Channel.updateTipologia(tip)
        End Function
        
        ''' <summary>
        ''' deleteTipologia and getTipologia take the identifier as a String, whereas
        ''' setEndpointTipologia and the list filters take idTipologia as a Long. Callers must
        ''' convert between the two forms.
        ''' </summary>
        Public Function deleteTipologia(ByVal idTip As String) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.deleteTipologia
            Return MyBase.Channel.deleteTipologia(idTip)
        End Function
        
        Public Sub setEndpointTipologia(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idTipologia As Long, ByVal idEndpoint As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.setEndpointTipologia
            MyBase.Channel.setEndpointTipologia(idSetup, idAzienda, idTipologia, idEndpoint)
        End Sub
        
        Public Function getTipologia(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getTipologia
            Return MyBase.Channel.getTipologia(id)
        End Function
        
        ''' <summary>
        ''' The optional idTipologia filter is Nullable(Of Long). getAllTipologieCount takes the
        ''' same three filters for the total.
        ''' </summary>
        Public Function getAllTipologie(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Long), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllTipologie
            Return MyBase.Channel.getAllTipologie(idSetup, idAzienda, idTipologia, criteria)
        End Function
        
        Public Function getAllTipologieCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal idTipologia As System.Nullable(Of Long)) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllTipologieCount
            Return MyBase.Channel.getAllTipologieCount(idSetup, idAzienda, idTipologia)
        End Function
        
        ''' <summary>
        ''' createLavoro and updateLavoro send a whole LavoroSdC. The idLavoro used by getLavoro,
        ''' createPdA and unlockPdASchedule is a String.
        ''' </summary>
        Public Function createLavoro(ByVal l As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createLavoro
            Return MyBase.Channel.createLavoro(l)
        End Function
        
        Public Function updateLavoro(ByVal l As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateLavoro
            Return MyBase.Channel.updateLavoro(l)
        End Function
        
        Public Function getLavoro(ByVal idLavoro As String) As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getLavoro
            Return MyBase.Channel.getLavoro(idLavoro)
        End Function
        
        ''' <summary>
        ''' descrizione is forwarded as a plain string filter. getAllLavoriCount takes the same
        ''' three filters for the total.
        ''' </summary>
        Public Function getAllLavori(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal descrizione As String, ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.LavoroSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLavori
            Return MyBase.Channel.getAllLavori(idSetup, idAzienda, descrizione, criteria)
        End Function
        
        Public Function getAllLavoriCount(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal descrizione As String) As Long Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllLavoriCount
            Return MyBase.Channel.getAllLavoriCount(idSetup, idAzienda, descrizione)
        End Function
        
        ''' <summary>
        ''' createWebhookEndpoint returns a string, while updateWebhookEndpoint is a Sub, so an
        ''' update reports nothing back except through an exception.
        ''' </summary>
        Public Function createWebhookEndpoint(ByVal endpoint As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.createWebhookEndpoint
            Return MyBase.Channel.createWebhookEndpoint(endpoint)
        End Function
        
        Public Sub updateWebhookEndpoint(ByVal endpoint As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.updateWebhookEndpoint
            MyBase.Channel.updateWebhookEndpoint(endpoint)
        End Sub
        
        ''' <summary>
        ''' disabled and suspended are Nullable(Of Boolean) and may be Nothing. No count method for
        ''' this query exists in this client.
        ''' </summary>
        Public Function getAllWebhookEndpoints(ByVal name As String, ByVal disabled As System.Nullable(Of Boolean), ByVal suspended As System.Nullable(Of Boolean), ByVal criteria As FenbeNorWS.AlnoDorFenbeNorPROD.PagingCriteria) As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllWebhookEndpoints
            Return MyBase.Channel.getAllWebhookEndpoints(name, disabled, suspended, criteria)
        End Function
        
        Public Function getWebhookEndpoint(ByVal id As String) As FenbeNorWS.AlnoDorFenbeNorPROD.WebhookEndpointSdC Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getWebhookEndpoint
            Return MyBase.Channel.getWebhookEndpoint(id)
        End Function
        
        ''' <summary>
        ''' idAzienda is optional, and the message options travel inside
        ''' SendPreservationMessagesParam. Only a string comes back.
        ''' </summary>
        Public Function requestSendWebhookPreservationMessages(ByVal idSetup As String, ByVal idAzienda As System.Nullable(Of Integer), ByVal sendMessageParam As FenbeNorWS.AlnoDorFenbeNorPROD.SendPreservationMessagesParam) As String Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.requestSendWebhookPreservationMessages
            Return MyBase.Channel.requestSendWebhookPreservationMessages(idSetup, idAzienda, sendMessageParam)
        End Function
        
        ''' <summary>
        ''' The sole argument is a RelevantDocumentAgentType value, serialized as part of the
        ''' request.
        ''' </summary>
        Public Function getRelevantDocuments(ByVal agentType As FenbeNorWS.AlnoDorFenbeNorPROD.RelevantDocumentAgentType) As FenbeNorWS.AlnoDorFenbeNorPROD.RelevantDocumentSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getRelevantDocuments
            Return MyBase.Channel.getRelevantDocuments(agentType)
        End Function
        
        ''' <summary>
        ''' Lists permissions for one user within a setup and company. getPermessiTipologia below
        ''' lists them by idTipologia instead.
        ''' </summary>
        Public Function getAllTipologiaPermessi(ByVal idSetup As String, ByVal idAzienda As Integer, ByVal idUtente As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getAllTipologiaPermessi
            Return MyBase.Channel.getAllTipologiaPermessi(idSetup, idAzienda, idUtente)
        End Function
        
        Public Function getPermessiTipologia(ByVal idTipologia As String) As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC() Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.getPermessiTipologia
            Return MyBase.Channel.getPermessiTipologia(idTipologia)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one call, while addPermessoTipologia sends a single entry.
        ''' Neither returns a value.
        ''' </summary>
        Public Sub setPermessiTipologia(ByVal listTipPermessiUtenteSdC() As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.setPermessiTipologia
            MyBase.Channel.setPermessiTipologia(listTipPermessiUtenteSdC)
        End Sub
        
        ''' <summary>
        ''' removePermessiTipologia takes only idTipologia. removePermessoTipologia, one letter
        ''' different, also takes idUtente, so the two are easy to mix up when calling.
        ''' </summary>
        Public Sub removePermessiTipologia(ByVal idTipologia As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.removePermessiTipologia
            MyBase.Channel.removePermessiTipologia(idTipologia)
        End Sub
        
        Public Sub removePermessoTipologia(ByVal idTipologia As String, ByVal idUtente As String) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.removePermessoTipologia
            MyBase.Channel.removePermessoTipologia(idTipologia, idUtente)
        End Sub
        
        Public Sub addPermessoTipologia(ByVal tipPermessiUtenteSdC As FenbeNorWS.AlnoDorFenbeNorPROD.TipologiaPermessiUtenteSdC) Implements FenbeNorWS.AlnoDorFenbeNorPROD.IRepositoryService.addPermessoTipologia
            MyBase.Channel.addPermessoTipologia(tipPermessiUtenteSdC)
        End Sub
    End Class
    
End Namespace

Namespace CalriTec
    
    ''' <summary>
    ''' XML-serializable data object with change notification. The XmlType namespace must match the
    ''' one the counterpart uses, or XmlSerializer will not recognise the elements. Serializable
    ''' lets runtime serializers persist the instance as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class StatisticheArchivio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for Archiviazione. It starts as Nothing, and XmlSerializer leaves out a
        ''' property that is Nothing when writing.
        ''' </summary>
        Private archiviazioneField As StatisticheArchiviazione
        
        Private conservazioneField As StatisticheConservazione
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' The Order values 0, 1 and 2 fix the element sequence. A new property must get its own
        ''' Order, because XmlSerializer rejects a type where only some members set Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Archiviazione() As StatisticheArchiviazione
            Get
                Return Me.archiviazioneField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property sees the new value. There is no equality check, so assigning the same
                ' value, or deserialization setting it, still notifies.
                Me.archiviazioneField = value
                ' The property name is passed as a string literal, so renaming the property
                ' without updating this text makes data bindings stop refreshing.
                Me.RaisePropertyChanged("Archiviazione")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Conservazione() As StatisticheConservazione
            Get
                Return Me.conservazioneField
            End Get
            Set
                ' Same pattern: store the value first, then notify under the literal name
                ' "Conservazione".
                Me.conservazioneField = value
                Me.RaisePropertyChanged("Conservazione")
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorMessage is written third, after both statistics elements, because of Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
                Me.RaisePropertyChanged("ErrorMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Single change event shared by all three properties. Handlers tell them apart by
        ''' PropertyName in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event too. RaiseEvent does nothing when no
        ''' handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same serialization and notification pattern as StatisticheArchivio, applied to one
    ''' array-valued property. The two classes share no state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class StatisticheArchiviazione
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the whole ReportTipologia array. Replacing the array raises PropertyChanged, but
        ''' changing elements in place does not.
        ''' </summary>
        Private statisticheReportTipologiaField() As ReportTipologia
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named after the property, with one child element per
        ''' ReportTipologia, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property StatisticheReportTipologia() As ReportTipologia()
            Get
                Return Me.statisticheReportTipologiaField
            End Get
            Set
                ' The reference is stored as given, so the caller and this object share the same
                ' array after the assignment.
                Me.statisticheReportTipologiaField = value
                Me.RaisePropertyChanged("StatisticheReportTipologia")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own PropertyChanged event, so subscribers must attach to every
        ''' object whose changes they want to observe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in StatisticheArchivio: the sender is always Me and the name is the
        ''' literal given by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
