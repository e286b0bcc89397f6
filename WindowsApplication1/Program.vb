''' <summary>
''' Start of the tester: opens Form1, or ConservazioneTester when the first argument names it.
''' </summary>
Module Program

    <STAThread()>
    Sub Main(args As String())
        Application.EnableVisualStyles()
        If args.Length > 0 AndAlso args(0).Equals("ConservazioneTester", StringComparison.OrdinalIgnoreCase) Then
            Application.Run(New ConservazioneTester())
        Else
            Application.Run(New Form1())
        End If
    End Sub

End Module
