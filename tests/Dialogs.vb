Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Clicks a tester button and gives back what its handler showed: the text of each message box
''' (closed as soon as it opens, as a user would) and of each error window (frmTextBox) left
''' open, which it then closes. Mono's message box keeps its text in the field msgbox_text.
''' </summary>
Friend Module Dialogs

    Function TextsShownBy(button As Button) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso f.Visible Then
                        texts.Add(CStr(text.GetValue(f)))
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Stop()
        For Each w In Application.OpenForms.OfType(Of WindowsApplication1.Utils.frmTextBox)().ToList()
            texts.Add(w.tbText.Text)
            w.Close()
        Next
        Return texts
    End Function

End Module
