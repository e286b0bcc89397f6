Option Compare Text

Imports System.IO
Imports System.Threading
Imports System.Reflection
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.OleDb
Imports System.Text
Imports System.Collections.Specialized
Imports System.Diagnostics

''' <summary>
''' Kept out of COM type export, so these shared members are reached from .NET code only.
''' </summary>
<ComVisible(False)>
Public Class ErrorLog
    ''' <summary>
    ''' Trim threshold in bytes. Every write calls RemoveIntialPartOfFile with this limit and a
    ''' kept tail of 7,000,000 bytes. With the default, a log that reaches 10,000,000 bytes
    ''' drops back to its last 7,000,000.
    ''' </summary>
    Public Const defaultMaxLogSize As Integer = 10000000

    ''' <summary>
    ''' Collezione dei file di log da valorizzare
    ''' </summary>
    Private Shared ReadOnly logFileNameCollection As New StringCollection()

    ''' <summary>
    ''' Dimensione di default per total_output.log
    ''' </summary>
    Private Shared m_MaxLogSize As Integer = defaultMaxLogSize

    ''' <summary>
    ''' Dimensione massima del file di log
    ''' </summary>
    Public Shared Property MaxLogSize() As Integer
        Get
            ' The value is read at each write, so a change applies from the next entry on.
            Return m_MaxLogSize
        End Get
        Set(ByVal value As Integer)
            ' The check is strict: 100000 itself is rejected and 100001 is accepted. Values
            ' below 7,000,000 make every trim cut the file to exactly MaxLogSize, because the
            ' kept tail is clamped to the limit, so trimming then repeats on almost every
            ' entry.
            If value > 100000 Then
                m_MaxLogSize = value
            Else
                ' Unlike the logging methods, this setter throws to the caller, so code that
                ' sets it must handle the exception.
                Throw New Exception("Errore! La dimensione minima del log è 100000 bytes!")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Handler per la sovrascrittura della dialog di runtime.
    ''' Questa sub gestisce tutte le eccezioni NON gestite nella procedura chiamante.
    ''' Questa sub logga l'errore nel file "total_output.log"
    ''' DA RICHIAMARE nella form principale, dentro al Main().
    ''' </summary>
    ''' <param name="sender">mittente dell'evento</param>
    ''' <param name="t">Argomento dell'eccezione</param>
    ''' <remarks></remarks>
    Public Shared Sub OverrideClrDialog(ByVal sender As Object, ByVal t As ThreadExceptionEventArgs)
        '-----------------------------------------------------------
        'Questa sub gestisce tutte le eccezioni NON gestite nella 
        'procedura chiamante.
        'Questa sub logga l'errore nel file "total_output.log"
        'DA RICHIAMARE nella form principale, dentro al Main().
        '----------------------------------------------------------           
        Try
            'Provo a scrivere l'errore in maniera sintetica
            ErrorLog.Log("OverrideClrDialog Exception - Try 1", t.Exception)
        Catch ex As Exception
            'Provo a scrivere l'errore in maniera più sicura e dettagliata, visto che infondo ho catturato
            'un errore bello grosso...
            Try
                ' Fallback steps go from least to most detail. The bare title comes first, so
                ' at least a marker line reaches the log even if formatting the exception
                ' fails again.
                ErrorLog.Log("OverrideClrDialog Exception - Try 2 - 1/3")
                ' Logs the exception raised by the first attempt, which says why the
                ' structured report failed.
                ErrorLog.Log("OverrideClrDialog Exception - Try 2 - 2/3", ex)
                ' The original exception goes in as plain text through ErrorDescription. Exc
                ' stays Nothing, so none of the per-exception sections in Log run on it.
                ErrorLog.Log("OverrideClrDialog Exception - Try 2 - 3/3", ErrorDescription:=t.Exception.ToString)
            Catch
                'Non so cosa fare
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Gestore della'evento UnhandledException sul AppDomain corrente.
    ''' Logga l'errore nel file "total_output.log"
    ''' Da richiamare nella form principale.
    ''' </summary>
    ''' <param name="sender">mittente dell'evento</param>
    ''' <param name="t">Argomento dell'eccezione</param>
    ''' <remarks></remarks>
    Public Shared Sub UnhandledExceptionFilter(ByVal sender As Object, ByVal t As UnhandledExceptionEventArgs)
        '-----------------------------------------------------------
        'Questa sub gestisce tutte le eccezioni NON gestite nella 
        'procedura chiamante.
        'Questa sub logga l'errore nel file "total_output.log"
        'DA RICHIAMARE nella form principale, dentro al Main().
        '----------------------------------------------------------
        Try
            'Provo a scrivere l'errore in maniera sintetica
            ErrorLog.Log("UnhandledExceptionFilter Exception - Try 1", CType(t.ExceptionObject, Exception))
        Catch ex As Exception
            'Provo a scrivere l'errore in maniera più sicura e dettagliata, visto che infondo ho catturato
            'un errore bello grosso...
            Try
                ' ExceptionObject is typed Object. When it is not an Exception, the CType in
                ' the first attempt throws InvalidCastException and control arrives here; the
                ' title-only step below still writes.
                ErrorLog.Log("UnhandledExceptionFilter Exception - Try 2 - 1/3")
                ErrorLog.Log("UnhandledExceptionFilter Exception - Try 2 - 2/3", ex)
                ' The same CType runs again here, so for a non-Exception object this step
                ' throws and the empty Catch ends the handler.
                ErrorLog.Log("UnhandledExceptionFilter Exception - Try 2 - 3/3", ErrorDescription:=CType(t.ExceptionObject, Exception).ToString)
            Catch
                'Non so cosa fare
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Da usare a inizio del thread di run dei modelli che hanno una coda separata
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub AddLogFile(ByVal LogFileFullPathName As String)
        '----------------------------------------------
        'Inserisce un file di log alla collezione
        'dei file da valorizzare per l'app Win32.
        'Questo meccanismo va usato per le app
        'che lavorano su thread a code separati.
        '-----------------------------------------------
        Try

            SyncLock (logFileNameCollection)
                'Inserisco il path solo se non è già inserito e se la directory è valida
                If Not logFileNameCollection.Contains((LogFileFullPathName.ToLower)) AndAlso IO.Directory.Exists(IO.Path.GetDirectoryName(LogFileFullPathName.ToLower)) Then
                    'Ok inserisco
                    logFileNameCollection.Add((LogFileFullPathName.ToLower))
                End If
            End SyncLock

        Catch ex As Exception
            ' Reached, for example, when the path is Nothing and ToLower throws. Paths are
            ' stored lower-cased, so spellings that differ only in case count as one entry. A
            ' path whose directory does not exist yet is not added at all. Log catches its own
            ' exceptions, so this call does not come back here.
            Log("Errore nell'aggiunta dei un path", ex, "LogFileFullPathName=" & LogFileFullPathName)
        End Try

    End Sub


    ''' <summary>
    ''' Scrive in archivio log l'errore
    ''' 
    ''' </summary>
    ''' <param name="ErrorTitle">Titolo dell'errore</param>
    ''' <param name="Exc">Exception generata (se presente) che da indicazioni sulla tipologia di problema</param>
    ''' <param name="ErrorDescription">Descrizione dell'errore e note</param>
    ''' <param name="LogAllStack">Indica se scrivere o meno tutto lo Stack delle chiamate.</param>
    Public Shared Sub Log(ByVal ErrorTitle As String, Optional ByVal Exc As System.Exception = Nothing, Optional ByVal ErrorDescription As String = "", Optional ByVal LogAllStack As Boolean = True)
        '-----------------------------------------------------------------------------
        ' GESTIONE DELL'ERRORE
        '-----------------------------------------------------------------------------
        ' Questa gestione dell'errore permette di inviare in Log tutta l'exception raised, che sia una
        ' Exception che un semplice errore, e di recuperare tutto lo stack trace delle chiamate.
        ' Viene recuperato tutto lo stack di invocazione, viene forzato il titolo dell'errore
        ' introdotto dal programmatore e la descrizione dell'errore dovuta al programmatore.
        ' 
        ' I dati vengono inviati al file di log.
        '-----------------------------------------------------------------------------
        Dim LogBodyTot As New StringBuilder
        Dim LogBodyUser As New StringBuilder
        Dim k As Integer
        ' Everything below sits inside this Try, so Log never raises an exception to its
        ' caller. A failure anywhere simply loses the rest of the entry.
        Try
            ' First phase: a one-line marker with title and time is written before any report
            ' is built. If building the report throws, the log still shows that an error
            ' occurred and when.
            Try

                'Prima di tutto scrivo un semplice messaggio hardcoded nel file di log, perchè se viene rilanciata poi una eccezione
                'blocco tutto il thread che invoca TUTTA la gestione degli errori. Protezione vitale.
                'Log always at the and of all app log.

                'Modifica per le code separate
                Dim i As Integer
                ' The lock serializes the file writes of Log and LogMessage within this
                ' process; other processes writing the same files are not covered.
                SyncLock (logFileNameCollection)
                    ' With no registered files, all output goes to one default file: the first
                    ' module's path with its extension changed, so ...\Tool.dll becomes
                    ' ...\Tool.log.
                    If logFileNameCollection.Count > 0 Then
                        'Ho valori in collezione, le app hanno delle code separate.
                        For i = 0 To logFileNameCollection.Count - 1
                            'Inserisco il log solo se esiste la directory.
                            If IO.Directory.Exists(IO.Path.GetDirectoryName(logFileNameCollection.Item(i).ToLower)) Then
                                ' Append mode creates the file when it is missing. Each
                                ' registered file gets its own copy of the marker.
                                Dim objWriter As New System.IO.StreamWriter((logFileNameCollection.Item(i)), True)
                                ' WriteLine adds its own CR LF after the explicit one, leaving
                                ' a blank line after each marker. Date and time follow the
                                ' current culture.
                                objWriter.WriteLine("---------->Errore '" & ErrorTitle & "'" & "  - " & Now.ToShortDateString & " " & Now.ToLongTimeString & Chr(13) & Chr(10))
                                objWriter.Close()
                            End If
                        Next
                    Else
                        'Non ho valori in collezione, l'app è monocoda, inserisco il messaggi nel file di log di default.
                        'Log sull'assembly corrente.
                        Dim LogFileNameCoda_Default As String = System.IO.Path.ChangeExtension(Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName, ".log")

                        ' If this file cannot be opened, for example because another process
                        ' holds it, the silent Catch below takes over and the report phase
                        ' still runs.
                        Dim objWriter As New System.IO.StreamWriter(LogFileNameCoda_Default, True)
                        objWriter.WriteLine("---------->Errore '" & ErrorTitle & "'" & "  - " & Now.ToShortDateString & " " & Now.ToLongTimeString & Chr(13) & Chr(10))
                        objWriter.Close()
                    End If

                End SyncLock


            Catch ex As Exception
                'Silenzioso...
            End Try


            'Creo un oggetto stringbuilder che uso per appendere in coda tutte le stringhe da loggare
            'Uno per la coda, e uno per la descrizione dell'errore visibile tramite interfaccia utente.
            'Creo il body del log


            'StackTrace è la classe che mi da le informazioni sullo Stack dei metodi. 
            'Leggere la documentazione OnLine MSDN
            'Creo un stack frame del metodo chiamante, cioe il metodo che chiama log

            Dim StackPos As New StackFrame(1, True)

            ' Report header. GetFullExceptionErrorDump uses the same layout, without the text
            ' after the hashes and without the Metodo and TitoloErrore lines.
            LogBodyTot.Append("############################################# IXVEBEX-ErrorManagement" & Chr(13) & Chr(10))
            LogBodyTot.Append("Computer Name: " & System.Windows.Forms.SystemInformation.ComputerName & Chr(13) & Chr(10))
            ' Date and time come from two separate reads. An entry written across midnight can
            ' pair the old date with the new time.
            LogBodyTot.Append("Data/Ora:      " & System.DateTime.Today.ToLongDateString & "   " & System.DateTime.Now.ToLongTimeString & Chr(13) & Chr(10))
            ' Name is empty for threads that were never named. The hash code on the next line
            ' is then the only way to tell threads apart.
            LogBodyTot.Append("Thread Name:   " & System.Threading.Thread.CurrentThread.Name & Chr(13) & Chr(10))
            LogBodyTot.Append("Thread Hash:   " & System.Threading.Thread.CurrentThread.GetHashCode & Chr(13) & Chr(10))
            LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))
            ' Frame 1 is whoever called this overload, so calls through Log(Exc, ...) or
            ' ReallyCommonCommand.Log show ErrorLog.Log here. A method with no ReflectedType
            ' makes this line throw; the report is then lost and only the marker remains.
            If Not IsNothing(StackPos) Then LogBodyTot.Append("Metodo:       " & StackPos.GetMethod.ReflectedType.ToString & "." & StackPos.GetMethod.Name & Chr(13) & Chr(10))
            If Not IsNothing(Exc) Then LogBodyTot.Append("Eccezione:    " & Exc.Message & " (" & Exc.GetType.FullName & ")" & Chr(13) & Chr(10))
            LogBodyTot.Append("TitoloErrore: " & ErrorTitle & Chr(13) & Chr(10))
            If Not IsNothing(Exc) Then LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))
            ' Unknown exception types print "(none)" here.
            If Not IsNothing(Exc) Then LogBodyTot.Append("Extended Error Info: " & GetExtenderErrorInformationFromException(Exc) & Chr(13) & Chr(10))
            LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))

            If ErrorTitle <> "" Then
                LogBodyUser.Append("TitoloErrore:  " & ErrorTitle & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                If Not IsNothing(StackPos) Then LogBodyUser.Append("Nome Metodo:   " & StackPos.GetMethod.Name & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                If Not IsNothing(Exc) Then LogBodyUser.Append("Extended Error Info: " & GetExtenderErrorInformationFromException(Exc) & Chr(13) & Chr(10))
            End If
            ' An empty or Nothing description adds no Descrizione section, since both compare
            ' equal to "" in VB.
            If ErrorDescription <> "" Then
                LogBodyTot.Append("Descrizione: " & ErrorDescription & Chr(13) & Chr(10))
                LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))
                LogBodyUser.Append("Descrizione:    " & ErrorDescription & Chr(13) & Chr(10))
            End If

            If Not IsNothing(Exc) Then
                LogBodyTot.Append("Exception:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                LogBodyTot.Append(Exc.Message.ToString & Chr(13) & Chr(10))
                LogBodyTot.Append(Exc.Source & Chr(13) & Chr(10))
                ' Exc.StackTrace already carries file and line numbers when symbols are
                ' present. The frame list below adds the owning type for each frame.
                LogBodyTot.Append(Exc.StackTrace & Chr(13) & Chr(10))
                LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))


                'Qui indico tutte le stack frame dove è avvenuta l'eccezione
                'Appendo allo Stack se esito lo Stack dell'exception
                LogBodyTot.Append("Exception Stack:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                ' Built from Exc, so it lists the frames the exception passed through, frame 0
                ' being where it was thrown.
                Dim ExceptionStack As New StackTrace(Exc)
                Dim i As Integer = 0
                Dim StackPosX As StackFrame

                For i = 0 To ExceptionStack.FrameCount - 1
                    StackPosX = ExceptionStack.GetFrame(i)
                    ' Each frame has its own Try, so one frame that cannot be described costs
                    ' one line instead of the rest of the list.
                    Try
                        If StackPosX.GetFileName <> "" Then
                            ' No line break here: the next Append continues the same line with
                            ' the source location.
                            LogBodyTot.Append(" Exception stack frame number <-" & i.ToString.PadLeft(2, " ") & "->  " & StackPosX.GetMethod.ReflectedType.ToString & "." & StackPosX.GetMethod.Name)
                            LogBodyTot.Append("     -----> " & StackPosX.GetFileName & "  - Line " & StackPosX.GetFileLineNumber & " - Column " & StackPosX.GetFileColumnNumber & Chr(13) & Chr(10))
                        Else
                            LogBodyTot.Append(" Exception stack frame number   " & i.ToString.PadLeft(2, " ") & "    " & StackPosX.GetMethod.ReflectedType.ToString & "." & StackPosX.GetMethod.Name & Chr(13) & Chr(10))
                        End If
                    Catch ex As Exception
                        LogBodyTot.Append(" Exception stack frame number   " & i.ToString.PadLeft(2, " ") & "     - ERRORE nell'enumerazione dello stack : " & ex.ToString & Chr(13) & Chr(10))
                    End Try
                Next
                LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))


                LogBodyUser.Append("Dati dell'eccezione:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                LogBodyUser.Append(Exc.Message.ToString & Chr(13) & Chr(10))
                LogBodyUser.Append(Exc.Source & Chr(13) & Chr(10))
                LogBodyUser.Append(Exc.StackTrace)
            End If


            'APPENDO A LOG TUTTO LO STACK
            If LogAllStack Then
                'APPENDO A LOG TUTTO LO STACK
                LogBodyTot.Append("The Stack:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                ' Captured inside Log, so frame 0 is Log itself and frame 1 its caller.
                Dim SW As New StackTrace(True)
                Dim StackP As StackFrame
                Dim c As Integer = 0
                For c = 0 To SW.FrameCount - 1
                    StackP = SW.GetFrame(c)
                    Try
                        If StackP.GetFileName <> "" Then
                            LogBodyTot.Append(" Stack frame number <-" & c.ToString.PadLeft(2, " ") & "->  " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name)
                            LogBodyTot.Append("     -----> " & StackP.GetFileName & "  - Line " & StackP.GetFileLineNumber & " - Column " & StackP.GetFileColumnNumber & Chr(13) & Chr(10))
                        Else
                            ' When no exception was passed, frames without a source file are
                            ' dropped if their type name starts with "System."; with an
                            ' exception, every frame is kept. StartsWith is case-sensitive,
                            ' because Option Compare Text does not apply to it.
                            If IsNothing(Exc) Then
                                'Se non sono nella gestione delle exception, non stampo le chiamate al framework.
                                If Not StackP.GetMethod.ReflectedType.ToString.StartsWith("System.") Then
                                    LogBodyTot.Append(" Stack frame number   " & c.ToString.PadLeft(2, " ") & "    " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name & Chr(13) & Chr(10))
                                End If
                            Else
                                LogBodyTot.Append(" Stack frame number   " & c.ToString.PadLeft(2, " ") & "    " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name & Chr(13) & Chr(10))
                            End If
                        End If
                    Catch ex As Exception
                        LogBodyTot.Append(" Stack frame number   " & c.ToString.PadLeft(2, " ") & "     - ERRORE nell'enumerazione dello stack : " & ex.ToString & Chr(13) & Chr(10))
                    End Try
                Next
                LogBodyTot.Append("---------------------------------------------" & Chr(13) & Chr(10))
            End If

            'Gestione delle linee finali.
            LogBodyTot.Append(Chr(13) & Chr(10) & Chr(13) & Chr(10))

            'Modifica per le code separate
            Try
                ' The lock is taken again rather than held across the report build, so a file
                ' registered in between receives the body without its marker.
                SyncLock (logFileNameCollection)
                    If logFileNameCollection.Count > 0 Then
                        'Ho valori in collezione, le app hanno delle code separate.
                        For k = 0 To logFileNameCollection.Count - 1
                            'Inserisco il log solo se esiste una directory.
                            If IO.Directory.Exists(IO.Path.GetDirectoryName(logFileNameCollection.Item(k).ToLower)) Then
                                ' After each append the file is trimmed against MaxLogSize
                                ' with a 7,000,000-byte tail. This happens still under the
                                ' lock, so no other writer in this process appends while the
                                ' file is rewritten.
                                Dim objWriter As New System.IO.StreamWriter((logFileNameCollection.Item(k)), True)
                                objWriter.WriteLine(LogBodyTot.ToString)
                                objWriter.Close()
                                'Pulisco il file di log!
                                ErrorLog.RemoveIntialPartOfFile((logFileNameCollection.Item(k)), m_MaxLogSize, 7000000)
                            End If
                        Next
                    Else
                        'Non ho valori in collezione, l'app è monocoda, inserisco il messaggi nel file di log di default.
                        'Log sull'assembly corrente.
                        Dim LogFileNameCoda_Default As String = System.IO.Path.ChangeExtension(Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName, ".log")

                        ' Same default path rule as the marker phase. If this file cannot be
                        ' opened, the report is lost silently while the marker may already be
                        ' there.
                        Dim objWriter As New System.IO.StreamWriter(LogFileNameCoda_Default, True)
                        objWriter.WriteLine(LogBodyTot.ToString)
                        objWriter.Close()
                        'Pulisco il file di log!
                        ErrorLog.RemoveIntialPartOfFile(LogFileNameCoda_Default, m_MaxLogSize, 7000000)
                    End If
                End SyncLock
            Catch ex As Exception

                'Silenzioso....
            End Try


            'E con questo termina la gestione del log
        Catch ex As Exception
            'Silenzioso...Se scoppia qua siamo fritti, non posso più permettermi di sollevare eccezioni perchè presumibilmente
            'esse avvengono nella gestione dell'errore e quindi mi porterebbero in cadute libera.
        End Try
    End Sub

    ''' <summary>
    ''' Scrive in archivio log l'informazione inviata.
    ''' Il messaggio loggato al file di LOG viene prefisso con: [PREFISSO] [] []
    '''    Dove PREFISSO è il valore che gli assegno, es.: 'RlogIn'
    ''' </summary>
    ''' <param name="Titolo">Titolo del messaggio, usato come prefisso per l'identificazione del messaggio nel file di Log</param>
    ''' <param name="Descrizione">Descrizione del messaggio</param>        
    Public Shared Sub LogMessage(ByVal Titolo As String, Optional ByVal Descrizione As String = "")
        '-----------------------------------------------------------------------------
        ' GESTIONE DEL LOG DI INFORMAZIONI
        '-----------------------------------------------------------------------------
        ' Questa gestione del messaggio in LOG permette di inviare al file di LOG 
        ' come messaggio Title e Descrizione e appendere la Data e l'Ora.
        ' In questo caso non viene recuperato nessuno Stack o altro dato se non il titolo 
        ' e la descrizione.
        '
        ' I dati vengono inviati al file di log.
        '-----------------------------------------------------------------------------
        Dim k As Integer
        ' Like Log, this never raises. A failure on one registered file also skips the files
        ' after it in the loop.
        Try
            SyncLock (logFileNameCollection)
                If logFileNameCollection.Count > 0 Then
                    'Ho valori in collezione, le app hanno delle code separate.
                    For k = 0 To logFileNameCollection.Count - 1
                        'Inserisco il log solo se esiste una directory.
                        If IO.Directory.Exists(IO.Path.GetDirectoryName(logFileNameCollection.Item(k).ToLower)) Then
                            Dim objWriter As New System.IO.StreamWriter((logFileNameCollection.Item(k)), True)

                            ' Example: LogMessage("RlogIn", "ok") writes Log: [RlogIn] [ok]
                            ' [short date] [long time], then a blank line. Nothing is escaped,
                            ' so brackets inside the texts make the fields ambiguous.
                            objWriter.WriteLine("Log: [" & Titolo & "] [" & Descrizione & "] [" & Now.ToShortDateString & "] [" & Now.ToLongTimeString & "]" & Chr(13) & Chr(10))
                            objWriter.Close()
                            'Pulisco il file di log!
                            ErrorLog.RemoveIntialPartOfFile((logFileNameCollection.Item(k)), m_MaxLogSize, 7000000)
                        End If
                    Next
                Else
                    'Non ho valori in collezione, l'app è monocoda, inserisco il messaggi nel file di log di default.
                    'Log sull'assembly corrente.
                    Dim LogFileNameCoda_Default As String = System.IO.Path.ChangeExtension(Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName, ".log")

                    ' No stack or exception data is collected, so this is the cheapest way to
                    ' write to the same files as Log, trimming included.
                    Dim objWriter As New System.IO.StreamWriter(LogFileNameCoda_Default, True)

                    objWriter.WriteLine("Log: [" & Titolo & "] [" & Descrizione & "] [" & Now.ToShortDateString & "] [" & Now.ToLongTimeString & "]" & Chr(13) & Chr(10))
                    objWriter.Close()
                    'Pulisco il file di log!
                    ErrorLog.RemoveIntialPartOfFile(LogFileNameCoda_Default, m_MaxLogSize, 7000000)
                End If

            End SyncLock

            'E con questo termina la gestione del log
        Catch ex As Exception
            'Silenzioso...Se scoppia qua siamo fritti, non posso più permettermi di sollevare eccezioni perchè presumibilmente
            'esse avvengono nella gestione dell'errore e quindi mi porterebbero in cadute libera.                
        End Try

    End Sub

    ''' <summary>
    ''' Questa funzione acquisisce l'eccezione passata come argomento e costruisce una stringa con le informazioni di errore disponibili.
    ''' non scrive in events viewer, non scrive nel log.
    ''' </summary>
    ''' <param name="Exc">Eccezione passata come argomento, deve essere valorizzata</param>
    ''' <returns>Una stringa con la descrizione dell'errore</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFullExceptionErrorDump(ByVal Exc As Exception) As String
        '-----------------------------------------------------------------------------
        ' GESTIONE DELL'ERRORE
        '-----------------------------------------------------------------------------
        Try
            '----------------------------------------
            'Creo un oggetto stringbuilder che uso 
            'per appendere in coda tutte le stringhe 
            'da loggare
            '----------------------------------------
            Dim LogSB As New StringBuilder

            '-----------------------------------------------------------------------------
            'Creo il body del log
            '-----------------------------------------------------------------------------
            'StackTrace è la classe che mi da le informazioni sullo Stack dei metodi. Leggere la documentazione OnLine MSDN
            'Creo un stack frame del metodo chiamante, cioe il metodo che chiama log
            Dim SF As New StackFrame(1, True)

            ' Exc may be Nothing. The exception sections are then skipped, and only the
            ' environment and the current stack are returned.
            LogSB.Append("#############################################" & Chr(13) & Chr(10))
            LogSB.Append("Computer Name: " & System.Windows.Forms.SystemInformation.ComputerName & Chr(13) & Chr(10))
            LogSB.Append("Data/Ora:      " & System.DateTime.Today.ToLongDateString & "   " & System.DateTime.Now.ToLongTimeString & Chr(13) & Chr(10))
            LogSB.Append("Thread Name:   " & System.Threading.Thread.CurrentThread.Name & Chr(13) & Chr(10))
            LogSB.Append("Thread Hash:   " & System.Threading.Thread.CurrentThread.GetHashCode & Chr(13) & Chr(10))
            LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))
            If Not IsNothing(Exc) Then LogSB.Append("Eccezione:    " & Exc.Message & " (" & Exc.GetType.FullName & ")" & Chr(13) & Chr(10))
            If Not IsNothing(Exc) Then LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))
            If Not IsNothing(Exc) Then LogSB.Append("Extended Error Info: " & GetExtenderErrorInformationFromException(Exc) & Chr(13) & Chr(10))
            LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))

            If Not IsNothing(Exc) Then
                'Se è definita l'exception, prima ancora di elencare altre informazioni, dico dov'è al momento avvenuto l'errore
                LogSB.Append("Exception:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                LogSB.Append(Exc.Message.ToString & Chr(13) & Chr(10))
                LogSB.Append(Exc.Source & Chr(13) & Chr(10))
                LogSB.Append(Exc.StackTrace & Chr(13) & Chr(10))
                LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))

                'Qui indico tutte le stack frame dove è avvenuta l'eccezione
                'Appendo allo Stack se esito lo Stack dell'exception
                LogSB.Append("Exception Stack:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
                Dim ExceptionStack As New StackTrace(Exc)
                Dim i As Integer = 0
                Dim StackPos As StackFrame
                For i = 0 To ExceptionStack.FrameCount - 1
                    StackPos = ExceptionStack.GetFrame(i)
                    Try
                        If StackPos.GetFileName <> "" Then
                            LogSB.Append(" Exception stack frame number <-" & i.ToString.PadLeft(2, " ") & "->  " & StackPos.GetMethod.ReflectedType.ToString & "." & StackPos.GetMethod.Name)
                            LogSB.Append("     -----> " & StackPos.GetFileName & "  - Line " & StackPos.GetFileLineNumber & " - Column " & StackPos.GetFileColumnNumber & Chr(13) & Chr(10))
                        Else
                            LogSB.Append(" Exception stack frame number   " & i.ToString.PadLeft(2, " ") & "    " & StackPos.GetMethod.ReflectedType.ToString & "." & StackPos.GetMethod.Name & Chr(13) & Chr(10))
                        End If
                    Catch ex As Exception
                        LogSB.Append(" Exception stack frame number   " & i.ToString.PadLeft(2, " ") & "     - ERRORE nell'enumerazione dello stack : " & ex.ToString & Chr(13) & Chr(10))
                    End Try
                Next
                LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))
            End If

            'Qui indico il percorso totale de dove sono chiamato.
            'La deprecata generazione dello Stack a volte mi genera un eccezione, questo è un problema grosso! Ancora non ho 
            'capito l'origine del problema, che sta dentro .NET-BUG-1.0SP1....
            LogSB.Append("Current software Stack:" & Chr(13) & Chr(10) & Chr(13) & Chr(10))
            ' Frame 0 is this function and frame 1 its caller. The same "System." filter as in
            ' Log applies when Exc is Nothing.
            Dim SW As New StackTrace(True)
            Dim StackP As StackFrame
            Dim k As Integer = 0
            For k = 0 To SW.FrameCount - 1
                StackP = SW.GetFrame(k)
                Try
                    If StackP.GetFileName <> "" Then
                        LogSB.Append(" Stack frame number <-" & k.ToString.PadLeft(2, " ") & "->  " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name)
                        LogSB.Append("     -----> " & StackP.GetFileName & "  - Line " & StackP.GetFileLineNumber & " - Column " & StackP.GetFileColumnNumber & Chr(13) & Chr(10))
                    Else
                        If IsNothing(Exc) Then
                            'Se non sono nella gestione delle exception, non stampo le chiamate al framework.
                            If Not StackP.GetMethod.ReflectedType.ToString.StartsWith("System.") Then
                                LogSB.Append(" Stack frame number   " & k.ToString.PadLeft(2, " ") & "    " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name & Chr(13) & Chr(10))
                            End If
                        Else
                            LogSB.Append(" Stack frame number   " & k.ToString.PadLeft(2, " ") & "    " & StackP.GetMethod.ReflectedType.ToString & "." & StackP.GetMethod.Name & Chr(13) & Chr(10))
                        End If

                    End If
                Catch ex As Exception
                    LogSB.Append(" Stack frame number   " & k.ToString.PadLeft(2, " ") & "     - ERRORE nell'enumerazione dello stack : " & ex.ToString & Chr(13) & Chr(10))
                End Try
            Next
            LogSB.Append("---------------------------------------------" & Chr(13) & Chr(10))

            ' Nothing is written to a file; the caller decides where the text goes.
            Return LogSB.ToString

        Catch ex As Exception
            ' Any failure returns this fixed text and discards what was built so far.
            Return "GetFullExceptionErrorDump ha generato un eccezione, non dovrebbe succedere..."
        End Try
    End Function

    ''' <summary>
    ''' Chiama il sovraccarico che scrive in archivio log l'errore senza il titolo
    ''' </summary>
    ''' <param name="exc">Exception generata (se presente) che da indicazioni sulla tipologia di problema</param>
    ''' <param name="ErrorDescription">Descrizione dell'errore e note</param>
    ''' <param name="LogAllStack">Indica se scrivere o meno tutto lo Stack delle chiamate.</param>
    ''' <remarks></remarks>
    Public Shared Sub Log(ByVal Exc As System.Exception, Optional ByVal ErrorDescription As String = "", Optional ByVal LogAllStack As Boolean = True)
        '-----------------------------------------------------------------------------
        'Chiamo il sovraccarico della sub Log
        '-----------------------------------------------------------------------------
        Log("", Exc, ErrorDescription, LogAllStack)
    End Sub

    ''' <summary>
    ''' Estrae informazioni estese di errore dall'exception specificata.
    ''' Restituisce la stringa (none) se non ha trovato nessuna informazione da estrarre.
    ''' </summary>
    ''' <param name="exc"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetExtenderErrorInformationFromException(ByVal exc As Exception) As String
        ' exc must not be Nothing. The next line reads its type outside the Try, so a Nothing
        ' argument throws to the caller.
        Dim ReturnedInfo As String = ""
        ' Only the short type name, for example "Win32Exception", prefixes each item.
        Dim exName As String = exc.GetType.Name
        Try
            'Fonte: Richter-GestioneErrori-pag722

            ''System.ExternalException------------------------------------
            'Utile per recuperare il codice di errore passato da un metodo non gestito a codice gestito
            '-- VALORI: exc.ErrorCode =               VEDERE il codice
            If TypeOf exc Is ExternalException Then ReturnedInfo &= " - " & exName & ".ErrorCode =" & CType(exc, ExternalException).ErrorCode
            '--------------------------------------------------------------------

            ''System.Win32Exception----------------------------------------------------
            '-- VALORI: exc.NativeErrorCode =               VEDERE il codice
            If TypeOf exc Is Win32Exception Then ReturnedInfo &= " - " & exName & ".NativeErrorCode =" & CType(exc, Win32Exception).NativeErrorCode
            '--------------------------------------------------------------------

            ''OleDbException----------------------------------------------------
            '-- Errori durante query da database.
            '-- VALORI: Contiene un errore dei dati nell'oggetto DataAdapter.
            If TypeOf exc Is OleDbException Then ReturnedInfo &= " - " & exName & ".Message =" & CType(exc, OleDbException).Message
            ' OleDbException and Win32Exception both derive from ExternalException, so they
            ' also get the ErrorCode item. A Win32Exception yields " -
            ' Win32Exception.ErrorCode =<code> - Win32Exception.NativeErrorCode =<code>".
            If TypeOf exc Is OleDbException Then ReturnedInfo &= " - " & exName & ".Source =" & CType(exc, OleDbException).Source
            '--------------------------------------------------------------------

            If ReturnedInfo = "" Then ReturnedInfo = "(none)"
            ' Any other exception type yields "(none)".
            Return ReturnedInfo
        Catch ex As Exception
            ' The message of the failure replaces all items collected so far.
            Return "Errore nell'estrazione delle informazioni estese dell'errore: " & ex.Message
        End Try
    End Function

    ''' <summary>Restituisce il metodo grazie al numero dello stack indicato (consigliato 1 o 2) </summary>
    ''' <param name="BackStepInStack">Numero dello stack da usare nella ricerca del nome del metodo, si 1 o 2.</param>
    ''' <returns></returns>
    Public Shared Function GetFullMethodName(Optional ByVal BackStepInStack As Integer = 1) As String
        Try
            ' 1 is the method that called this function and 2 its caller. A step past the top
            ' of the stack gives a frame with no method; the access throws and the fixed text
            ' below is returned.
            Dim SF As New StackFrame(BackStepInStack, True)
            Return SF.GetMethod.ReflectedType.ToString & "." & SF.GetMethod.Name
        Catch ex As Exception
            Return "Errore nel recupero del nome del metodo chiamante"
        End Try
    End Function
    ''' <summary>
    ''' Same as GetFullMethodName, but returns the method name without its type.
    ''' </summary>
    Public Shared Function GetMethodName(Optional ByVal BackStepInStack As Integer = 1) As String
        Try
            Dim SF As New StackFrame(BackStepInStack, True)
            Return SF.GetMethod.Name
        Catch ex As Exception
            Return "Errore nel recupero del nome del metodo chiamante"
        End Try
    End Function
    ''' <summary>
    ''' Costruisce una stringa che traccia lo stack della chiamata e le info di tutti gli stackframe.
    ''' Questa funzione è alternativa a Log(...)
    ''' NON INDICO IL SISTEMA!
    ''' </summary>
    ''' <param name="InitiakSkippedStackFrame">Numero iniziale (da 0) degli stackframe da ritornare (0=sempre chiamante)</param>
    ''' <param name="MaxFrameInfoReturned">Numero massimo di StackFrame Info da ritornare</param>        
    ''' <param name="DontLogSystemCall">Valore logico per indicare di non loggare lo stack chiamato internamente alle DLL System</param>
    ''' <param name="LogSourceFileReference">Valore logico che indica se loggare o meno l'ubicazione SRC del metodo</param>
    ''' <returns>Una Stringa con tutti gli stackframe richiesti</returns>
    ''' <remarks></remarks>
    Public Shared Function GetStackInfo(Optional ByVal InitiakSkippedStackFrame As Integer = 0, Optional ByVal MaxFrameInfoReturned As Integer = 9999, Optional ByVal DontLogSystemCall As Boolean = True, Optional ByVal LogSourceFileReference As Boolean = False) As String
        ' Entries are appended with no separator, so the result is one long line.
        Dim ReturnValue As New System.Text.StringBuilder
        Try

            ' Frame 0 is GetStackInfo itself. With InitiakSkippedStackFrame = 0 the list
            ' starts here, and 1 is the caller.
            Dim ST As New StackTrace(True)
            Dim idx As Integer
            Dim NumberOfFrame As Integer

            'Controllo se ho richiesto più dati di quelli che ho effettivamente a dispozione, ed eventualmente mi limito
            'ai frame presenti in archivio
            If InitiakSkippedStackFrame + MaxFrameInfoReturned - 1 > ST.FrameCount - 1 Then
                'Richiesto un numero di stackFrame superiore a quelli disponibili, mi comporto di conseguenza:
                NumberOfFrame = ST.FrameCount - 1
            Else
                ' Last index to return, clamped to the last existing frame. Skip 1 with max 3
                ' gives frames 1 to 3; with only 3 frames it gives 1 to 2. Very large
                ' arguments make the sum overflow, and the outer Catch returns the error text.
                NumberOfFrame = InitiakSkippedStackFrame + MaxFrameInfoReturned - 1
            End If

            ' A skip count past the end leaves NumberOfFrame below the start, so the loop does
            ' not run and the result is empty.
            For idx = InitiakSkippedStackFrame To NumberOfFrame
                Dim stkFrame As StackFrame = ST.GetFrame(idx)
                'Log dei dati
                Try
                    ' With DontLogSystemCall set, frames whose type starts with one of the
                    ' three listed prefixes print only their index, so gaps in the numbering
                    ' stay visible. Or and And do not short-circuit, so every prefix is tested
                    ' each time.
                    If DontLogSystemCall = False Or ((stkFrame.GetMethod.ReflectedType.ToString.StartsWith("System.") = False) And (stkFrame.GetMethod.ReflectedType.ToString.StartsWith("Microsoft.") = False) And (stkFrame.GetMethod.ReflectedType.ToString.StartsWith("Infragistics.") = False)) Then
                        ' The source location needs symbol files. Without them GetFileName is
                        ' empty and the plain form is used.
                        If LogSourceFileReference = True AndAlso stkFrame.GetFileName <> "" Then
                            'Ok ho l'ubicazione del sorgente, lo appendo
                            ReturnValue.Append("    >--SRC(" & idx.ToString & ")-->    " & stkFrame.GetMethod.ReflectedType.ToString & "." & stkFrame.GetMethod.Name & "  " & "(" & stkFrame.GetFileName & ",L" & stkFrame.GetFileLineNumber & ",C" & stkFrame.GetFileColumnNumber & ")")
                        Else
                            'No non ho l'ubicazione del sorgente
                            ReturnValue.Append("    >--(" & idx.ToString & ")-->    " & stkFrame.GetMethod.ReflectedType.ToString & "." & stkFrame.GetMethod.Name)
                        End If

                    Else
                        'DontLogSystemCall è TRUE e il frame è una chiamata di sistema
                        ReturnValue.Append(" >-(" & idx.ToString & ")-> ")
                    End If
                Catch ex As Exception
                    ' The index is kept so the failing frame can still be placed in the
                    ' sequence.
                    ReturnValue.Append("    >--ERR(" & idx.ToString & ")-->    StackEnumError")
                    'Crash senza ERR sullo stack... OKKIO (BUG NEL FRAMEWORK .NET)
                End Try
            Next
            Return ReturnValue.ToString

        Catch ex As Exception
            'Abbiamo generato un errore, cosa è riuscito a fare di buono stavolta?
            Try
                ' Returns whatever was collected before the failure, together with the error.
                Return "ERRORE GetStackInfo: Returned=(" & ReturnValue.ToString & ")   Error=(" & ex.ToString & ")"
            Catch ex2 As Exception
                Return "ERRORE GetStackInfo: FirstError=(" & ex.ToString & ")  SecondError=(" & ex2.ToString & ")"
            End Try

        End Try
    End Function

    ''' <summary> Controlla la dimensione del file di log e lo pulisce se supera.
    ''' MaxDimensionBytes-->(default 8.000.000 bytes=8Mb circa)
    ''' </summary>
    ''' <param name="TextOrLogFileToCheck">File da controllare e pulire.</param>
    ''' <param name="MaxDimensionBytes">Dimensione massima prima di lanciare la procedura</param>
    ''' <param name="FinalDimensionAfterInitialPartRemoved_Bytes">Dimensione massima della parte finale del File da non tagliare</param>
    ''' <remarks>Se <c>TextOrLogFileToCheck</c> non esiste, dimensione 0 o non riesce a leggere/scrivere, non fa niente e torna.</remarks>
    Private Shared Sub RemoveIntialPartOfFile(ByVal TextOrLogFileToCheck As String, Optional ByVal MaxDimensionBytes As Integer = 8000000, Optional ByVal FinalDimensionAfterInitialPartRemoved_Bytes As Integer = 7000000)
        '-----------------------------------------------------------------------
        'Elimina tutte le linee dall'inizio del file fino a che lo share totale 
        'del file non è <= FinalDimensionAfterInitialPartRemoved_Bytes
        'Se la dimensione del file è < MaxFileDimension_Byte  non fa niente.
        '-----------------------------------------------------------------------
        'FORKED FUNCTION
        If FinalDimensionAfterInitialPartRemoved_Bytes > MaxDimensionBytes Then
            'Se l'utente mi invia come argomenti un file troppo piccolo rispetto al max lo forzo al max
            'Altrimenti potrei fare un po' di danno!
            FinalDimensionAfterInitialPartRemoved_Bytes = MaxDimensionBytes
        End If

        ' Zero or negative sizes turn trimming off. After the clamp above, the kept tail is
        ' never larger than the limit.
        If FinalDimensionAfterInitialPartRemoved_Bytes > 0 AndAlso MaxDimensionBytes > 0 Then
            Dim fs As FileStream = Nothing
            Dim Sr As BinaryReader = Nothing
            Dim Sw As BinaryWriter = Nothing
            Try
                ' Leaving through GoTo still runs Finally, which has nothing to close yet.
                If IO.File.Exists(TextOrLogFileToCheck) = False Then GoTo ExitProcedure
                'Il file non esiste proprio
                Dim fi As New FileInfo(TextOrLogFileToCheck)
                'Questa e' l'istruzione che da' tempi piu' lunghi
                'di esecuzione. Andrebbe fatta solo nell'avvio dell'Applicazione
                'e enei form che fanno le chiamate in LogError.Log
                If fi.Length < MaxDimensionBytes Then GoTo ExitProcedure
                'Imposta stream shareable per le richieste pervenute al file.
                fs = New FileStream(TextOrLogFileToCheck, FileMode.Open, FileAccess.ReadWrite, FileShare.Read)
                ' Reader and writer share one stream, so a position set through either applies
                ' to both. Both default to UTF-8.
                Sr = New BinaryReader(fs)
                Sw = New BinaryWriter(fs)
                'Imposta lunghezza dello array (LogFileArray) dati caricati come byte.
                Dim LogFileArray(FinalDimensionAfterInitialPartRemoved_Bytes + 10) As Byte
                'Leggo l'array di byte che parte dagli ultimi FinalDimensionAfterInitialPartRemoved_Bytes bytes del file           
                Sr.BaseStream.Position = fi.Length - FinalDimensionAfterInitialPartRemoved_Bytes
                ' The start offset is a byte position and can fall inside a line, so the kept
                ' text usually begins with a partial line. Example: a 10,000,050-byte file
                ' with a 7,000,000-byte tail is read from offset 3,000,050.
                LogFileArray = Sr.ReadBytes(FinalDimensionAfterInitialPartRemoved_Bytes)

                'Riscrivo da capo il file.
                Sw.BaseStream.Position = 0
                ' The kept tail overwrites the file from offset 0. It fills exactly the
                ' first FinalDimensionAfterInitialPartRemoved_Bytes bytes.
                Sw.Write(LogFileArray)
                ' Cuts away the old content past the kept tail.
                Sw.BaseStream.SetLength(FinalDimensionAfterInitialPartRemoved_Bytes)
                'Sistema la lunghezza del file a partire dall'offset 0.
                Sw.Flush()
                fs.Flush()
                ' Closing the writer also closes fs; the later Close calls find it already
                ' closed and do nothing.
                Sw.Close()
                Sr.Close()
                fs.Close()

            Catch
                ' Any failure is swallowed. The file stays untrimmed for now, and logging
                ' carries on.
                If Not IsNothing(Sw) Then Sw.Close()
                If Not IsNothing(Sr) Then Sr.Close()
                If Not IsNothing(fs) Then fs.Close()
            Finally
                ' Runs after the Catch as well, so each object may be closed twice; repeated
                ' Close has no effect.
                If Not IsNothing(Sw) Then Sw.Close()
                If Not IsNothing(Sr) Then Sr.Close()
                If Not IsNothing(fs) Then fs.Close()
            End Try
ExitProcedure:
        End If
    End Sub


End Class
