' A test panel that checks user credentials against the calls exposed by ZaldeZa.AlnoDorFenbeNor.
' Each helper builds a fresh AlnoDorFenbeNor, copies the test-server checkbox, one username
' (tbUser or tbUserPdv) and tbPwd into it, makes its calls and reports through MsgBox or ShowErr.
' Button handlers only route to these helpers, while tbUser_TextChanged keeps tbUserPdv derived
' from tbUser with a _UserPdV suffix. Option Compare Text makes every = string comparison in this
' file case-insensitive.
Option Compare Text

Public Class ConservazioneTester

    ''' <summary>
    ''' Shows the full error text from Utils.ErrorLog.GetFullErrorMessage with Show rather than a
    ''' modal dialog, so the calling handler carries on and several error windows can be open at
    ''' once.
    ''' </summary>
    Private Sub ShowErr(ex As Exception)
        Dim sErrore As String = Utils.ErrorLog.GetFullErrorMessage(ex, "", False, True)
        Dim frm As New Utils.frmTextBox(sErrore)
        frm.Show()
    End Sub

    ''' <summary>
    ''' Tests the PdV username. With pMostraMessaggi False no message box or error window appears,
    ''' so the caller decides what to report. pExceptionError is set only from a caught exception
    ''' and keeps its incoming value when the call just returns something other than "1".
    ''' </summary>
    Private Function TestWsConsUserPdv(Optional ByRef pExceptionError As String = "", Optional pMostraMessaggi As Boolean = True) As Boolean
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUserPdv.Text
            test.Password = tbPwd.Text
            Dim resultStr As String = test.GetRepositoryID
            ' Success means GetRepositoryID returned exactly "1". Any other text is treated as a
            ' failure and shown as the warning.
            If resultStr = "1" Then  'funziona ?
                If pMostraMessaggi Then MsgBox("OK, I dati funzionano." & vbNewLine & vbNewLine & "User: " & tbUserPdv.Text & vbNewLine & "Password: " & tbPwd.Text)
                Return True
            Else
                If pMostraMessaggi Then MsgBox("Attenzione: " & resultStr)
                Return False
            End If
        Catch ex As Exception
            pExceptionError = ex.Message
            If pMostraMessaggi Then ShowErr(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the same GetRepositoryID check with the plain tbUser name and always shows messages.
    ''' Its success text warns that the working name lacks the usual suffix.
    ''' </summary>
    Private Function TestWsConsUserNormale() As Boolean
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUser.Text
            test.Password = tbPwd.Text
            Dim resultStr As String = test.GetRepositoryID
            If resultStr = "1" Then  'funziona ?
                MsgBox("I dati funzionano." & vbNewLine & vbNewLine & "User: " & tbUser.Text & vbNewLine & "Password: " & tbPwd.Text & vbNewLine & vbNewLine & "MA ATTENZIONE CHE lo username che funziona NON TERMINA con il solito '" & "_UserPdV" & "' finale, e questo è insolito.")
                Return True
            Else
                MsgBox("Attenzione: " & resultStr)
                Return False
            End If
        Catch ex As Exception
            ShowErr(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Validates through CheckUserPassword, which fills resultString by reference with the failure
    ''' text. btnTestProblemaPwd calls it silently with pMostraMessaggi False.
    ''' </summary>
    Private Function TestWsSolutionDocUserNormale(Optional pMostraMessaggi As Boolean = True) As Boolean
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUser.Text
            test.Password = tbPwd.Text
            Dim resultString As String = ""
            If test.CheckUserPassword(resultString) Then
                If pMostraMessaggi Then MsgBox("I dati funzionano." & vbNewLine & vbNewLine & "User: " & tbUser.Text & vbNewLine & "Password: " & tbPwd.Text)
                Return True
            Else
                If pMostraMessaggi Then MsgBox("Errore: " & resultString)
                Return False
            End If
        Catch ex As Exception
            If pMostraMessaggi Then ShowErr(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' PdV counterpart of TestWsSolutionDocUserNormale, always showing its messages.
    ''' </summary>
    Private Function TestWsSolutionDocUserPdV() As Boolean
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUserPdv.Text
            test.Password = tbPwd.Text
            Dim resultString As String = ""
            If test.CheckUserPassword(resultString) Then
                MsgBox("I dati funzionano." & vbNewLine & vbNewLine & "User: " & tbUserPdv.Text & vbNewLine & "Password: " & tbPwd.Text)
                Return True
            Else
                MsgBox("Errore: " & resultString)
                Return False
            End If
        Catch ex As Exception
            ShowErr(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chains three calls on the company id in tbIdAzienda: the id found for the pattern feeds
    ''' GetNomeTipologia, then the full list is appended. Output builds up in one string, so an
    ''' exception in any call loses the partial text and only ShowErr appears.
    ''' </summary>
    Private Sub GetIdTipologieUserNormale()
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            Dim stringOut As String = ""

            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUser.Text
            test.Password = tbPwd.Text
            ' The asterisk pattern is passed as is. Whatever string comes back is used unchanged
            ' as the id for the next call.
            Dim resultString As String = test.GetIdTipologia(tbIdAzienda.Text, "*registro*protocollo*")
            stringOut = stringOut & "IDTipologia per '*registro*protocollo*' = " & resultString & vbNewLine & vbNewLine
            Dim nomeTipo As String = test.GetNomeTipologia(tbIdAzienda.Text, resultString)
            stringOut = stringOut & "Nome per IDTipologia " & resultString & " = '" & nomeTipo & "'" & vbNewLine

            Dim elencotipologie As String() = test.GetElencoIdTipologiaNome(tbIdAzienda.Text)
            stringOut = stringOut & vbNewLine & vbNewLine & "Elenco tipologie cliente:" & vbNewLine
            ' Each entry goes on its own indented line. An empty array leaves only the heading.
            For Each t In elencotipologie
                stringOut = stringOut & "   " & t & vbNewLine
            Next

            MsgBox(stringOut)
            Trace.Write("")
        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same three-call chain as GetIdTipologieUserNormale, using the tbUserPdv name.
    ''' </summary>
    Private Sub GetIdTipologieUserPdv()
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            Dim stringOut As String = ""

            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUserPdv.Text
            test.Password = tbPwd.Text
            Dim resultString As String = test.GetIdTipologia(tbIdAzienda.Text, "*registro*protocollo*")
            stringOut = stringOut & "IDTipologia per '*registro*protocollo*' = " & resultString & vbNewLine & vbNewLine

            Dim nomeTipo As String = test.GetNomeTipologia(tbIdAzienda.Text, resultString)
            stringOut = stringOut & "Nome per IDTipologia " & resultString & " = '" & nomeTipo & "'" & vbNewLine

            Dim elencotipologie As String() = test.GetElencoIdTipologiaNome(tbIdAzienda.Text)
            stringOut = stringOut & vbNewLine & vbNewLine & "Elenco tipologie cliente:" & vbNewLine
            For Each t In elencotipologie
                stringOut = stringOut & "   " & t & vbNewLine
            Next

            MsgBox(stringOut)
            Trace.Write("")
        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub


    Private Sub btnTestWsCons_Click(sender As Object, e As EventArgs) Handles btnTestWsCons.Click
        ' Tries the PdV name first and falls back to the plain name only if that fails. Both tests
        ' show their own messages, so a failure can produce two reports in a row.
        Try
            Dim errore As String = ""

            'Provo prima facendo la chiamata SENZA modificare le credenziali
            If Not TestWsConsUserPdv(errore) Then TestWsConsUserNormale()
        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: clearing a non-empty tbUser fires tbUser_TextChanged, which sets tbUserPdv to
    ''' "_UserPdV". The next line then clears that again; swapping the two lines would leave the
    ''' suffix behind.
    ''' </summary>
    Private Sub VuotaCampi_Click(sender As Object, e As EventArgs) Handles Button7.Click
        tbUser.Text = ""
        tbUserPdv.Text = ""
        tbPwd.Text = ""
        tbIdAzienda.Text = ""
        cbUsaServerDiTEST.Checked = False
    End Sub

    ''' <summary>
    ''' Assigning tbUser.Text below raises this handler again. The stripped text no longer ends with
    ''' the suffix, so the nested pass rewrites tbUserPdv from the upper-cased name. For example,
    ''' typing "abc_UserPdV" ends with tbUser "ABC" and tbUserPdv "ABC_UserPdV".
    ''' </summary>
    Private Sub tbUser_TextChanged(sender As Object, e As EventArgs) Handles tbUser.TextChanged
        Try
            ' Trimming and upper-casing make the suffix match regardless of case or surrounding
            ' spaces.
            If tbUser.Text.Trim.ToUpper.EndsWith("_USERPDV") Then
                'se contiene "_UserPdV" inserisco copiandolo in UserPdV, e levandolo da USER
                tbUserPdv.Text = tbUser.Text.Trim
                ' Replace works on the upper-cased text, so every "_USERPDV" occurrence is removed
                ' and the rest of the name is left in upper case.
                tbUser.Text = tbUser.Text.Trim.ToUpper.Replace("_USERPDV", "")
                ' Rewriting Text resets the caret, so it is moved back to the end to let typing
                ' continue.
                tbUser.SelectionStart = tbUser.Text.Length 'metto il cursore a fine testo
            Else
                'UserPdV
                tbUserPdv.Text = tbUser.Text.Trim & "_UserPdV"
            End If

        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Buttons 1 to 6 each run a single test with messages on. Which test a button runs is fixed
    ''' only by these Handles clauses.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim errore As String = ""
        TestWsConsUserPdv(errore)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TestWsConsUserNormale()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TestWsSolutionDocUserPdV()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TestWsSolutionDocUserNormale()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        GetIdTipologieUserPdv()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        GetIdTipologieUserNormale()
    End Sub

    ''' <summary>
    ''' Classifies a failure: it runs the PdV test silently, matches the exception text against a
    ''' known fault message, then checks the plain name through CheckUserPassword to tell the known
    ''' password case from other errors.
    ''' </summary>
    Private Sub btnTestProblemaPwd_Click(sender As Object, e As EventArgs) Handles btnTestProblemaPwd.Click
        Try
            'Test caso "tipico" di password con un carattere fastidioso
            Dim strErr As String = ""
            Dim resulText As String = "An unsecured or incorrectly secured fault was received from the other party. See the inner FaultException for the fault code and detail."
            Dim resulTextIt As String = "Errore non protetto o protetto in modo non corretto ricevuto dall'altra parte . Per il codice di errore e ulteriori dettagli, vedere FaultException interno."
            If Not TestWsConsUserPdv(strErr, False) Then
                ' All spaces are stripped and the text upper-cased before comparing, so the
                ' English or Italian fault text matches despite spacing differences. For example,
                ' the Italian "parte ." still matches. A non-"1" result with no exception leaves
                ' strErr empty and lands in the "different error" branch.
                If strErr.Replace(" ", "").ToUpper = resulText.Replace(" ", "").ToUpper OrElse strErr.Replace(" ", "").ToUpper = resulTextIt.Replace(" ", "").ToUpper Then
                    If TestWsSolutionDocUserNormale(False) Then
                        MsgBox("Rilevato il solito problema delle password." & vbNewLine & "(I dati forniti danno errore sul webservice di Conservazione, ma funzionanno sul Webservice SolutionDOC)" & vbNewLine & vbNewLine & "Contattare 2CSolution.", MsgBoxStyle.Critical)
                    Else
                        MsgBox("C'è un errore, ma NON è il caso solito. (non funzionano ne il webservice di Conservazione, ne il webservice di SolutionDoc)")
                    End If
                Else
                    MsgBox("C'è un errore, ma NON è il caso solito. (il webservice di conservazione da un errore diverso da quello previsto)")
                End If
            Else
                MsgBox("I dati sembrano funzionare correttamente", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the chosen file to createDocument using tbUser credentials and the repository ID typed
    ''' in the prompt. Cancelling the prompt does not skip the file dialog or the call.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            Dim test As New ZaldeZa.AlnoDorFenbeNor()
            test.UsaServerDiTest = cbUsaServerDiTEST.Checked
            test.NomeUtente = tbUser.Text
            test.Password = tbPwd.Text
            Dim rID As String = InputBox("Repository ID")

            If OpenFileDialog1.ShowDialog = DialogResult.OK Then

                Dim FileName As String = OpenFileDialog1.FileName
                ' The signature-check question is an argument, so it appears after a file is
                ' picked and before createDocument runs. DefaultButton2 makes No the default, and
                ' only Yes passes True.
                Dim resp As String = test.createDocument(rID, FileName, MsgBox("Verifica firme file?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Nothing) = MsgBoxResult.Yes)
                MsgBox("Esito funzione CreateDocument: " & resp)

            End If


        Catch ex As Exception
            ShowErr(ex)
        End Try
    End Sub


End Class
