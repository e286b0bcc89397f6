Imports WindowsApplication1

''' <summary>
''' The two tester windows, created and shown as Program starts them.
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

End Class
