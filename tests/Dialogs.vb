Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Clicks a tester button and gives back what its handler showed: the text of each message box
''' (closed as soon as it opens, as a user would) and of each error window (frmTextBox) left
''' open, which it then closes. Any other dialog that opens (InputBox, OpenFileDialog) gets the
''' next of the answers typed into its entry field, then its OK or Open button is pressed. Mono's
''' message box keeps its text in the field msgbox_text.
''' </summary>
Friend Module Dialogs

    Function TextsShownBy(button As Button, ParamArray answers() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim busy As Boolean = False
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If busy Then Return
                busy = True
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible OrElse f Is button.FindForm() OrElse TypeOf f Is WindowsApplication1.Utils.frmTextBox Then Continue For
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        texts.Add(CStr(text.GetValue(f)))
                        f.Close()
                    ElseIf pending.Count > 0 Then
                        Dim entry As Control = f.Controls.OfType(Of TextBox)().Cast(Of Control)().Concat(
                            f.Controls.OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList)).First()
                        entry.Text = pending.Dequeue()
                        f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
                    End If
                Next
                busy = False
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
