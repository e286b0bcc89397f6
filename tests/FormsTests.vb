Imports WindowsApplication1

''' <summary>
''' The two tester windows, created and shown as Program starts them, and the error window.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub ResetLogin_PutsBackTheStartValues()
        Using f As New Form1()
            f.Show()
            f.tbUser.Text = "x"
            f.tbPwd.Text = "y"
            f.tbIdAzienda.Text = "z"
            f.cbUsaServerDiTEST.Checked = False
            f.Button7.PerformClick()
            Assert.Equal({"IT00000000000", "YOUR_PASSWORD", "2107"}, {f.tbUser.Text, f.tbPwd.Text, f.tbIdAzienda.Text})
            Assert.True(f.cbUsaServerDiTEST.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TypingTheUser_FillsUserPdV_AndANameEndingInUserPdVMovesThere()
        Using f As New ConservazioneTester()
            f.Show()
            f.tbUser.Text = " rossi "
            Assert.Equal("rossi_UserPdV", f.tbUserPdv.Text)
            f.tbUser.Text = "verdi_userpdv"
            Assert.Equal("VERDI", f.tbUser.Text)
            Assert.Equal("VERDI_UserPdV", f.tbUserPdv.Text)
        End Using
    End Sub

    <Fact>
    Public Sub VuotaCampi_EmptiesEveryField()
        Using f As New ConservazioneTester()
            f.Show()
            f.tbUser.Text = "rossi"
            f.tbPwd.Text = "pwd"
            f.tbIdAzienda.Text = "2107"
            f.cbUsaServerDiTEST.Checked = True
            f.Button7.PerformClick()
            Assert.Equal({"", "", "", ""}, {f.tbUser.Text, f.tbUserPdv.Text, f.tbPwd.Text, f.tbIdAzienda.Text})
            Assert.False(f.cbUsaServerDiTEST.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorReport_ShowsTheInnerExceptionAndTheData_InTheErrorWindow()
        Dim domain As AppDomain = AppDomain.CreateDomain("report", Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.ExecuteAssembly(GetType(FormsTests).Assembly.Location)
        Dim report As String = CStr(domain.GetData("report"))
        AppDomain.Unload(domain)
        Assert.Contains("chiamata fallita", report)
        Assert.Contains("manca il file pdv.zip", report)
        Assert.Contains("FileNotFoundException", report)
        Assert.Contains("IdAzienda", report)
        Assert.Contains("2107", report)
        Using w As New Utils.frmTextBox(report)
            w.Show()
            Assert.Equal(report, w.tbText.Text)
            Assert.True(w.tbText.ReadOnly)
        End Using
    End Sub

End Class
