' Builds diagnostic text reports about exceptions and the current call stack, for use in logs.
' GetFullErrorMessage is the main entry point: it writes a header about the machine, user, entry
' assembly and thread, then calls GetExceptionMessage, which combines GetShortExceptionMessage,
' GetExceptionLocation, GetInnerExceptionMessage and a frame-by-frame listing built with
' GetMethodDef. GetWebExceptionMessage is a flat, space-collapsed variant of the inner-exception
' dump, while GetStackInfo, GetFullMethodName and GetMethodName read the live stack directly.
' Indented output goes through ExtendedStringBuilder, whose indentation level is shared state that
' callers raise and lower in pairs. Each report method catches its own failures and returns
' whatever text it had built, wrapped in error markers. Because of Option Compare Text, every =
' and <> comparison between strings in this file ignores case.
Option Compare Text

Namespace Utils
''' <summary>
''' Contains only Shared members, so it is used without creating an instance.
''' </summary>
Public Class ErrorLog

    ''' <summary>
    ''' Evaluated once, during shared-field initialization, so it holds the hash of whichever thread
    ''' triggers that initialization rather than the thread of any later caller.
    ''' </summary>
    Private Shared MainThreadHash As Integer = Threading.Thread.CurrentThread.GetHashCode

    Private Shared mHideANYexceptionMessage As Boolean = False
    ''' <summary>
    ''' Process-wide flag; the property only reads and writes the backing field, with no validation
    ''' or notification.
    ''' </summary>
    Public Shared Property HideANYexceptionMessage As Boolean
        Get
            Return ErrorLog.mHideANYexceptionMessage
        End Get
        Set(ByVal value As Boolean)
            ErrorLog.mHideANYexceptionMessage = value
        End Set
    End Property


    'Torna il messaggio d'errore rinforzato da quanto capita nelle InnerException e dalla location in cui è avvenuto l'errore
    Public Shared Function GetFullErrorMessage(pEx As Exception, Optional pErrorMessage As String = "", Optional pAnalyzeFullStack As Boolean = True, Optional pRecursivlyAnalyzeAllInnerException As Boolean = True) As String
        ' Declared outside the Try so the Catch can still return the header lines written before a
        ' failure.
        Dim sb As New Text.StringBuilder

        Try
            ' GetEntryAssembly can return Nothing when the process was not started from a managed
            ' executable; the resulting exception lands in the Catch, which returns the text built
            ' so far between error markers.
            Dim SoftwarePath As String = Reflection.Assembly.GetEntryAssembly.Location
            Dim SoftwareVersion As String = Reflection.Assembly.GetEntryAssembly.GetName.Version.ToString
            ' The build date is the last-write time of the entry assembly file on disk, so copying
            ' or touching that file changes the reported value.
            Dim BuildDate As Date = New System.IO.FileInfo(SoftwarePath).LastWriteTime

            sb.AppendLine("[======================================= ISI GetErrorMessage ==]")
            sb.AppendLine("ComputerName:  " & Windows.Forms.SystemInformation.ComputerName)
            sb.AppendLine("UserName:      " & Windows.Forms.SystemInformation.UserName)
            sb.AppendLine("DomainName:    " & Windows.Forms.SystemInformation.UserDomainName)
            sb.AppendLine("Data/Ora:      " & Date.Today.ToLongDateString() & "   " & Date.Now.ToLongTimeString())
            sb.AppendLine("Software:      " & SoftwarePath)
            sb.AppendLine("Versione:      " & SoftwareVersion)
            sb.AppendLine("BuildDate:     compilato   " & BuildDate.ToLongDateString() & "   alle   " & BuildDate.ToLongTimeString())
            sb.AppendLine("Thread Name:   " & Threading.Thread.CurrentThread.Name)
            sb.AppendLine("Thread Hash:   " & Threading.Thread.CurrentThread.GetHashCode())
            sb.AppendLine("----------------------------------------------------------------")
            ' A whitespace-only message is left out together with its separator line; a Nothing
            ' message would throw here and end in the Catch.
            If pErrorMessage.Trim <> "" Then
                sb.AppendLine("ErrorMessage:  " & pErrorMessage)
                sb.AppendLine("----------------------------------------------------------------")
            End If

            ' pEx may be Nothing; GetExceptionMessage then writes no exception section, only a
            ' blank line and, if requested, the stack analysis.
            sb.AppendLine(ErrorLog.GetExceptionMessage(pEx, pAnalyzeFullStack, pRecursivlyAnalyzeAllInnerException))
            sb.AppendLine("[--------------------------------------------------------------]")

            Return sb.ToString()

        Catch exError As Exception
            ' The partial header is kept between start and end markers, so whatever was gathered
            ' before the failure is not lost.
            Return "## ERRORE '" & exError.Message & "' NELLA GENERAZIONE DEL MESSAGGIO D'ERRORE! ##################################" & vbCrLf &
                   sb.ToString() & vbCrLf &
                   "## FINE ERRORE ##################################"
        End Try
    End Function

    Private Shared Function GetExceptionMessage(pEx As Exception, Optional pAnalyzeFullStack As Boolean = True, Optional pRecursivlyAnalyzeAllInnerException As Boolean = True) As String
        ' An ExtendedStringBuilder is used instead of a plain StringBuilder so the stack section
        ' below can be indented with Indent and Unindent.
        Dim sb As New ExtendedStringBuilder

        Try
            Dim sf As Diagnostics.StackFrame
            Dim FrameNum As Integer = 0
            Dim FoundOurSourceRoutine As Boolean = False
            ' Walks frames outward from 0 (this method) while each frame belongs to one of the
            ' listed logging helpers, so sf ends on the first frame outside them. An index past
            ' the top of the stack makes GetMethod return Nothing; the access then throws, and the
            ' Catch stops the loop with sf set to Nothing.
            Do
                Try
                    sf = New Diagnostics.StackFrame(FrameNum, True)
                    Dim MethodFullName As String = sf.GetMethod().DeclaringType.Name & "." & sf.GetMethod().Name
                    FoundOurSourceRoutine = False
                    ' Names are matched as DeclaringType.Name plus the method name, without
                    ' namespace, and the match ignores case because of Option Compare Text.
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ReallyCommonCommand.Log")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ReallyCommonCommand.GetIsiEx")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ReallyCommonCommand.ThrowEx")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ErrorLog.Log")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ErrorLog.GetFullErrorMessage")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ErrorLog.GetExceptionMessage")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ErrorLog.GetInnerExceptionMessage")
                    FoundOurSourceRoutine = FoundOurSourceRoutine Or (MethodFullName = "ErrorLog.GetMethodDef")
                    FrameNum += 1
                Catch ex As Exception
                    FoundOurSourceRoutine = False
                    sf = Nothing
                End Try
            Loop While FoundOurSourceRoutine


            '=============================== LOGGING ECCEZIONE VERA E PROPRIA
            If pEx IsNot Nothing Then
                sb.AppendLine("Tipo di Eccezione:" & pEx.GetType.FullName)
                sb.AppendLine("    " & pEx.GetType.FullName)
                sb.AppendLine("")

                sb.AppendLine("Messaggi d'errore (eccezione + innerexception):")
                ' Indentation 4 with step 2 puts the outermost message at 4 spaces and each inner
                ' level 2 spaces further in, in line with the four-space prefix of the location
                ' line below.
                sb.AppendLine(GetShortExceptionMessage(pEx, 4, 2))
                sb.AppendLine("Posizione dove sembra essere avvenuto l'errore:")
                sb.AppendLine("    " & GetExceptionLocation(pEx))
                sb.AppendLine("")

                sb.AppendLine("----------------------------------------------------------------")
            End If
            ' Called even when pEx is Nothing; in that case it returns an empty string and only a
            ' blank line is added.
            sb.AppendLine(ErrorLog.GetInnerExceptionMessage(pEx, pRecursivlyAnalyzeAllInnerException))
            '================================================================


            If pAnalyzeFullStack Then
                'StackTrace analysis 
                sb.AppendLine("Stack Analysis:" & vbCrLf)
                sb.Indent()
                ' A new StackTrace taken here starts at GetExceptionMessage itself, so the listing
                ' includes the ErrorLog frames and shows where the report was produced, not where
                ' pEx was thrown.
                Dim st As New System.Diagnostics.StackTrace(True)
                Dim FrameNumber As Integer = 0
                Dim sf1 As Diagnostics.StackFrame = Nothing

                For FrameNumber = 0 To st.FrameCount - 1
                    sf1 = st.GetFrame(FrameNumber)
                    Try
                        ' GetFileName returns Nothing when no symbol information is available, and
                        ' VB treats Nothing as equal to "", so those frames take the branches
                        ' below.
                        If sf1.GetFileName() <> "" Then
                            ' Append followed by AppendLine puts the method and its source
                            ' position on one line; AppendLine adds the indentation prefix again
                            ' before the arrow.
                            sb.Append(" Stack frame number <-" & FrameNumber.ToString.PadLeft(2) & "->  " & sf1.GetMethod.ReflectedType.ToString & "." & sf1.GetMethod.Name & "  -  " & GetMethodDef(sf1.GetMethod))
                            sb.AppendLine("     -----> " & sf1.GetFileName & "  - Line " & sf1.GetFileLineNumber & " - Column " & sf1.GetFileColumnNumber)
                        ElseIf IsNothing(pEx) Then
                            'solo se stiamo facendo un 'log' (non vi è nessuna eccezione) allora evitiamo lo stacktrace all'interno "del framework" (system.software....)
                            If sf1.GetMethod.ReflectedType.ToString.StartsWith("System.") = False Then
                                sb.AppendLine(" Stack frame number   " & FrameNumber.ToString.PadLeft(2) & "    " & sf1.GetMethod.ReflectedType.ToString & "." & sf1.GetMethod.Name & "  -  " & GetMethodDef(sf1.GetMethod))
                            End If
                        Else
                            ' When an exception is present, framework frames are kept too, each
                            ' shown with its GetMethodDef signature.
                            sb.AppendLine(" Stack frame number   " & FrameNumber.ToString.PadLeft(2) & "    " & sf1.GetMethod.ReflectedType.ToString & "." & sf1.GetMethod.Name & "  -  " & GetMethodDef(sf1.GetMethod))
                        End If
                    Catch ex As Exception
                        ' Each frame has its own Try: a frame whose method or reflected type
                        ' cannot be read produces an error line, and enumeration continues with
                        ' the next frame.
                        sb.AppendLine(" Stack frame number   " & FrameNumber.ToString.PadLeft(2) & "     - ERRORE nell'enumerazione dello stack : " & ex.ToString)
                    End Try
                Next
                ' Restores the level raised before the loop, so the returned text ends at
                ' indentation 0.
                sb.Unindent()
            End If

            Return sb.ToString()

        Catch exError As Exception
            ' The error header is prepended to the text gathered so far, so sections written
            ' before the failure still appear.
            Dim Messaggio As String = "## ERRORE '" & exError.Message & "' NELLA GESTIONE DELL'ECCEZIONE! ##################################" & vbCrLf
            sb.IndentationLevel = 0
            sb.SingleIndentationWidth = 10
            sb.Indent()
            Return Messaggio & sb.ToString() & vbCrLf &
                   "## FINE ERRORE ##################################"
        End Try
    End Function


    ''' <summary>
    ''' Dumps pEx through Utils.NetUtil.ObjectToString, then each entry of its Data dictionary, then
    ''' either recurses into InnerException or only summarizes it, depending on the flag.
    ''' </summary>
    Private Shared Function GetInnerExceptionMessage(pEx As Exception, pRecursivlyAnalyzeAllInnerException As Boolean) As String
        Dim out As New ExtendedStringBuilder

        Try
            If pEx IsNot Nothing Then
                out.AppendLine("Exception Analysis:" & vbCrLf)
                out.Indent()
                out.AppendLine(Utils.NetUtil.ObjectToString(pEx, 0))

                If pEx.Data.Count > 0 Then
                    out.AppendLine("----------------------------------------------------------------")

                    ' Steps back one level so the "Exception data:" heading lines up with
                    ' "Exception Analysis:", then indents again for the entries.
                    out.Unindent()
                    out.AppendLine("Exception data:" & vbCrLf)
                    out.Indent()

                    ' Each entry has its own Try, so a key or value whose ToString throws produces
                    ' an error line and the loop moves on to the next entry.
                    Dim x As DictionaryEntry, dic As IDictionaryEnumerator = pEx.Data.GetEnumerator()
                    While dic.MoveNext()
                        x = dic.Current
                        Try
                            out.Append(x.Key.ToString() & " = ")
                            If x.Value IsNot Nothing Then

                                out.AppendLine(x.Value.ToString() & "   (object " & x.Value.GetType().FullName & ")")

                                'Dumping di oggetti
                                If Not x.Value.GetType().IsValueType AndAlso Not TypeOf (x.Value) Is String Then
                                    ' Only reference types other than String get a nested dump,
                                    ' because the ToString line above already describes value
                                    ' types and strings in full. The Finally undoes the extra
                                    ' Indent even if the dump throws, which keeps the level
                                    ' balanced.
                                    Try
                                        out.Indent()
                                        out.AppendLine(Utils.NetUtil.ObjectToString(x.Value, 0, 30))
                                    Catch ex As Exception
                                        out.AppendLine("<ERRORE 2 NELL'ANALISI DI UN DATO DELL'ECCEZIONE. Errore:" & ex.Message & vbCrLf & ex.StackTrace & ">")
                                    Finally
                                        out.Unindent()
                                    End Try
                                End If

                            Else
                                out.AppendLine("(nothing)")
                            End If
                        Catch ex As Exception
                            out.AppendLine("<ERRORE 1 NELL'ANALISI DI UN DATO DELL'ECCEZIONE. Errore:" & ex.Message & vbCrLf & ex.StackTrace & ">")
                        End Try
                    End While
                    out.AppendLine("----------------------------------------------------------------")
                End If

                ' Returns to level 0 for the closing separator, undoing the Indent from the
                ' heading.
                out.Unindent()

                out.AppendLine("----------------------------------------------------------------")

            End If

            If pEx IsNot Nothing AndAlso pEx.InnerException IsNot Nothing Then
                If pRecursivlyAnalyzeAllInnerException Then
                    ' The recursive result already has its own line breaks, and AppendLine
                    ' re-prefixes every line with the current indentation. With width 4, each
                    ' nesting level therefore moves 8 spaces further right: the first inner
                    ' exception by 8 and its own inner exception by 16.
                    out.Indent()
                    out.Indent()

                    out.AppendLine(GetInnerExceptionMessage(pEx.InnerException, pRecursivlyAnalyzeAllInnerException))

                    out.Unindent()
                    out.Unindent()
                Else
                    ' Without recursion, only the type and message of the immediate inner
                    ' exception are shown; deeper exceptions are not mentioned.
                    out.AppendLine("InnerException: " & pEx.InnerException.GetType.FullName)
                    out.AppendLine("InnerExMessage: " & pEx.InnerException.Message)
                End If
            End If

            Return out.ToString()

        Catch exError As Exception
            Dim Messaggio As String = "## ERRORE '" & exError.Message & "' NELLA GESTIONE DELLINNER EXCEPTION! ##################################" & vbCrLf
            out.IndentationLevel = 0
            out.SingleIndentationWidth = 10
            out.Indent()
            Return Messaggio & out.ToString() & vbCrLf &
                   "## FINE ERRORE ##################################"
        End Try
    End Function



    ''' <summary>
    ''' Produces the same object dump and Data listing as GetInnerExceptionMessage, but without
    ''' indentation and with whitespace collapsed, which gives compact text.
    ''' </summary>
    Public Shared Function GetWebExceptionMessage(pEx As Exception, pRecursivlyAnalyzeAllInnerException As Boolean) As String
        Dim out As New ExtendedStringBuilder

        Try
            If pEx IsNot Nothing Then
                ' Width 0 makes every Append and AppendLine prefix empty, so no line is indented.
                out.SingleIndentationWidth = 0
                out.AppendLine(Utils.NetUtil.ObjectToString(pEx, 0))

                If pEx.Data.Count > 0 Then
                    out.AppendLine("---")

                    out.AppendLine("Exception data:" & vbCrLf)

                    Dim x As DictionaryEntry, dic As IDictionaryEnumerator = pEx.Data.GetEnumerator()
                    While dic.MoveNext()
                        x = dic.Current
                        Try
                            out.Append(x.Key.ToString() & " = ")
                            If x.Value IsNot Nothing Then

                                out.AppendLine(x.Value.ToString() & "   (object " & x.Value.GetType().FullName & ")")

                                'Dumping di oggetti
                                If Not x.Value.GetType().IsValueType AndAlso Not TypeOf (x.Value) Is String Then
                                    Try
                                        out.AppendLine(Utils.NetUtil.ObjectToString(x.Value, 0, 30))
                                    Catch ex As Exception
                                        out.AppendLine("<ERRORE 2 NELL'ANALISI DI UN DATO DELL'ECCEZIONE. Errore:" & ex.Message & vbCrLf & ex.StackTrace & ">")
                                    End Try
                                End If

                            Else
                                out.AppendLine("(nothing)")
                            End If
                        Catch ex As Exception
                            out.AppendLine("<ERRORE 1 NELL'ANALISI DI UN DATO DELL'ECCEZIONE. Errore:" & ex.Message & vbCrLf & ex.StackTrace & ">")
                        End Try
                    End While
                    out.AppendLine("---")
                End If

                out.AppendLine("---")
            End If

            If pEx IsNot Nothing AndAlso pEx.InnerException IsNot Nothing Then
                If pRecursivlyAnalyzeAllInnerException Then
                    ' Recursive results are appended flat; the chain reads outermost first, and
                    ' each level ends with a --- line.
                    out.AppendLine(GetWebExceptionMessage(pEx.InnerException, pRecursivlyAnalyzeAllInnerException))
                Else
                    out.AppendLine("InnerException: " & pEx.InnerException.GetType.FullName)
                    out.AppendLine("InnerExMessage: " & pEx.InnerException.Message)
                End If
            End If

            ' Collapses runs of spaces, then removes one space on either side of each CRLF. Worked
            ' example: nine spaces become three after the four-space pass and one after the
            ' three-space pass; seven spaces become four, then two, then one. The remaining single
            ' spaces next to line breaks are then dropped.
            Return out.ToString.Replace("    ", " ").Replace("   ", " ").Replace("  ", " ").Replace("  ", " ").Replace("  ", " ").Replace(vbCrLf & " ", vbCrLf).Replace(" " & vbCrLf, vbCrLf)

        Catch exError As Exception
            ' The error text in this branch is not passed through the space-collapsing
            ' replacements.
            Return "## ERRORE '" & exError.Message & "' NELLA GESTIONE DELLINNER EXCEPTION! ##" & vbCrLf &
                   out.ToString() & vbCrLf &
                   "## FINE ERRORE ##"
        End Try
    End Function


    ''' <summary>
    ''' Walks the InnerException chain from pEx inward and writes one line per distinct message.
    ''' Example with initial 4 and step 2: the outer message sits at 4 spaces, the first inner at 6
    ''' and the second at 8.
    ''' </summary>
    Public Shared Function GetShortExceptionMessage(pEx As Exception, Optional pInitialIndentationSpace As Integer = 0, Optional pIncrementalIntentationSpaceNumber As Integer = 2) As String
        Dim sb As New System.Text.StringBuilder

        Try
            'EXCEPTION (INNERSCEPTION) MESSAGE
            Dim exMessage As String = ""
            Dim lastMessage As String = ""
            Dim currentIndentation As Integer = 0

            While pEx IsNot Nothing
                exMessage = pEx.Message

                ' Empty messages, and a message equal to the one just before it, are skipped, but
                ' currentIndentation still grows, so a skipped level leaves a 2-space jump. Only
                ' adjacent duplicates are detected, and the comparison ignores case.
                If exMessage <> "" AndAlso exMessage <> lastMessage Then
                    sb.AppendLine(Space(pInitialIndentationSpace + currentIndentation * pIncrementalIntentationSpaceNumber) & exMessage)
                End If

                lastMessage = exMessage
                ' pEx is a ByVal copy of the reference, so advancing it here does not change the
                ' caller's variable.
                pEx = pEx.InnerException
                currentIndentation = currentIndentation + 1
            End While
            Return sb.ToString()

        Catch exError As Exception
            Return "## ERRORE '" & exError.Message & "'   NELLA GESTIONE DELLINNER EXCEPTION!   StackTrace: '" & exError.StackTrace & "'  ##################################" & vbCrLf &
                   sb.ToString() & vbCrLf &
                   "## FINE ERRORE ##################################"
        End Try
    End Function


    'Gets the location of the exception or of the first innerexception with a location specified
    Public Shared Function GetExceptionLocation(pEx As Exception) As String
        Dim out As String = ""

        Try
            Dim stackTrace As String() = Nothing
            ' Scans from the outermost exception inward and stops at the first stack-trace line
            ' that carries a source position; an exception whose StackTrace is Nothing is passed
            ' over.
            Dim exx As Exception = pEx

            While exx IsNot Nothing
                If exx.StackTrace IsNot Nothing Then
                    stackTrace = exx.StackTrace.Split(New String() {vbCrLf}, System.StringSplitOptions.None)

                    For x As Integer = 0 To stackTrace.Length - 1
                        ' Matches the line-number marker in either English or Italian stack-trace
                        ' text, so only frames with file information qualify.
                        If stackTrace(x).IndexOf(":riga ") >= 0 OrElse stackTrace(x).IndexOf(":line ") >= 0 Then
                            out = stackTrace(x)
                            ' GoTo leaves both the For and the While at once; if nothing matches,
                            ' out stays empty and an empty string is returned.
                            GoTo ScriptExitDoubleLoop
                        End If
                    Next
                End If

                exx = exx.InnerException
            End While
ScriptExitDoubleLoop:


            If out.EndsWith(vbCrLf) Then out = out.Substring(0, out.Length - 2)

            ' Trim removes the leading spaces that stack-trace lines carry.
            Return out.Trim()

        Catch ex As Exception
            ' The nested Try keeps a failure while building the error text from escaping; the
            ' second fallback leaves out the details of ex.
            Try
                Return out & vbCrLf & "### ERRORE NELLA GESTIONE DELL'ECCEZIONE" & vbCrLf & ex.Message & vbCrLf & ex.StackTrace
            Catch exx As Exception
                Return out & vbCrLf & "### ERRORE NELLA GESTIONE DELL'ECCEZIONE DUE VOLTE!!!!!!!!!!"
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Renders a VB-style signature made of modifier words, the name, each parameter with Optional,
    ''' ByRef or ByVal, type and default value, and then the return type. Example: a Public Shared
    ''' function Sum(a As Integer) returning Integer yields "Public Shared Sum (ByVal a As
    ''' System.Int32) As System.Int32", and a method with no parameters shows "Name ()".
    ''' </summary>
    Public Shared Function GetMethodDef(ByVal pMethodBase As Reflection.MethodBase) As String
        Dim out As New System.Text.StringBuilder

        Try
            If pMethodBase.IsAbstract Then out.Append("Abstract ")
            If pMethodBase.IsFamily Then out.Append("Family ")
            If pMethodBase.IsFinal Then out.Append("Final ")
            If pMethodBase.IsGenericMethod Then out.Append("Generic ")
            If pMethodBase.IsGenericMethodDefinition Then out.Append("GenericDefinition ")
            If pMethodBase.IsPrivate Then out.Append("Private ")
            If pMethodBase.IsPublic Then out.Append("Public ")
            If pMethodBase.IsStatic Then out.Append("Shared ")
            If pMethodBase.IsVirtual Then out.Append("Virtual ")

            out.Append(pMethodBase.Name & " (")

            Dim FirstParam As Boolean = False
            Dim param As Reflection.ParameterInfo
            For Each param In pMethodBase.GetParameters
                If param.IsOptional Then out.Append("Optional ")
                ' A ByRef parameter has a by-reference ParameterType whose FullName ends with "&";
                ' that marker is stripped below so only the element type name is printed.
                If param.ParameterType.IsByRef Then
                    out.Append("ByRef ")
                Else
                    out.Append("ByVal ")
                End If
                Dim pt As String = param.ParameterType.FullName
                If pt.EndsWith("&") Then pt = pt.Substring(0, pt.Length - 1)

                out.Append(param.Name & " As " & pt)
                ' The default value is passed to utilsaltre.NullToString with "(nothing)" as the
                ' second argument; a trailing space stays before the separator.
                If param.IsOptional Then out.Append(" = " & utilsaltre.NullToString(param.DefaultValue, "(nothing)") & " ")
                ' Every parameter, including the last, is followed by ", "; the closing ")" and
                ' the final Replace remove the last separator.
                out.Append(", ")
            Next
            If Not FirstParam Then
                out.Append(")")
            End If

            ' Only MethodInfo carries a return type, so constructors get none; Void is recognized
            ' by its full name, compared in upper case.
            If TypeOf pMethodBase Is Reflection.MethodInfo Then
                Dim methodInfo As Reflection.MethodInfo = CType(pMethodBase, Reflection.MethodInfo)
                If methodInfo.ReturnType.FullName.ToUpper <> "System.Void".ToUpper Then
                    out.Append(" As " & methodInfo.ReturnType.FullName)
                End If
            End If

            Return out.ToString.Replace(", )", ")")

        Catch ex As Exception
            ' On failure, the part of the signature built so far is returned.
            Return out.ToString
        End Try
    End Function

    ''' <summary>
    ''' Frame 0 is this method, so the default of 1 names its direct caller and larger values go
    ''' further up; the type printed is ReflectedType. Any failure, such as an index past the top of
    ''' the stack where GetMethod returns Nothing, yields the fixed error text.
    ''' </summary>
    Public Shared Function GetFullMethodName(Optional ByVal BackStepInStack As Integer = 1) As String
        Try
            Dim sf As New Diagnostics.StackFrame(BackStepInStack, True)
            Return sf.GetMethod().ReflectedType.ToString & "." & sf.GetMethod().Name
        Catch ex As Exception
            Return "Errore nel recupero del nome del metodo chiamante"
        End Try
    End Function

    Public Shared Function GetMethodName(Optional pBackStepInStack As Integer = 1) As String
        Try
            ' Uses the same frame numbering as GetFullMethodName but returns only the method name.
            Return New Diagnostics.StackFrame(pBackStepInStack, True).GetMethod().Name
        Catch ex As Exception
            Return "Errore nel recupero del nome del metodo chiamante"
        End Try
    End Function

    ''' <summary>
    ''' Builds a single-line trail of frames that starts at InitiakSkippedStackFrame and holds at
    ''' most MaxFrameInfoReturned entries.
    ''' </summary>
    Public Shared Function GetStackInfo(Optional InitiakSkippedStackFrame As Integer = 0,
                                        Optional MaxFrameInfoReturned As Integer = 9999,
                                        Optional DontLogSystemCall As Boolean = True,
                                        Optional LogSourceFileReference As Boolean = False) As String

        Dim out As New Text.StringBuilder

        Try
            ' Frame 0 of this new trace is GetStackInfo itself, so the default skip of 0 includes
            ' it.
            Dim StackTrace As New System.Diagnostics.StackTrace(True)
            Dim LastFrame As Integer
            ' Clamps the last index to the stack depth. Example: skip 2 and max 3 give frames 2 to
            ' 4, but with only 4 frames the range becomes 2 to 3. If the Integer sum overflows, it
            ' throws and the outer Catch returns an error string.
            If InitiakSkippedStackFrame + MaxFrameInfoReturned - 1 > StackTrace.FrameCount - 1 Then
                LastFrame = StackTrace.FrameCount - 1
            Else
                LastFrame = InitiakSkippedStackFrame + MaxFrameInfoReturned - 1
            End If

            Dim sf As Diagnostics.StackFrame
            Dim FrameNumber As Integer


            For FrameNumber = InitiakSkippedStackFrame To LastFrame
                sf = StackTrace.GetFrame(FrameNumber)
                Try
                    ' And binds tighter than Or, so the test reads: filtering off, or the
                    ' reflected type starts with none of the three prefixes. And and Or do not
                    ' short-circuit, so every ToString call runs even when filtering is off.
                    If (DontLogSystemCall = False) Or Not sf.GetMethod().ReflectedType.ToString().StartsWith("System.") And Not sf.GetMethod().ReflectedType.ToString().StartsWith("Microsoft.") And Not sf.GetMethod().ReflectedType.ToString().StartsWith("Infragistics.") Then
                        ' The source reference is added only when it is requested and the frame
                        ' has a file name.
                        If LogSourceFileReference AndAlso sf.GetFileName <> "" Then
                            out.Append("    >--SRC(" + FrameNumber.ToString + ")-->    " + sf.GetMethod().ReflectedType.ToString() + "." + sf.GetMethod().Name + "  (" + sf.GetFileName + ",L" + sf.GetFileLineNumber.ToString + ",C" + sf.GetFileColumnNumber.ToString + ")")
                        Else
                            out.Append("    >--(" + FrameNumber.ToString + ")-->    " + sf.GetMethod().ReflectedType.ToString() + "." + sf.GetMethod().Name)
                        End If
                    Else
                        ' Filtered frames still leave a short marker with their number, so gaps in
                        ' the trail remain visible.
                        out.Append(" >-(" + FrameNumber.ToString + ")-> ")
                    End If
                Catch ex As Exception
                    ' A frame that cannot be read is marked, and the loop continues with the next
                    ' frame.
                    out.Append("    >--ERR(" + FrameNumber.ToString + ")-->    StackEnumError")
                End Try
            Next

            Return out.ToString()
        Catch ex As Exception
            Try
                ' The partial trail is returned together with the error; the inner Try covers a
                ' failure while building that string.
                Return "ERRORE GetStackInfo: Returned=(" & out.ToString() & ")   Error=(" & ex.ToString() & ")"
            Catch exx As Exception
                Return "ERRORE GetStackInfo: FirstError=(" & ex.ToString() & ")  SecondError=(" & exx.ToString() & ")"
            End Try
        End Try
    End Function
End Class


''' <summary>
''' Wraps a StringBuilder and prefixes text with IndentationLevel × SingleIndentationWidth spaces,
''' also after every CRLF inside the text, so multi-line blocks stay aligned. Example: level 2 with
''' width 4 puts eight spaces before each of a and b in "a" &amp; vbCrLf &amp; "b". Callers pair
''' Indent with Unindent, and the level can also be set directly because it is a public field.
''' </summary>
Public Class ExtendedStringBuilder
    ''' <summary>
    ''' The reference is read-only but public, so callers can append to it directly and bypass
    ''' indentation.
    ''' </summary>
    Public ReadOnly StringBuilder As New System.Text.StringBuilder
    Public SingleIndentationWidth As Integer = 4
    Public IndentationLevel As Integer = 0

    Public Sub Indent()
        IndentationLevel += 1
    End Sub

    Public Sub Unindent()
        ' The level never goes below zero, so an extra Unindent leaves it at 0.
        If IndentationLevel > 0 Then
            IndentationLevel -= 1
        End If
    End Sub

    Public Sub Append(ByVal st As String)
        ' The prefix goes at the start of st regardless of what is already on the current line, so
        ' Append in the middle of a line inserts spaces there as well. Only CRLF pairs are
        ' re-indented; a lone LF is not.
        Dim c As String = Space(IndentationLevel * SingleIndentationWidth)
        st = st.Replace(vbCrLf, vbCrLf & c)
        StringBuilder.Append(c & st)
    End Sub

    Public Sub AppendLine(ByVal st As String)
        Dim c As String = Space(IndentationLevel * SingleIndentationWidth)
        st = st.Replace(vbCrLf, vbCrLf & c)
        StringBuilder.AppendLine(c & st)
    End Sub


    Public Sub AppendLine()
        ' Writes a bare line break with no indentation.
        StringBuilder.AppendLine()
    End Sub


    Public Overrides Function ToString() As String
        Return StringBuilder.ToString()
    End Function
End Class
End Namespace
