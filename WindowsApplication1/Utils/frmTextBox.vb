Namespace Utils

    ''' <summary>
    ''' Shows a long text, such as an error report, in a resizable window whose text can be read
    ''' and copied but not changed.
    ''' </summary>
    Public Class frmTextBox

        Public Sub New(pText As String)
            InitializeComponent()
            tbText.Text = pText
            tbText.Select(0, 0)
        End Sub

    End Class

End Namespace
