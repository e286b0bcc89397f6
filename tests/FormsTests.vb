' Drives the Form1 and ConservazioneTester windows by setting their controls and clicking their
' buttons, then checks the texts each click brings up through Dialogs.TextsShownBy. One further
' test builds an error report and shows it in frmTextBox. The shared constructor runs first and
' readies the domain so that error reports can name the running program. NewConservazioneTester
' types one account into a fresh window, and the tests that use it differ only in the button they
' press. One test also reads the log through ErrorLogTests.LogText, so it relies on that helper
' finding whichever log file is being written.
Imports WindowsApplication1

''' <summary>
''' The two tester windows, created and shown as Program starts them, and the error window.
''' </summary>
Public Class FormsTests

    Shared Sub New()
        ' Runs the test assembly's own empty Main inside the current domain. Because this is in
        ' the shared constructor, it happens once and before the first test of this class touches
        ' a form.
        AppDomain.CurrentDomain.ExecuteAssembly(GetType(FormsTests).Assembly.Location)
    End Sub

    <Fact>
    Public Sub ResetLogin_PutsBackTheStartValues()
        Using f As New Form1()
            ' Show comes before any field is changed, so the form's load code has already run when
            ' the values below are typed.
            f.Show()
            f.tbUser.Text = "x"
            f.tbPwd.Text = "y"
            f.tbIdAzienda.Text = "z"
            f.cbUsaServerDiTEST.Checked = False
            ' Every field was first moved away from its start value. Each assertion below
            ' therefore proves that this click put that value back, the test-server box included.
            f.Button7.PerformClick()
            Assert.Equal({"IT00000000000", "YOUR_PASSWORD", "2107"}, {f.tbUser.Text, f.tbPwd.Text, f.tbIdAzienda.Text})
            Assert.True(f.cbUsaServerDiTEST.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Form1_GetIdTipologia_ShowsTheIdItsNameAndTheCompanysList()
        Using f As New Form1()
            f.Show()
            ' TextsShownBy returns one entry per text the click brought up. A single entry means
            ' the ID, its name and the company's list all arrive in one message.
            Dim shown As List(Of String) = Dialogs.TextsShownBy(f.Button3)
            Assert.Single(shown)
            Assert.Contains("IDTipologia per '*registro*protocollo*' = 12", shown(0))
            Assert.Contains("Nome per IDTipologia 12 = 'Registro giornaliero di protocollo'", shown(0))
            Assert.Contains("   4,Fattura passiva", shown(0))
        End Using
    End Sub

    <Fact>
    Public Sub Form1_CheckUserPwd_SaysOk_OrShowsTheErrorAndThenTheException()
        Using f As New Form1()
            f.Show()
            ' With the start values the check passes and shows one message. After the password
            ' changes, the same button shows two texts: the error first and then the exception.
            Assert.Equal({"User Password OK! "}, Dialogs.TextsShownBy(f.Button8))
            f.tbPwd.Text = "sbagliata"
            Dim shown As List(Of String) = Dialogs.TextsShownBy(f.Button8)
            Assert.Equal(2, shown.Count)
            Assert.StartsWith("Errore! --> Errore: utente o password non validi", shown(0))
            Assert.Contains("Errore verifica User/Password", shown(1))
        End Using
    End Sub

    <Fact>
    Public Sub Form1_RepositoryServiceButtons_ShowTheirFailureWithTheCallsData()
        Using f As New Form1()
            f.Show()
            ' Each of Button1 to Button6 fails and shows one text. The asserts look for the
            ' argument part of that text, so the report must keep the " - name = value" pieces in
            ' this order.
            Assert.Contains(" - pZipFilePathName = C:\_Data", Dialogs.TextsShownBy(f.Button1).Single())
            Assert.Contains("testisi.zip_nooo NON TROVATO", Dialogs.TextsShownBy(f.Button2).Single())
            Assert.Contains(" - pIdPdV = 55fad30817b2b01058714cf8", Dialogs.TextsShownBy(f.Button4).Single())
            Assert.Contains(" - pIdRdV = 0000 - pSaveZipFilePathName = C:\1.txt", Dialogs.TextsShownBy(f.Button5).Single())
            Assert.Contains("GetRepositoryID", Dialogs.TextsShownBy(f.Button6).Single())
        End Using
    End Sub

    <Fact>
    Public Sub TypingTheUser_FillsUserPdV_AndANameEndingInUserPdVMovesThere()
        Using f As New ConservazioneTester()
            f.Show()
            ' The user is typed with spaces around it. The UserPdV field gets the trimmed name
            ' with the _UserPdV suffix.
            f.tbUser.Text = " rossi "
            Assert.Equal("rossi_UserPdV", f.tbUserPdv.Text)
            ' A name that already ends in the suffix, in any case, is split. The user field keeps
            ' the upper-cased part before the suffix, and the UserPdV field is rebuilt with the
            ' suffix in its usual case.
            f.tbUser.Text = "verdi_userpdv"
            Assert.Equal("VERDI", f.tbUser.Text)
            Assert.Equal("VERDI_UserPdV", f.tbUserPdv.Text)
        End Using
    End Sub

    ''' <summary>ConservazioneTester with the stand-in's account typed in, as a user would.</summary>
    Private Shared Function NewConservazioneTester() As ConservazioneTester
        ' Setting tbUser also fills tbUserPdv, so the UserPdV account that some buttons use
        ' becomes IT00000000000_UserPdV.
        Dim f As New ConservazioneTester()
        f.Show()
        f.tbUser.Text = "IT00000000000"
        f.tbPwd.Text = "YOUR_PASSWORD"
        f.tbIdAzienda.Text = "2107"
        f.cbUsaServerDiTEST.Checked = True
        Return f
    End Function

    <Fact>
    Public Sub ConservazioneTester_RepositoryServiceTests_OpenTheErrorWindow()
        Using f As ConservazioneTester = NewConservazioneTester()
            ' btnTestWsCons shows two texts and both name GetRepositoryID, while Button1 and
            ' Button2 each show one.
            Dim shown As List(Of String) = Dialogs.TextsShownBy(f.btnTestWsCons)
            Assert.Equal(2, shown.Count)
            Assert.All(shown, Sub(t) Assert.Contains("GetRepositoryID", t))
            Assert.Contains("GetRepositoryID", Dialogs.TextsShownBy(f.Button1).Single())
            Assert.Contains("GetRepositoryID", Dialogs.TextsShownBy(f.Button2).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ConservazioneTester_SolutionDocUser_WorksForThePlainUserOnly()
        Using f As ConservazioneTester = NewConservazioneTester()
            ' Button5 uses the plain user and succeeds. Button4 uses the derived UserPdV account,
            ' and its whole message is compared, so the account name in it must be exactly the one
            ' built from tbUser.
            Assert.StartsWith("I dati funzionano.", Dialogs.TextsShownBy(f.Button5).Single())
            Assert.Equal("Errore: Errore: utente o password non validi per IT00000000000_UserPdV", Dialogs.TextsShownBy(f.Button4).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ConservazioneTester_Tipologie_ListsThemForThePlainUser_AndShowsTheErrorForUserPdV()
        Using f As ConservazioneTester = NewConservazioneTester()
            Dim plain As String = Dialogs.TextsShownBy(f.Button6).Single()
            Assert.Contains("IDTipologia per '*registro*protocollo*' = 12", plain)
            Assert.Contains("   7,Contratto", plain)
            ' Button3 asks for the list with the UserPdV account and fails at the user/password
            ' check.
            Assert.Contains("Errore verifica User/Password", Dialogs.TextsShownBy(f.Button3).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ConservazioneTester_ProblemaPassword_TellsAnotherErrorFromTheUsualOne()
        Using f As ConservazioneTester = NewConservazioneTester()
            ' The whole text is compared: this button tells an unexpected error apart from the
            ' usual password one, and here the unexpected branch is the one shown.
            Assert.Equal("C'è un errore, ma NON è il caso solito. (il webservice di conservazione da un errore diverso da quello previsto)",
                         Dialogs.TextsShownBy(f.btnTestProblemaPwd).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ConservazioneTester_CreateDocument_AsksIdZipAndSignatures_ThenReportsTheCall()
        ' A unique name for each run keeps this file apart from any left by earlier runs.
        Dim zip As String = Path.Combine(Path.GetTempPath(), "pdv-" & Guid.NewGuid().ToString() & ".zip")
        ' The file holds four bytes, which is the length that the log line checked after the
        ' window closes must report.
        File.WriteAllBytes(zip, {80, 75, 5, 6})
        Using f As ConservazioneTester = NewConservazioneTester()
            ' The two strings after the button are given to the prompts the click opens. The
            ' signature question is the first text shown, and the report of the call is the
            ' second.
            Dim shown As List(Of String) = Dialogs.TextsShownBy(f.Button8, "rep-1", zip)
            Assert.Equal(2, shown.Count)
            Assert.Equal("Verifica firme file?", shown(0))
            Assert.Contains(" - pRepositoryId_Opzionale = rep-1 - pZipFilePathName = " & zip & " - pPdV_VerificaFirmaFiles = False", shown(1))
        End Using
        ' The log is read after the window is disposed. LogText joins both log files, so this
        ' passes whichever file is current.
        Assert.Contains("pZipFilePathName Length = 4", ErrorLogTests.LogText())
    End Sub

    <Fact>
    Public Sub VuotaCampi_EmptiesEveryField()
        Using f As New ConservazioneTester()
            f.Show()
            f.tbUser.Text = "rossi"
            f.tbPwd.Text = "pwd"
            f.tbIdAzienda.Text = "2107"
            f.cbUsaServerDiTEST.Checked = True
            ' Here Button7 empties every field instead of restoring start values as Form1's
            ' Button7 does, and it clears the test-server box.
            f.Button7.PerformClick()
            Assert.Equal({"", "", "", ""}, {f.tbUser.Text, f.tbUserPdv.Text, f.tbPwd.Text, f.tbIdAzienda.Text})
            Assert.False(f.cbUsaServerDiTEST.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorReport_ShowsTheInnerExceptionAndTheData_InTheErrorWindow()
        Dim inner As New IO.FileNotFoundException("manca il file pdv.zip")
        Dim ex As New Exception("chiamata fallita", inner)
        ex.Data("IdAzienda") = "2107"
        Dim report As String = Utils.ErrorLog.GetFullErrorMessage(ex, "", False, True)
        Assert.Contains("chiamata fallita", report)
        Assert.Contains("manca il file pdv.zip", report)
        Assert.Contains("FileNotFoundException", report)
        Assert.Contains("IdAzienda", report)
        Assert.Contains("2107", report)
        ' The error window must show the report unchanged and read-only.
        Using w As New Utils.frmTextBox(report)
            w.Show()
            Assert.Equal(report, w.tbText.Text)
            Assert.True(w.tbText.ReadOnly)
        End Using
    End Sub

End Class
