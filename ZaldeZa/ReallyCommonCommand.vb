Imports System.Runtime.InteropServices

''' <summary>
''' A Module, so its members can be called without a class name wherever the namespace is
''' imported.
''' </summary>
<ComVisible(False)>
Public Module ReallyCommonCommand
    ''' <summary>
    ''' Scrive in archivio log l'errore
    ''' 
    ''' </summary>
    ''' <param name="ex">Eccezione generata e da inviare a log.</param>
    ''' <param name="ErrorDescription">Descrizione dell'errore e note</param>
    ''' <param name="LogAllStack">Indica se scrivere o meno tutto lo Stack delle chiamate.</param>
    Public Sub Log(ex As Exception, Optional ByVal ErrorDescription As String = "", Optional ByVal LogAllStack As Boolean = True)
        ' This adds a call level, so the Metodo line of the report names ErrorLog.Log rather
        ' than the caller of this Sub.
        ErrorLog.Log(ex, ErrorDescription, LogAllStack)
    End Sub

    ''' <summary>
    ''' Scrive in archivio log l'informazione inviata.
    ''' Il messaggio loggato al file di LOG viene prefisso con: [PREFISSO] [] []
    '''    Dove PREFISSO è il valore che gli assegno, es.: 'RlogIn'
    ''' </summary>
    ''' <param name="Titolo">Titolo del messaggio, usato come prefisso per l'identificazione del messaggio nel file di Log</param>
    ''' <param name="Descrizione">Descrizione del messaggio</param>        
    Public Sub LogMessage(ByVal Titolo As String, Optional ByVal Descrizione As String = "")

        ' Straight pass-through. LogMessage reads no stack, so the extra call level changes
        ' nothing in the output.
        ErrorLog.LogMessage(Titolo, Descrizione)

    End Sub

End Module
