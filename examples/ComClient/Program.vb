''' <summary>
''' Uses ZaldeZa as a COM client would (a VBA macro, for example): late-bound, through
''' CreateObject and the classes' COM names. Arguments: user, password, company id.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim info As Object = CreateObject("ZaldeZa.FenbeNorComInfo")
        Console.WriteLine("ZaldeZa " & info.GetVersion())

        Dim client As Object = CreateObject("ZaldeZa.AlnoDorFenbeNor")
        client.UsaServerDiTest = True
        client.NomeUtente = args(0)
        client.Password = args(1)
        Try
            For Each line As String In client.GetElencoIdTipologiaNome(args(2))
                Console.WriteLine(line)
            Next
        Catch ex As Exception
            Console.WriteLine(client.LastErrorMessage)
        End Try
    End Sub

End Module
