''' <summary>
''' The tester's error report names the program that runs (the entry assembly), which the test
''' host leaves unset. FormsTests runs this empty Main once in the test domain, as a program is
''' started, and so sets it.
''' </summary>
Module TestProgram

    Sub Main()
    End Sub

End Module
