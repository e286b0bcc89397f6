' A Windows Forms harness that calls the AlnoDorFenbeNor service object from button clicks and
' shows the results in message boxes. Each call handler copies the test-server checkbox and the
' user and password boxes into a fresh object before making one call, so every call uses whatever
' the fields hold at click time. Button7 only fills those fields, plus the company id used by
' Button3, with fixed values. No state is kept between clicks.
Imports ZaldeZa

''' <summary>
''' Each handler that calls the service builds its own AlnoDorFenbeNor from the current field values and
''' catches every exception into a message box, so a failed call never closes the tool.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim errori As String() = Nothing

            ' The same three settings are assigned in the same order in every handler before the
            ' service method is called.
            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            errori = o.checkIndicePdV("C:\_Data\_MaxData\___DevelopLocal\_.Net\FenbeNorDotNEt Tester\FenbeNorDotNEt Tester\bin\Debug\testComPg.zip", False)

            Dim strMsg As String = ""
            ' Each entry is followed by a line break, so entries "a" and "b" give "a" & vbCrLf &
            ' "b" & vbCrLf; if errori is Nothing, For Each throws a NullReferenceException, which
            ' the Catch reports.
            For Each s As String In errori
                strMsg = strMsg & s & vbCrLf
            Next
            MsgBox("Esito:" & vbCrLf & strMsg)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim istanze = ""
            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            ' The first argument packs every field into one string of Key=Value pairs separated by
            ' semicolons, with a trailing semicolon; the returned string is shown as it is.
            istanze = o.createDocument("SuperCFMatch=NO;AbilitatoConservazioneSostitutiva=NO;TAreaLavoro=\WSPODMIO\;TRubrica=\DOCUMENTI ISTANZA\;Data Apertura=30/07/2012;T Oggetto Tipo Istanza=AUTODICHIARAZIONE BLU;T Oggetto Nome Pdv=AUTODICHIARAZIONE Rossi Mario;T Progr Nprot Consolidato=345;ArchiviaSuVeraMente=TRUE;TipoDocumentoPrincipaleInArchiviazionePrevisto=P;TEST_DI_CALCOLO_NUMERO_PROTOCOLLO__Ritorno_previsto_DOC_GIA_PRESENTE=TRUE;", "C:\_Data\_MaxData\___DevelopLocal\_.Net\FenbeNorDotNEt Tester\FenbeNorDotNEt Tester\bin\Debug\testisi.zip_nooo", False)
            MsgBox(istanze)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim s As String = ""
            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text
            ' The id returned here is passed straight to GetNomeTipologia below, so both lookups
            ' use the same tbIdAzienda value.
            Dim id As String = o.GetIdTipologia(tbIdAzienda.Text, "*registro*protocollo*")
            s = s &
                "IDTipologia per '*registro*protocollo*' = " &
                 id & vbCrLf & vbCrLf

            Dim nomeStd As String = o.GetNomeTipologia(tbIdAzienda.Text, id)
            s = s &
                "Nome per IDTipologia " & id & " = '" &
                 nomeStd & "'" & vbCrLf


            ' Each entry of the returned array is listed on its own line, indented by three
            ' spaces.
            Dim l As String() = o.GetElencoIdTipologiaNome(tbIdAzienda.Text)
            s = s & vbCrLf & vbCrLf & "Elenco tipologie cliente:" & vbCrLf
            'Elenco tipologie cliente:
            For Each i As String In l
                s = s & "   " & i & vbCrLf
            Next

            MsgBox(s)
            Trace.Write("")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim idPvd As String = "55fad30817b2b01058714cf8"
            Dim resp As Object

            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            ' The response is stored but not shown, so "Ok" means only that the call returned
            ' without throwing.
            resp = o.checkArchiviazionePdV(idPvd)

            MsgBox("Ok")
            Trace.Write("")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()

            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            ' Like Button4, the message that follows shows no result; reaching it means only that
            ' exportRdV returned without throwing.
            o.exportRdV("0000", "C:\1.txt", False)
            MsgBox("Esito:" & vbCrLf)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim s As String
            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            s = o.GetRepositoryID()
            MsgBox("Esito:" & s)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' These handler lines only set controls and call no service, so they have no Try block.
        tbUser.Text = "IT00000000000"
        tbPwd.Text = "YOUR_PASSWORD"
        tbIdAzienda.Text = "2107"
        cbUsaServerDiTEST.Checked = True
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            Dim o As AlnoDorFenbeNor = New AlnoDorFenbeNor()
            Dim s As String = ""
            o.UsaServerDiTest = cbUsaServerDiTEST.Checked
            o.NomeUtente = tbUser.Text
            o.Password = tbPwd.Text

            ' s starts empty and is shown in both branches, so the message carries only the text
            ' the call leaves in it.
            If o.CheckUserPassword(s) Then
                MsgBox("User Password OK! " & s)
            Else
                MsgBox("Errore! --> " & s)
            End If

            ' Runs after the message box whatever CheckUserPassword returned; anything it throws
            ' reaches the Catch and appears as a second message box.
            o.ThrowExceptionOnWrongUserPassword()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

End Class
