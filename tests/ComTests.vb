''' <summary>
''' ZaldeZa as a COM client reaches it: late-bound, through CreateObject and the classes' COM names.
''' </summary>
Public Class ComTests

    <Fact>
    Public Sub GetVersion_AnswersALateBoundClient()
        Dim info As Object = CreateObject("ZaldeZa.FenbeNorComInfo")
        Assert.Equal("1.0.0.6", info.GetVersion())
    End Sub

End Class
