Imports ZaldeZa

''' <summary>
''' ZaldeZa's log: the default file beside the assembly, the files added with AddLogFile, and
''' the trim at MaxLogSize.
''' </summary>
Public Class ErrorLogTests

    ''' <summary>The log file that ZaldeZa writes when no file was added.</summary>
    Friend Shared ReadOnly DefaultLog As String = Path.ChangeExtension(GetType(ErrorLog).Assembly.Location, ".log")

    ''' <summary>The one file that these tests add; once added it takes the place of the default file.</summary>
    Friend Shared ReadOnly AddedLog As String = Path.Combine(Path.GetTempPath(), "backend-tests-added.log")

    ''' <summary>What the log holds now, in whichever file ZaldeZa writes.</summary>
    Friend Shared Function LogText() As String
        Return String.Concat(From f In {DefaultLog, AddedLog} Where File.Exists(f) Select File.ReadAllText(f))
    End Function

    <Fact>
    Public Sub Log_WritesTheDefaultFileUntilAFileIsAdded_ThenTrimsItAtMaxLogSize()
        Dim marker As String = Guid.NewGuid().ToString()
        ReallyCommonCommand.LogMessage("TITOLO " & marker, "descrizione")
        ReallyCommonCommand.Log(New InvalidOperationException("guasto " & marker), "nota " & marker)
        Dim text As String = File.ReadAllText(DefaultLog)
        Assert.Contains("Log: [TITOLO " & marker & "] [descrizione]", text)
        Assert.Contains("guasto " & marker, text)
        Assert.Contains("nota " & marker, text)

        ' A file in a folder that does not exist is not added: the default file still gets the lines.
        ErrorLog.AddLogFile(Path.Combine(Path.GetTempPath(), "no-such-folder-" & marker, "x.log"))
        ReallyCommonCommand.LogMessage("ANCORA " & marker)
        Assert.Contains("ANCORA " & marker, File.ReadAllText(DefaultLog))

        File.WriteAllText(AddedLog, New String("a"c, 150000))
        ErrorLog.AddLogFile(AddedLog)
        Dim before As Long = New FileInfo(DefaultLog).Length
        Try
            ErrorLog.MaxLogSize = 100001
            ReallyCommonCommand.LogMessage("ULTIMA " & marker)
            Dim added As String = File.ReadAllText(AddedLog)
            Assert.Equal(100001, added.Length)
            Assert.Contains("ULTIMA " & marker, added)
            Assert.Equal(before, New FileInfo(DefaultLog).Length)

            ' "è" takes two bytes, and the two fillers have the same length with the letters shifted
            ' by one byte, so with one of them the cut falls inside a letter. The kept tail still
            ' fills the limit exactly and ends with the newest line whole.
            Dim accented As New String("è"c, 75000)
            For Each filler As String In {"a" & accented, accented & "a"}
                File.WriteAllText(AddedLog, filler)
                ReallyCommonCommand.LogMessage("ACCENTATA " & marker)
                Assert.Equal(100001, New FileInfo(AddedLog).Length)
                Assert.EndsWith("]" & vbCrLf & Environment.NewLine, File.ReadAllText(AddedLog))
            Next
        Finally
            ErrorLog.MaxLogSize = ErrorLog.defaultMaxLogSize
        End Try
    End Sub

    <Fact>
    Public Sub MaxLogSize_RefusesSizesUpTo100000()
        Assert.Throws(Of Exception)(Sub() ErrorLog.MaxLogSize = 100000)
        Assert.Equal(ErrorLog.defaultMaxLogSize, ErrorLog.MaxLogSize)
    End Sub

    <Fact>
    Public Sub GetExtenderErrorInformationFromException_NamesTheNativeCodes()
        Assert.Equal("(none)", ErrorLog.GetExtenderErrorInformationFromException(New Exception("x")))
        Assert.Contains("Win32Exception.NativeErrorCode =5", ErrorLog.GetExtenderErrorInformationFromException(New ComponentModel.Win32Exception(5)))
    End Sub

End Class
