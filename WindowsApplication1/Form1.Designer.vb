<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbUser = New System.Windows.Forms.TextBox()
        Me.tbPwd = New System.Windows.Forms.TextBox()
        Me.cbUsaServerDiTEST = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.tbIdAzienda = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 215)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Test check index"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 267)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Test create document"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(191, 267)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(137, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "get id tipologia (WS2)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 301)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 28)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "vdf"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 345)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(137, 28)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "exportRdV"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(12, 379)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(137, 28)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "GetRepositoryID"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "user"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "password"
        '
        'tbUser
        '
        Me.tbUser.Location = New System.Drawing.Point(69, 2)
        Me.tbUser.Name = "tbUser"
        Me.tbUser.Size = New System.Drawing.Size(259, 20)
        Me.tbUser.TabIndex = 8
        Me.tbUser.Text = "IT00000000000"
        '
        'tbPwd
        '
        Me.tbPwd.Location = New System.Drawing.Point(69, 30)
        Me.tbPwd.Name = "tbPwd"
        Me.tbPwd.Size = New System.Drawing.Size(259, 20)
        Me.tbPwd.TabIndex = 9
        Me.tbPwd.Text = "YOUR_PASSWORD"
        '
        'cbUsaServerDiTEST
        '
        Me.cbUsaServerDiTEST.AutoSize = True
        Me.cbUsaServerDiTEST.Checked = True
        Me.cbUsaServerDiTEST.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUsaServerDiTEST.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsaServerDiTEST.Location = New System.Drawing.Point(60, 107)
        Me.cbUsaServerDiTEST.Name = "cbUsaServerDiTEST"
        Me.cbUsaServerDiTEST.Size = New System.Drawing.Size(149, 20)
        Me.cbUsaServerDiTEST.TabIndex = 10
        Me.cbUsaServerDiTEST.Text = "Usa Server di TEST"
        Me.cbUsaServerDiTEST.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(334, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(71, 45)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Reset Login"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(191, 215)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(137, 28)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Check User Pwd (WS2)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'tbIdAzienda
        '
        Me.tbIdAzienda.Location = New System.Drawing.Point(69, 56)
        Me.tbIdAzienda.Name = "tbIdAzienda"
        Me.tbIdAzienda.Size = New System.Drawing.Size(259, 20)
        Me.tbIdAzienda.TabIndex = 14
        Me.tbIdAzienda.Text = "2107"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "IDAzienda"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 552)
        Me.Controls.Add(Me.tbIdAzienda)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cbUsaServerDiTEST)
        Me.Controls.Add(Me.tbPwd)
        Me.Controls.Add(Me.tbUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tbUser As TextBox
    Friend WithEvents tbPwd As TextBox
    Friend WithEvents cbUsaServerDiTEST As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents tbIdAzienda As TextBox
    Friend WithEvents Label3 As Label
End Class
