''' <summary>
''' The tester's error report names the program that runs (the entry assembly), which the test
''' host does not set. FormsTests runs this Main in a domain of its own, as a program is run, and
''' reads the report back from that domain's data.
''' </summary>
Module ReportHost

    Sub Main()
        Dim inner As New IO.FileNotFoundException("manca il file pdv.zip")
        Dim ex As New Exception("chiamata fallita", inner)
        ex.Data("IdAzienda") = "2107"
        AppDomain.CurrentDomain.SetData("report", WindowsApplication1.Utils.ErrorLog.GetFullErrorMessage(ex, "", False, True))
    End Sub

End Module
