' Exposes to COM clients a wrapper over two SOAP services: a repository service, reached over
' HTTPS with a user name token in each message, used to check, upload and export zip packages and
' to list repositories, and a second service, given the user name and password bytes as call
' arguments, used to list document types. Each public call builds a fresh proxy from
' UsaServerDiTest, NomeUtente and Password, so these must be set first, and repository proxies are
' closed in a Finally through CloseClient. Failures are rethrown wrapped in an exception whose
' message ManageError builds, logs and keeps in LastErrorMessage and LastErrorDump. Option Compare
' Text makes the Like and = string tests below case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Net.Security
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports System.Security.Cryptography.X509Certificates
Imports FenbeNorWS


''' <summary>
''' ComClass takes the three GUIDs below as class, interface and events identity, and the DispId on
''' each public member fixes the dispatch number late-bound callers use.
''' </summary>
<ComClass(AlnoDorFenbeNor.ClassId, AlnoDorFenbeNor.InterfaceId, AlnoDorFenbeNor.EventsId)>
Public Class AlnoDorFenbeNor

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "DD746B06-AD1F-496A-B704-5DDC3FA6E036"
    Public Const InterfaceId As String = "05B04693-E3F6-49F1-AFE4-59FCDFCCC971"
    Public Const EventsId As String = "AC2266D4-964C-4F2B-AB1A-FA6977273FBF"
#End Region

#Region "Properties configurabili"
    ''' <summary>
    ''' False selects the production addresses; both proxy builders read it on every call, so
    ''' changing it affects the next call without rebuilding anything.
    ''' </summary>
    Private mUsaServerDiTest As Boolean = False
    ''' <summary>
    ''' Sent as the message user name to the repository service and as a plain argument to the
    ''' type-listing operation; nothing here checks it for Nothing.
    ''' </summary>
    Private mNomeUtente As String
    Private mPassword As String
#End Region

#Region "Private -> Genera WS Proxy per ogni chiamata"

    ''' <summary>
    ''' Builds a new repository proxy for a single call; the caller owns it and must pass it to
    ''' CloseClient, which every public caller does in its Finally block.
    ''' </summary>
    Private Function GetWsFenbeNorClient() As AlnoDorFenbeNorPROD.RepositoryServiceClient
        Utils.ForceTls12_13()

        ' The mode given to the constructor is replaced by TransportWithMessageCredential two
        ' lines below: HTTPS protects the channel and the user name and password travel as a
        ' message token.
        Dim binding = New WSHttpBinding(SecurityMode.None)
        binding.Name = "wsHttpsBinding_IConservazioneSostitutiva"
        binding.Security.Mode = SecurityMode.TransportWithMessageCredential
        binding.Security.Transport.ClientCredentialType = HttpClientCredentialType.Basic
        binding.Security.Message.ClientCredentialType = MessageCredentialType.UserName
        ' These limits of 100,000,000 bytes, about 95 MB, let a whole zip package or exported
        ' archive fit in one buffered message; a larger reply fails the call with a quota error.
        binding.MaxReceivedMessageSize = 100000000
        binding.MaxBufferPoolSize = 100000000
        binding.ReaderQuotas.MaxArrayLength = 100000000

        ' The program's configuration may name each address (appSettings); otherwise the
        ' address written here is used.
        Dim addressString As String = If(UsaServerDiTest,
            If(ConfigurationManager.AppSettings("RepositoryServiceTestUrl"), "https://testsdc2csolution.solutiondocondemand.com/Repositoryservice.svc"),
            If(ConfigurationManager.AppSettings("RepositoryServiceUrl"), "https://sdc2csolution.solutiondocondemand.com/Repositoryservice.svc"))
        ' The address is resolved on every call, so edited appSettings values or a toggled
        ' UsaServerDiTest take effect on the next proxy.
        Dim address = New EndpointAddress(addressString)
        Dim newClient = New AlnoDorFenbeNorPROD.RepositoryServiceClient(binding, address)

        newClient.ClientCredentials.UserName.UserName = NomeUtente
        newClient.ClientCredentials.UserName.Password = Password

        ' ChainTrust accepts the service certificate only if it chains to a trusted root; the
        ' constructor's process-wide callback also rejects any certificate with policy errors.
        newClient.ClientCredentials.ServiceCertificate.Authentication.CertificateValidationMode = System.ServiceModel.Security.X509CertificateValidationMode.ChainTrust

        Return newClient
    End Function

    ''' <summary>
    ''' Builds a proxy for the type-listing service; unless pSkipUserPasswordCheck is True it first
    ''' verifies the credentials, so a rejected login surfaces here as an exception before any
    ''' listing call.
    ''' </summary>
    Private Function GetWsSolDocClient(
        Optional pSkipUserPasswordCheck As Boolean = False
        ) As FenbeNorWS.CalriTec.Service_SolutionDocSoapClient

        Utils.ForceTls12_13()

        Dim binding = New BasicHttpBinding(BasicHttpSecurityMode.None)
        binding.Name = "basicHttpsBinding_ISolutionDoc"
        ' Transport security means HTTPS with no binding-level client credential; the user name
        ' and password bytes are passed as arguments of each operation instead.
        binding.Security.Mode = BasicHttpSecurityMode.Transport

        binding.ReaderQuotas.MaxArrayLength = 100000000
        binding.ReaderQuotas.MaxBytesPerRead = 100000000
        ' Every reader quota is raised to the same 100,000,000 value so large type lists are not
        ' cut off by the default quotas.
        binding.ReaderQuotas.MaxDepth = 100000000
        binding.ReaderQuotas.MaxNameTableCharCount = 100000000
        binding.ReaderQuotas.MaxStringContentLength = 100000000

        binding.MaxBufferSize = 100000000
        binding.MaxReceivedMessageSize = 100000000
        binding.MaxBufferPoolSize = 100000000
        binding.ReaderQuotas.MaxArrayLength = 100000000

        Dim addressString As String = If(UsaServerDiTest,
            If(ConfigurationManager.AppSettings("SolutionDocServiceTestUrl"), "https://testformpa2.solutiondocondemand.com/SolutionDOC/Service_SolutionDOC_Main.asmx"),
            If(ConfigurationManager.AppSettings("SolutionDocServiceUrl"), "https://legal.solutiondocondemand.com/SolutionDOC/Service_SolutionDOC_Main.asmx"))
        Dim address = New EndpointAddress(addressString)
        Dim newClient = New FenbeNorWS.CalriTec.Service_SolutionDocSoapClient(binding, address)

        ' CheckUserPassword builds its own proxy with the skip flag set, which keeps this check
        ' from calling itself again; the cost is one extra service round trip per proxy.
        If Not pSkipUserPasswordCheck Then ThrowExceptionOnWrongUserPassword()

        Return newClient
    End Function

    ''' <summary>
    ''' Encoding.ASCII turns every non-ASCII character into '?', so such passwords reach the service
    ''' altered; a Nothing Password makes GetBytes throw ArgumentNullException, which the calling
    ''' method wraps.
    ''' </summary>
    Private Function GetPasswordAsByteArray() As Byte()

        Return System.Text.Encoding.ASCII.GetBytes(Password)
    End Function

    ''' <summary>
    ''' Releases a proxy without ever throwing, so it can run in a Finally block without hiding the
    ''' call's own result or exception; Nothing, from a proxy that was never built, is ignored.
    ''' </summary>
    Private Sub CloseClient(pClient As ICommunicationObject)
        If pClient Is Nothing Then Return
        Try
            ' Close on a faulted channel would throw, so a faulted channel goes straight to Abort;
            ' Close on a healthy one can still fail, for example on timeout, and then falls to the
            ' Abort below.
            If pClient.State = CommunicationState.Faulted Then
                pClient.Abort()
            Else
                pClient.Close()
            End If
        Catch
            ' Abort can fail too, for a channel that could not be made; the call's own result or
            ' error stands.
            Try
                pClient.Abort()
            Catch
            End Try
        End Try
    End Sub

#End Region

#Region "Contructor"
    ''' <summary>
    ''' Sets the callback on the static ServicePointManager, so it applies to the whole process, not
    ''' just this instance: a server certificate is accepted only when there are no policy errors,
    ''' and each new instance sets it again.
    ''' </summary>
    Sub New()

        System.Net.ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(
            Function(sender As Object, certificate As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) sslPolicyErrors = SslPolicyErrors.None)
    End Sub
#End Region
#Region "Public Properties"

    <DispId(1)>
    Public Property UsaServerDiTest As Boolean
        Get
            Return Me.mUsaServerDiTest
        End Get
        Set(value As Boolean)
            Me.mUsaServerDiTest = value
        End Set
    End Property

    <DispId(2)>
    Public Property NomeUtente() As String
        Get
            Return Me.mNomeUtente
        End Get
        Set(value As String)
            Me.mNomeUtente = value
        End Set
    End Property

    <DispId(3)>
    Public Property Password() As String
        Get
            Return Me.mPassword
        End Get
        Set(value As String)
            Me.mPassword = value
        End Set
    End Property
#End Region

#Region "Public Methods"
    <DispId(4)>
    Public Function checkIndicePdV(
            pZipFilePathName As String,
            pPdV_VerificaFirmaFiles As Boolean
        ) As String()

        ' Starts as Nothing so that CloseClient in the Finally skips it when building the proxy
        ' itself failed.
        Dim containerService As AlnoDorFenbeNorPROD.RepositoryServiceClient = Nothing
        Try

            containerService = GetWsFenbeNorClient()

            Dim vParemeters As New Dictionary(Of String, Object)
            ' Here the flag goes into the dictionary as a Boolean value, while
            ' createDocument2_VersionPolicies sends its flags as the text of Boolean.ToString.
            vParemeters.Add("PdV_VerificaFirmaFiles", pPdV_VerificaFirmaFiles)


            Dim pdvCs = New AlnoDorFenbeNorPROD.ContentStream()
            pdvCs.filename = Path.GetFileName(pZipFilePathName)
            ' The whole zip is read into memory; a missing or locked file throws from
            ' File.ReadAllBytes and reaches the Catch below, where it is wrapped.
            pdvCs.stream = File.ReadAllBytes(pZipFilePathName)
            pdvCs.length = CUInt(pdvCs.stream.Length)
            pdvCs.mimeType = "application/zip"

            ' The service's string array is returned to the caller unchanged.
            Dim documentId = containerService.checkIndicePdV(
                vParemeters,
                pdvCs)

            Return documentId
        Catch ex As Exception
            ' Parameter values are appended to the wrapped message so the log shows which file and
            ' flag failed.
            Dim cDebugData As String = " - pZipFilePathName = " & pZipFilePathName & " - pPdV_VerificaFirmaFiles = " & pPdV_VerificaFirmaFiles
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        Finally
            CloseClient(containerService)
        End Try

    End Function

    ''' <summary>
    ''' Uploads with versioning state 0 and no policies; an error raised below is wrapped at each of
    ''' the three layers, so ManageError logs it once per layer and LastErrorMessage ends with the
    ''' outermost text, which contains the inner ones.
    ''' </summary>
    <DispId(5)>
    Function createDocument(
            pRepositoryId_Opzionale As String,
            pZipFilePathName As String,
            pPdV_VerificaFirmaFiles As Boolean
        ) As String
        Try
            Return createDocument_VersionPolicies(pRepositoryId_Opzionale, pZipFilePathName, pPdV_VerificaFirmaFiles, 0, Nothing)
        Catch ex As Exception
            Dim cDebugData As String = " - pRepositoryId_Opzionale = " & pRepositoryId_Opzionale & " - pZipFilePathName = " & pZipFilePathName & " - pPdV_VerificaFirmaFiles = " & pPdV_VerificaFirmaFiles
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try

    End Function

    ''' <summary>
    ''' Same upload as createDocument but lets the caller choose the versioning state, still with no
    ''' policies.
    ''' </summary>
    <DispId(6)>
    Public Function createDocument_Version(pRepositoryId_Opzionale As String, pZipFilePathName As String, pPdV_VerificaFirmaFiles As Boolean, pVersioningState As Integer) As String

        Try
            Return createDocument_VersionPolicies(pRepositoryId_Opzionale, pZipFilePathName, pPdV_VerificaFirmaFiles, pVersioningState, Nothing)
        Catch ex As Exception
            Dim cDebugData As String = " - pRepositoryId_Opzionale = " & pRepositoryId_Opzionale & " - pZipFilePathName = " & pZipFilePathName & " - pPdV_VerificaFirmaFiles = " & pPdV_VerificaFirmaFiles & " - pVersioningState = " & pVersioningState
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try
    End Function

    ''' <summary>
    ''' Uploads without producer signature options: False and two empty strings fill the signature
    ''' fields of createDocument2_VersionPolicies.
    ''' </summary>
    <DispId(7)>
    Public Function createDocument_VersionPolicies(pRepositoryId_Opzionale As String, pZipFilePathName As String, pPdV_VerificaFirmaFiles As Boolean, pVersioningState As Integer, pPolicies() As String) As String

        Try
            Return createDocument2_VersionPolicies(pRepositoryId_Opzionale, pZipFilePathName, pPdV_VerificaFirmaFiles, False, "", "", pVersioningState, pPolicies)
        Catch ex As Exception
            Dim cDebugData As String = " - pRepositoryId_Opzionale = " & pRepositoryId_Opzionale & " - pZipFilePathName = " & pZipFilePathName & " - pPdV_VerificaFirmaFiles = " & pPdV_VerificaFirmaFiles & " - pVersioningState = " & pVersioningState
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try

    End Function

    ''' <summary>
    ''' Downloads an archive by ID and saves it as a zip; returns True when the file was written and
    ''' False when pOverwriteExistingFile is False and the file already exists.
    ''' </summary>
    <DispId(8)>
    Public Function exportRdV(pIdRdV As String, pSaveZipFilePathName As String, pOverwriteExistingFile As Boolean) As Boolean

        Dim vClient As AlnoDorFenbeNorPROD.RepositoryServiceClient = Nothing
        Try
            vClient = GetWsFenbeNorClient()
            ' The download happens before the existence check, so when the file exists and
            ' overwriting is off the bytes are fetched and then discarded.
            Dim RdV As Byte() = vClient.exportRdV(pIdRdV)

            If pOverwriteExistingFile Then
                File.WriteAllBytes(pSaveZipFilePathName, RdV)
                Return True
            Else
                If Not File.Exists(pSaveZipFilePathName) Then
                    File.WriteAllBytes(pSaveZipFilePathName, RdV)
                    Return True
                End If
            End If

            ' Reached only when overwriting is off and the target file is already present; the
            ' existing file is left untouched.
            Return False

        Catch ex As Exception
            Dim cDebugData As String = " - pIdRdV = " & pIdRdV & " - pSaveZipFilePathName = " & pSaveZipFilePathName & " - pOverwriteExistingFile = " & pOverwriteExistingFile
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        Finally
            CloseClient(vClient)
        End Try

    End Function

    ''' <summary>
    ''' Returns the service's reply as Object so COM callers receive it late-bound; its shape is
    ''' whatever the proxy declares.
    ''' </summary>
    <DispId(9)>
    Public Function checkArchiviazionePdV(pIdPdV As String) As Object
        Dim vClient As AlnoDorFenbeNorPROD.RepositoryServiceClient = Nothing
        Try
            vClient = GetWsFenbeNorClient()
            Return vClient.checkArchiviazionePdV(pIdPdV)
        Catch ex As Exception
            Dim cDebugData As String = " - pIdPdV = " & pIdPdV
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        Finally
            CloseClient(vClient)
        End Try

    End Function

    ''' <summary>
    ''' Returns the type ID whose name matches a Like pattern, lowercased; no match gives an empty
    ''' string and more than one match throws with every matching ID and name listed.
    ''' </summary>
    <DispId(10)>
    Function GetIdTipologia(pIdAzienda As String, pStringaDaCercare_accettaCaratteriJolly As String) As String

        Try


            ' GetWsSolDocClient checks the credentials first, so wrong credentials throw before
            ' this listing call runs.
            Dim vRetTipologie As Object() = GetWsSolDocClient().SolutionScan_GetTipologie(NomeUtente, GetPasswordAsByteArray(), pIdAzienda)

            Dim vRet As String = ""
            Dim vRetFound As String = ""
            Dim vRetFoundCount As Integer = 0

            ' Both sides are lowercased, and Option Compare Text also makes Like case-insensitive,
            ' so "FATT*" and "fatt*" select the same names.
            pStringaDaCercare_accettaCaratteriJolly = pStringaDaCercare_accettaCaratteriJolly.ToLower

            ' Each element must itself be an array of name then ID; any other element makes the
            ' For Each conversion throw InvalidCastException.
            For Each vRetTipologia As Object() In vRetTipologie
                ' vRetTipologia(0) = Valore(Nome)
                ' vRetTipologia(1) = Chiave(Id)
                Dim cTipoNome As String = (Utils.NullToString(vRetTipologia(0), "")).ToLower
                Dim cTipoID As String = (Utils.NullToString(vRetTipologia(1), "")).ToLower

                ' Like wildcards apply: * any run, ? one character, # one digit, [ ] a set; for
                ' example "fattura*" matching "Fattura attiva" and "Fattura passiva" gives a count
                ' of 2 and the exception below.
                If (cTipoNome Like pStringaDaCercare_accettaCaratteriJolly) Then
                    vRetFoundCount += 1
                    vRet = cTipoID
                    vRetFound &= "ID = " & cTipoID & ", Nome = " & cTipoNome & " - "
                End If

            Next vRetTipologia

            ' With exactly one match vRet holds that ID; with none it is still the empty string it
            ' started as.
            If vRetFoundCount > 1 Then
                Throw New Exception("Errore: sono trovati " & vRetFoundCount & " IdTipologia per la stringa di ricerca '" & pStringaDaCercare_accettaCaratteriJolly & "' --> Id trovati: " & vRetFound)
            Else
                Return vRet
            End If

        Catch ex As Exception
            Dim cDebugData As String = " - pIdAzienda = " & pIdAzienda & " - pStringaDaCercare_accettaCaratteriJolly = " & pStringaDaCercare_accettaCaratteriJolly
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try

    End Function

    ''' <summary>
    ''' Looks up the name for a type ID, compared case-insensitively; no match returns an empty
    ''' string and duplicate IDs throw listing every name found.
    ''' </summary>
    <DispId(11)>
    Function GetNomeTipologia(pIdAzienda As String, pIdTipologia As String) As String

        Try


            Dim vRetTipologie As Object() = GetWsSolDocClient().SolutionScan_GetTipologie(NomeUtente, GetPasswordAsByteArray(), pIdAzienda)

            Dim vRet As String = ""
            Dim vRetFound As String = ""
            Dim vRetFoundCount As Integer = 0

            pIdTipologia = pIdTipologia.ToLower

            For Each vRetTipologia As Object() In vRetTipologie
                ' vRetTipologia(0) = Valore(Nome)
                ' vRetTipologia(1) = Chiave(Id)
                Dim cTipoNome As String = Utils.NullToString(vRetTipologia(0), "")
                ' Only the ID is lowercased; the name is returned with its original case.
                Dim cTipoID As String = (Utils.NullToString(vRetTipologia(1), "")).ToLower

                If cTipoID = pIdTipologia Then
                    vRetFoundCount += 1
                    vRet = cTipoNome
                    vRetFound &= "ID = " & cTipoID & ", Nome = " & cTipoNome & " - "
                End If

            Next vRetTipologia

            If vRetFoundCount > 1 Then
                Throw New Exception("Errore: sono trovati " & vRetFoundCount & " nomi per l'ID '" & pIdTipologia & "' --> Nomi trovati: " & vRetFound)
            Else
                Return vRet
            End If

        Catch ex As Exception
            ' pIdTipologia was lowercased above, so the debug text shows the lowercased ID, not
            ' the caller's original.
            Dim cDebugData As String = " - pIdAzienda = " & pIdAzienda & " - pIdTipologia = " & pIdTipologia
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try
    End Function

    ''' <summary>
    ''' Lists every type as "ID,Name" in service order, keeping the original case; an empty reply
    ''' gives an empty array rather than Nothing.
    ''' </summary>
    <DispId(12)>
    Public Function GetElencoIdTipologiaNome(pIdAzienda As String) As String()

        Try

            Dim vServ = GetWsSolDocClient()
            Dim result As String() = New String() {}
            Dim vRetTipologie As Object() = vServ.SolutionScan_GetTipologie(NomeUtente, GetPasswordAsByteArray, pIdAzienda)

            If vRetTipologie.Length > 0 Then

                ReDim result(vRetTipologie.Length - 1)

                For cN As Integer = 0 To vRetTipologie.Length - 1
                    Dim vRetTipologia As Object() = vRetTipologie(cN)
                    ' vRetTipologia(0) = Valore(Nome)
                    ' vRetTipologia(1) = Chiave(Id)
                    Dim cTipoNome As String = Utils.NullToString(vRetTipologia(0), "")
                    Dim cTipoID As String = Utils.NullToString(vRetTipologia(1), "")
                    ' The ID comes first, so splitting at the first comma gives back the name even
                    ' if the name contains commas, provided the ID has none.
                    result(cN) = cTipoID & "," & cTipoNome
                Next cN
            End If

            Return result
        Catch ex As Exception
            Dim cDebugData As String = " - pIdAzienda = " & pIdAzienda
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try
    End Function

    ''' <summary>
    ''' Uploads a zip package with signature and versioning options after logging its inputs,
    ''' resolving the repository when none is given; createDocument, createDocument_Version,
    ''' createDocument_VersionPolicies and createDocument2 all end here.
    ''' </summary>
    <DispId(13)>
    Public Function createDocument2_VersionPolicies(pRepositoryId_Opzionale As String, pZipFilePathName As String, pPdV_VerificaFirmaFiles As Boolean, pFirma_OggettiProduttore As Boolean, pFirma_IdSoggettoFirmatario As String, pFirma_TipoFirma As String, pVersioningState As Integer, pPolicies() As String) As String
        Dim vClient As AlnoDorFenbeNorPROD.RepositoryServiceClient = Nothing
        Try

            ' The entry log has its own Try so a failure while describing the inputs, for example
            ' reading the file length, is logged instead of stopping the upload.
            Try
                Dim vDebugDetails As String = ""
                vDebugDetails = "pRepositoryId_Opzionale = " & Utils.NullToString(pRepositoryId_Opzionale, "") & " - " &
                                "pPdV_VerificaFirmaFiles = " & Utils.NullToString(pPdV_VerificaFirmaFiles, "") & " - " &
                                "pFirma_OggettiProduttore = " & Utils.NullToString(pFirma_OggettiProduttore, "") & " - " &
                                "pFirma_IdSoggettoFirmatario = " & Utils.NullToString(pFirma_IdSoggettoFirmatario, "") & " - " &
                                "pFirma_TipoFirma = " & Utils.NullToString(pFirma_TipoFirma, "") & " - " &
                                "pVersioningState = " & Utils.NullToString(pVersioningState, "") & " - " &
                                "pZipFilePathName = " & Utils.NullToString(pZipFilePathName, "") & " - " &
                                "pZipFilePathName Exist = " & File.Exists(Utils.NullToString(pZipFilePathName, "")) & " - "
                ' The length is read only for an existing file, since FileInfo.Length throws for a
                ' missing one.
                If File.Exists(Utils.NullToString(pZipFilePathName, "")) Then
                    vDebugDetails &= "pZipFilePathName Length = " & New FileInfo(pZipFilePathName).Length & " - "
                End If
                ReallyCommonCommand.LogMessage("ENTER createDocument2_VersionPolicies", vDebugDetails)
            Catch ex As Exception
                ReallyCommonCommand.LogMessage("ENTER createDocument2_VersionPolicies", ex.ToString())
            End Try


            ' The proxy is built before the file check, so a missing file still passes through
            ' CloseClient in the Finally.
            vClient = GetWsFenbeNorClient()

            Dim pParemeters = New Dictionary(Of String, Object)
            ' Booleans are sent as "True" or "False" text, and Nothing strings as empty strings,
            ' so every dictionary value is a string.
            pParemeters.Add("PdV_VerificaFirmaFiles", pPdV_VerificaFirmaFiles.ToString)
            pParemeters.Add("Firma_OggettiProduttore", pFirma_OggettiProduttore.ToString)
            pParemeters.Add("Firma_IdSoggettoFirmatario", Utils.NullToString(pFirma_IdSoggettoFirmatario, ""))
            pParemeters.Add("Firma_TipoFirma", Utils.NullToString(pFirma_TipoFirma, ""))

            Dim pdvCs = New AlnoDorFenbeNorPROD.ContentStream()

            ' NullToString turns a Nothing path into "", for which File.Exists returns False, so a
            ' Nothing path takes the error branch instead of throwing inside Path or File.
            If File.Exists(Utils.NullToString(pZipFilePathName, "")) Then
                pdvCs.filename = Path.GetFileName(pZipFilePathName)
                pdvCs.stream = File.ReadAllBytes(pZipFilePathName)
                pdvCs.length = CUInt(pdvCs.stream.Length)
                pdvCs.mimeType = "application/zip"
            Else
                Dim vDebugDetails As String
                vDebugDetails = " - pRepositoryId_Opzionale = " & Utils.NullToString(pRepositoryId_Opzionale, "") &
                    " - pZipFilePathName = " & Utils.NullToString(pZipFilePathName, "") &
                    " - pPdV_VerificaFirmaFiles = " & Utils.NullToString(pPdV_VerificaFirmaFiles, "") &
                    " - pFirma_OggettiProduttore = " & Utils.NullToString(pFirma_OggettiProduttore, "") &
                    " - pFirma_IdSoggettoFirmatario = " & Utils.NullToString(pFirma_IdSoggettoFirmatario, "") &
                    " - pFirma_TipoFirma = " & Utils.NullToString(pFirma_TipoFirma, "") &
                    " - pVersioningState = " & Utils.NullToString(pVersioningState, "")
                ReallyCommonCommand.LogMessage("ERROR createDocument2_VersionPolicies", vDebugDetails)
                ' Thrown inside the outer Try, so the Catch below logs it again and wraps it
                ' through ManageError.
                Throw New Exception("Errore: file " & Utils.NullToString(pZipFilePathName, "") & " NON TROVATO")
            End If

            ' Under VB string comparison Nothing equals "", so both an empty and a Nothing
            ' repository ID trigger the lookup, which opens a second proxy and requires exactly
            ' one repository.
            If pRepositoryId_Opzionale = "" Then
                pRepositoryId_Opzionale = GetRepositoryID()
            End If

            ' CType converts any integer to the enum without a range check, so a value the service
            ' does not define is sent as it is and rejected only by the service, if at all.
            Dim pdvDocId As String = vClient.createDocument(pRepositoryId_Opzionale, pParemeters, pdvCs, CType(pVersioningState, AlnoDorFenbeNorPROD.VersioningState), pPolicies)

            ReallyCommonCommand.LogMessage("EXIT createDocument2_VersionPolicies", "Ret = " & pdvDocId)

            Return pdvDocId
        Catch ex As Exception
            ' The full exception text is logged here before ManageError logs its own formatted
            ' message.
            ReallyCommonCommand.LogMessage("ERROR createDocument2_VersionPolicies", "Exception = " & ex.ToString)
            Dim cDebugData As String
            cDebugData = " - pRepositoryId_Opzionale = " & Utils.NullToString(pRepositoryId_Opzionale, "") &
                " - pZipFilePathName = " & Utils.NullToString(pZipFilePathName, "") &
                " - pPdV_VerificaFirmaFiles = " & Utils.NullToString(pPdV_VerificaFirmaFiles, "") &
                " - pFirma_OggettiProduttore = " & Utils.NullToString(pFirma_OggettiProduttore, "") &
                " - pFirma_IdSoggettoFirmatario = " & Utils.NullToString(pFirma_IdSoggettoFirmatario, "") &
                " - pFirma_TipoFirma = " & Utils.NullToString(pFirma_TipoFirma, "") &
                " - pVersioningState = " & Utils.NullToString(pVersioningState, "")
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        Finally
            CloseClient(vClient)
        End Try
    End Function


    ''' <summary>
    ''' Signature options without versioning: state 0 and Nothing policies are passed on.
    ''' </summary>
    <DispId(14)>
    Function createDocument2(pRepositoryId_Opzionale As String, pZipFilePathName As String, pPdV_VerificaFirmaFiles As Boolean, pFirma_OggettiProduttore As Boolean, pFirma_IdSoggettoFirmatario As String, pFirma_TipoFirma As String) As String
        Try
            Return createDocument2_VersionPolicies(pRepositoryId_Opzionale, pZipFilePathName, pPdV_VerificaFirmaFiles, pFirma_OggettiProduttore, pFirma_IdSoggettoFirmatario, pFirma_TipoFirma, 0, Nothing)
        Catch ex As Exception
            Dim cDebugData As String
            cDebugData = " - pRepositoryId_Opzionale = " & pRepositoryId_Opzionale & " - pZipFilePathName = " & pZipFilePathName & " - pPdV_VerificaFirmaFiles = " & pPdV_VerificaFirmaFiles & " - pFirma_OggettiProduttore = " & pFirma_OggettiProduttore & " - pFirma_IdSoggettoFirmatario = " & pFirma_IdSoggettoFirmatario & " - pFirma_TipoFirma = " & pFirma_TipoFirma
            Throw New Exception(ManageError(ex, cDebugData), innerException:=ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns the ID of the only repository the account can see; zero or several repositories
    ''' throw, listing each as "name = id".
    ''' </summary>
    <DispId(15)>
    Public Function GetRepositoryID() As String
        Dim vClient As AlnoDorFenbeNorPROD.RepositoryServiceClient = Nothing
        Try
            vClient = GetWsFenbeNorClient()
            Dim vRes() As AlnoDorFenbeNorPROD.RepositoryEntry = vClient.getRepositories()

            If vRes.Length = 1 Then
                Return vRes(0).repositoryId
            Else
                Dim vError As String = ""
                For Each vRepositoryEntry As AlnoDorFenbeNorPROD.RepositoryEntry In vRes
                    vError &= vRepositoryEntry.repositoryName & " = " & vRepositoryEntry.repositoryId & " / "
                Next
                ' For example, two repositories give "… ha tornato 2 ID: A = 1 / B = 2 /", so the
                ' caller can pick one and pass it explicitly.
                Throw New Exception("Errore: il metodo getRepositories() ha tornato " & vRes.Length & " ID: " & vError)
            End If
        Catch ex As Exception
            Throw New Exception(ManageError(ex), innerException:=ex)
        Finally
            CloseClient(vClient)
        End Try
    End Function

    ''' <summary>
    ''' Tells whether the credentials are accepted, returning False with the service's text in
    ''' pRetErrorMsg; transport or service faults throw instead, and on success pRetErrorMsg is left
    ''' as passed.
    ''' </summary>
    <DispId(16)>
    Public Function CheckUserPassword(ByRef pRetErrorMsg As String) As Boolean

        Try
            ' The skip flag stops GetWsSolDocClient from calling back into this check.
            Dim vServ = GetWsSolDocClient(pSkipUserPasswordCheck:=True)
            ' Company "0" is passed only to provoke a reply; the rejection is recognised by the
            ' shape of that reply, not by a fault.
            Dim vRetTipologie As Object() = vServ.SolutionScan_GetTipologie(NomeUtente, GetPasswordAsByteArray, "0")

            ' A rejection arrives as a one-element array holding a string containing "errore"; any
            ' other reply, including an empty array, counts as success.
            If vRetTipologie.Length = 1 Then
                Dim cVal As Object = vRetTipologie(0)

                If TypeOf cVal Is String Then
                    Dim cString As String = CStr(cVal)
                    ' Lowercasing plus Option Compare Text make the match case-insensitive, so
                    ' "ERRORE: utente non valido" is caught.
                    If cString.ToLower Like "*errore*" Then
                        pRetErrorMsg = cString
                        Return False
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ManageError(ex), innerException:=ex)
        End Try

    End Function

    ''' <summary>
    ''' Throws when CheckUserPassword returns False; GetWsSolDocClient calls it before returning any
    ''' proxy that is not built for the check itself.
    ''' </summary>
    <DispId(17)>
    Public Sub ThrowExceptionOnWrongUserPassword()
        Try

            Dim vErr As String = ""

            If Not CheckUserPassword(vErr) Then
                ' Thrown inside the Try, so the Catch wraps it through ManageError and it is
                ' logged before leaving.
                Throw New Exception("Errore verifica User/Password (" & vErr & ")")
            End If
        Catch ex As Exception
            Throw New Exception(ManageError(ex), innerException:=ex)
        End Try
    End Sub

#End Region


#Region "Error Handling"
    ''' <summary>
    ''' Builds a multi-line description of an exception, records it in LastErrorMessage and
    ''' LastErrorDump, logs it, and returns it for use as the wrapping exception's message; it never
    ''' throws, since its own failure is caught below.
    ''' </summary>
    Private Function ManageError(ex As Exception, Optional pExtraInfo As String = "") As String

        Try
            Dim errorMsg As String = ""
            errorMsg &= "Exception type: " & ex.GetType().ToString() & vbNewLine

            If ex.InnerException IsNot Nothing Then
                errorMsg &= "ex.InnerException type: " & ex.InnerException.GetType().ToString() & vbNewLine
                If ex.InnerException.GetType().IsGenericType Then
                    ' For a generic inner exception such as FaultException(Of T), the first
                    ' generic argument T is added to show which fault contract arrived.
                    errorMsg &= "ex.InnerException Generic type of: " & ex.InnerException.GetType().GetGenericArguments()(0).ToString() & vbNewLine
                End If
            End If

            If pExtraInfo <> "" Then
                errorMsg &= pExtraInfo & vbNewLine
            End If
            ' Adds the method name that ErrorLog.GetMethodName gives for a depth of 2, then the
            ' exception's message; on a nested wrap that message is the inner layer's whole
            ' formatted text.
            errorMsg &= ErrorLog.GetMethodName(2) & " - ex.Message = " & ex.Message

            ' A typed repository fault carries Reason and DetailedInformation fields that the
            ' plain message omits, so they are appended.
            If TypeOf ex Is FaultException(Of AlnoDorFenbeNorPROD.RepositoryServiceErrorData) Then
                errorMsg &= vbNewLine & " - ex.Detail.Reason = " & DirectCast(ex, FaultException(Of AlnoDorFenbeNorPROD.RepositoryServiceErrorData)).Detail.Reason &
                    vbNewLine & " - ex.Detail.DetailedInformation = " & DirectCast(ex, FaultException(Of AlnoDorFenbeNorPROD.RepositoryServiceErrorData)).Detail.DetailedInformation
            End If


            ' TypeOf on a Nothing InnerException is False, so this block runs only for an actual
            ' inner FaultException; its code and up to two levels of subcodes are written out.
            If TypeOf ex.InnerException Is FaultException Then
                Dim innerEx As FaultException = DirectCast(ex.InnerException, FaultException)

                errorMsg &= vbNewLine & " - innerEx.Action = " & innerEx.Action &
                    vbNewLine & " - innerEx.Code.IsPredefinedFault = " & innerEx.Code.IsPredefinedFault.ToString() &
                    vbNewLine & " - innerEx.Code.IsReceiverFault = " & innerEx.Code.IsReceiverFault.ToString() &
                    vbNewLine & " - innerEx.Code.IsSenderFault = " & innerEx.Code.IsSenderFault.ToString() &
                    vbNewLine & " - innerEx.Code.Name = " & innerEx.Code.Name &
                    vbNewLine & " - innerEx.Code.ToString = " & innerEx.Code.ToString() &
                    vbNewLine & " - innerEx.Message = " & innerEx.Message &
                    vbNewLine & " - innerEx.Reason.ToString = " & innerEx.Reason.ToString() &
                    vbNewLine

                If innerEx.Code.SubCode IsNot Nothing Then

                    errorMsg &= vbNewLine & " - innerEx.Code.SubCode.IsPredefinedFault = " & innerEx.Code.SubCode.IsPredefinedFault.ToString() &
                        vbNewLine & " - innerEx.Code.SubCode.IsReceiverFault = " & innerEx.Code.SubCode.IsReceiverFault.ToString() &
                        vbNewLine & " - innerEx.Code.SubCode.IsSenderFault = " & innerEx.Code.SubCode.IsSenderFault.ToString() &
                        vbNewLine & " - innerEx.Code.SubCode.Name = " & innerEx.Code.SubCode.Name &
                        vbNewLine & " - innerEx.Code.SubCode.ToString = " & innerEx.Code.SubCode.ToString() &
                        vbNewLine

                    If innerEx.Code.SubCode.SubCode IsNot Nothing Then
                        errorMsg &= vbNewLine & " - innerEx.Code.SubCode.SubCode.IsPredefinedFault = " & innerEx.Code.SubCode.SubCode.IsPredefinedFault.ToString() &
                            vbNewLine & " - innerEx.Code.SubCode.SubCode.IsReceiverFault = " & innerEx.Code.SubCode.SubCode.IsReceiverFault.ToString() &
                            vbNewLine & " - innerEx.Code.SubCode.SubCode.IsSenderFault = " & innerEx.Code.SubCode.SubCode.IsSenderFault.ToString() &
                            vbNewLine & " - innerEx.Code.SubCode.SubCode.Name = " & innerEx.Code.SubCode.SubCode.Name &
                            vbNewLine & " - innerEx.Code.SubCode.SubCode.ToString = " & innerEx.Code.SubCode.SubCode.ToString() &
                            vbNewLine
                    End If
                End If
            End If

            ' Each call overwrites these fields, so after nested wrapping they describe the
            ' outermost layer.
            mLastErrorMessage = errorMsg
            mLastErrorDump = ErrorLog.GetFullExceptionErrorDump(ex)

            ' Logging happens inside the Try, so a failing logger drops to the Catch and the
            ' returned text becomes that logger error instead of errorMsg.
            ReallyCommonCommand.Log(ex, errorMsg, True)


            Return errorMsg
        Catch ex_in As Exception
            mLastErrorMessage = "Errore nella gestione del messaggio di errore"
            mLastErrorDump = ex_in.ToString

            Return ex_in.ToString
        End Try

    End Function

    ''' <summary>
    ''' Written by ManageError on every wrapped failure and readable by COM clients; the setter lets
    ''' a caller clear it between calls.
    ''' </summary>
    Dim mLastErrorMessage As String
    <DispId(18)>
    Public Property LastErrorMessage() As String
        Get
            Return mLastErrorMessage
        End Get
        Set(value As String)
            mLastErrorMessage = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the dump ErrorLog.GetFullExceptionErrorDump gives for the last wrapped exception, or
    ''' the handler's own exception text when formatting failed.
    ''' </summary>
    Dim mLastErrorDump As String
    <DispId(19)>
    Public Property LastErrorDump() As String
        Get
            Return mLastErrorDump
        End Get
        Set(value As String)
            mLastErrorDump = value
        End Set
    End Property

#End Region


End Class
