' Calls AlnoDorFenbeNor's repository-service methods with arguments that fail, and checks what
' each failure leaves behind. That means the thrown exception, LastErrorMessage carrying the
' call's arguments, LastErrorDump and, for createDocument, the ENTER and ERROR lines in the log.
' Each test builds its own client with DocumentServiceTests.NewClient and uses a zip path under a
' fresh Guid, so the file does not exist.
Imports ZaldeZa

''' <summary>
''' The repository-service jobs of AlnoDorFenbeNor on this side of the call: the zip checks that
''' run first, and the error report that every failure leaves. Under Mono the call itself ends
''' in "channel type IRequestSessionChannel is not supported" (see the README).
''' </summary>
Public Class RepositoryServiceTests

    <Fact>
    Public Sub CreateDocument_AndItsLongerForms_WithAMissingZip_ThrowNonTrovatoAndLogIt()
        Dim zip As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".zip")
        Dim o As AlnoDorFenbeNor = DocumentServiceTests.NewClient()
        ' The log lines checked below are named createDocument2_VersionPolicies, although this
        ' call is the three-argument createDocument.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() o.createDocument("", zip, False))
        Assert.Contains("Errore: file " & zip & " NON TROVATO", ex.ToString())
        Assert.Contains("Errore: file " & zip & " NON TROVATO", o.LastErrorMessage)
        Assert.Contains(" - pZipFilePathName = " & zip, o.LastErrorMessage)
        Assert.False(String.IsNullOrEmpty(o.LastErrorDump))
        Dim log As String = ErrorLogTests.LogText()
        ' The ENTER line lists the arguments without pZipFilePathName, while the ERROR line
        ' includes it after a leading " - ". The empty repository id shows as nothing after "= ".
        Assert.Contains("[ENTER createDocument2_VersionPolicies] [pRepositoryId_Opzionale =  - pPdV_VerificaFirmaFiles = False", log)
        Assert.Contains("[ERROR createDocument2_VersionPolicies] [ - pRepositoryId_Opzionale =  - pZipFilePathName = " & zip, log)

        ' The longest form reports its own arguments.
        Assert.ThrowsAny(Of Exception)(Function() o.createDocument2_VersionPolicies("rep1", zip, True, True, "SOGG1", "CADES", 2, {"p1"}))
        ' This second failure overwrites LastErrorMessage, which now carries the signer, the
        ' signature type and the versioning state.
        Assert.Contains(" - pFirma_IdSoggettoFirmatario = SOGG1 - pFirma_TipoFirma = CADES - pVersioningState = 2", o.LastErrorMessage)
    End Sub

    <Fact>
    Public Sub CheckIndicePdV_WithAMissingZip_FailsBeforeTheCall()
        Dim zip As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".zip")
        Dim o As AlnoDorFenbeNor = DocumentServiceTests.NewClient()
        Assert.ThrowsAny(Of Exception)(Function() o.checkIndicePdV(zip, True))
        ' Here the missing file comes through as a FileNotFoundException rather than as the NON
        ' TROVATO message of createDocument.
        Assert.Contains("Exception type: System.IO.FileNotFoundException", o.LastErrorMessage)
        Assert.Contains(" - pZipFilePathName = " & zip & " - pPdV_VerificaFirmaFiles = True", o.LastErrorMessage)
    End Sub

    <Fact>
    Public Sub ExportRdV_Failing_LeavesItsDebugDataAndTheDump()
        Dim target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".zip")
        Dim o As AlnoDorFenbeNor = DocumentServiceTests.NewClient()
        Assert.ThrowsAny(Of Exception)(Function() o.exportRdV("0000", target, False))
        Assert.Contains(" - pIdRdV = 0000 - pSaveZipFilePathName = " & target & " - pOverwriteExistingFile = False", o.LastErrorMessage)
        Assert.False(String.IsNullOrEmpty(o.LastErrorDump))
        ' The failed export must leave no file at the save path.
        Assert.False(File.Exists(target))
    End Sub

End Class
