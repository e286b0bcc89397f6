Imports ZaldeZa

''' <summary>
''' The document-service jobs of AlnoDorFenbeNor, against the stand-in that tests/run starts
''' (stubs/SolutionDocStandIn, data in standin-data.xml), reached through the addresses in App.config.
''' </summary>
Public Class DocumentServiceTests

    ''' <summary>
    ''' The user is fixed and only the password varies, so a wrong one can be tried while the rest
    ''' of the request stays valid.
    ''' </summary>
    Friend Shared Function NewClient(Optional password As String = "YOUR_PASSWORD") As AlnoDorFenbeNor
        Return New AlnoDorFenbeNor() With {.UsaServerDiTest = True, .NomeUtente = "IT00000000000", .Password = password}
    End Function

    <Fact>
    Public Sub GetElencoIdTipologiaNome_ListsTheCompanysTypesAsIdCommaName()
        Assert.Equal({"12,Registro giornaliero di protocollo", "3,Fattura attiva", "4,Fattura passiva", "7,Contratto"},
                     NewClient().GetElencoIdTipologiaNome("2107"))
        Assert.Empty(NewClient().GetElencoIdTipologiaNome("9999"))
    End Sub

    <Fact>
    Public Sub GetIdTipologia_FindsOneMatch_ThrowsOnSeveral_AndGivesEmptyOnNone()
        ' Matching ignores case, since upper-case REGISTRO still finds id 12; when nothing
        ' matches, the result is an empty string rather than an exception.
        Assert.Equal("12", NewClient().GetIdTipologia("2107", "*REGISTRO*protocollo*"))
        Assert.Equal("", NewClient().GetIdTipologia("2107", "*bolla*"))
        ' The client is kept in a variable so that its LastErrorMessage can be read after the
        ' throw; company 3000 has two names that fit the pattern, and the message must list each
        ' of them as ID and Nome.
        Dim o As AlnoDorFenbeNor = NewClient()
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() o.GetIdTipologia("3000", "*registro*protocollo*"))
        Assert.Contains("sono trovati 2 IdTipologia", o.LastErrorMessage)
        Assert.Contains("ID = 21, Nome = registro di protocollo", o.LastErrorMessage)
        Assert.Contains("ID = 22, Nome = registro protocollo emergenza", o.LastErrorMessage)
    End Sub

    <Fact>
    Public Sub GetNomeTipologia_GivesTheNameForTheId()
        Assert.Equal("Fattura passiva", NewClient().GetNomeTipologia("2107", "4"))
        ' An id that the company lacks gives an empty name, not an exception.
        Assert.Equal("", NewClient().GetNomeTipologia("2107", "99"))
    End Sub

    <Fact>
    Public Sub WrongPassword_CheckUserPasswordIsFalseWithTheServiceText_AndTheOtherCallsThrow()
        Dim o As AlnoDorFenbeNor = NewClient("sbagliata")
        Dim message As String = ""
        Assert.False(o.CheckUserPassword(message))
        Assert.Contains("errore", message.ToLower())
        ' The service text returned by CheckUserPassword reappears inside the error message, which
        ' ties the two calls together.
        Assert.ThrowsAny(Of Exception)(Sub() o.ThrowExceptionOnWrongUserPassword())
        Assert.Contains("Errore verifica User/Password (" & message & ")", o.LastErrorMessage)
        ' A bad password also stops the list call, not just the explicit check.
        Assert.ThrowsAny(Of Exception)(Function() o.GetElencoIdTipologiaNome("2107"))

        Dim good As AlnoDorFenbeNor = NewClient()
        Assert.True(good.CheckUserPassword(message))
        ' No assertion is needed here, because any exception fails the test.
        good.ThrowExceptionOnWrongUserPassword()
    End Sub

End Class
