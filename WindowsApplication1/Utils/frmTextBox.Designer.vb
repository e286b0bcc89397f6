Namespace Utils

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmTextBox
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.tbText = New System.Windows.Forms.TextBox()
            Me.SuspendLayout()
            '
            'tbText
            '
            Me.tbText.Dock = System.Windows.Forms.DockStyle.Fill
            Me.tbText.Location = New System.Drawing.Point(0, 0)
            Me.tbText.Multiline = True
            Me.tbText.Name = "tbText"
            Me.tbText.ReadOnly = True
            Me.tbText.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.tbText.Size = New System.Drawing.Size(784, 561)
            Me.tbText.TabIndex = 0
            Me.tbText.WordWrap = False
            '
            'frmTextBox
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(784, 561)
            Me.Controls.Add(Me.tbText)
            Me.Name = "frmTextBox"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "Errore"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

        Friend WithEvents tbText As System.Windows.Forms.TextBox
    End Class

End Namespace
