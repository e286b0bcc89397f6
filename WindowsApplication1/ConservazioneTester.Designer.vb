<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConservazioneTester
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnTestWsCons = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbUser = New System.Windows.Forms.TextBox()
        Me.tbPwd = New System.Windows.Forms.TextBox()
        Me.cbUsaServerDiTEST = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.tbIdAzienda = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbUserPdv = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btnTestProblemaPwd = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(25, 503)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(280, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Test WS SolutionDoc Get ID tipologie, UserPdV"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnTestWsCons
        '
        Me.btnTestWsCons.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestWsCons.Location = New System.Drawing.Point(25, 145)
        Me.btnTestWsCons.Name = "btnTestWsCons"
        Me.btnTestWsCons.Size = New System.Drawing.Size(351, 45)
        Me.btnTestWsCons.TabIndex = 5
        Me.btnTestWsCons.Text = "Test Webservice Conservazione"
        Me.btnTestWsCons.UseVisualStyleBackColor = True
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
        Me.tbUser.Size = New System.Drawing.Size(236, 20)
        Me.tbUser.TabIndex = 8
        '
        'tbPwd
        '
        Me.tbPwd.Location = New System.Drawing.Point(69, 30)
        Me.tbPwd.Name = "tbPwd"
        Me.tbPwd.Size = New System.Drawing.Size(449, 20)
        Me.tbPwd.TabIndex = 9
        '
        'cbUsaServerDiTEST
        '
        Me.cbUsaServerDiTEST.AutoSize = True
        Me.cbUsaServerDiTEST.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsaServerDiTEST.Location = New System.Drawing.Point(236, 56)
        Me.cbUsaServerDiTEST.Name = "cbUsaServerDiTEST"
        Me.cbUsaServerDiTEST.Size = New System.Drawing.Size(282, 20)
        Me.cbUsaServerDiTEST.TabIndex = 10
        Me.cbUsaServerDiTEST.Text = "Usa Server di TEST (invece di quelli normali)"
        Me.cbUsaServerDiTEST.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(541, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(71, 55)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Vuota campi"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'tbIdAzienda
        '
        Me.tbIdAzienda.Location = New System.Drawing.Point(69, 56)
        Me.tbIdAzienda.Name = "tbIdAzienda"
        Me.tbIdAzienda.Size = New System.Drawing.Size(80, 20)
        Me.tbIdAzienda.TabIndex = 14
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
        'tbUserPdv
        '
        Me.tbUserPdv.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbUserPdv.Location = New System.Drawing.Point(311, 2)
        Me.tbUserPdv.Name = "tbUserPdv"
        Me.tbUserPdv.Size = New System.Drawing.Size(207, 20)
        Me.tbUserPdv.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(25, 325)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(210, 28)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Test WS ConsSost UserPDV"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(25, 359)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(210, 28)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Test WS ConsSost User"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(25, 415)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(210, 28)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Test WS SolutionDoc UserPDV"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(25, 449)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(210, 28)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Test WS SolutionDoc User"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(25, 537)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(280, 28)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Test WS SolutionDoc Get ID tipologie, User"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'btnTestProblemaPwd
        '
        Me.btnTestProblemaPwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestProblemaPwd.Location = New System.Drawing.Point(25, 215)
        Me.btnTestProblemaPwd.Name = "btnTestProblemaPwd"
        Me.btnTestProblemaPwd.Size = New System.Drawing.Size(351, 45)
        Me.btnTestProblemaPwd.TabIndex = 21
        Me.btnTestProblemaPwd.Text = "Test problema password ""tipico"""
        Me.btnTestProblemaPwd.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(287, 359)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(304, 28)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "Test WS ConsSost User - CreateDocument (zip upload)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Zip files|*.zip"
        '
        'ConservazioneTester
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 581)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.btnTestProblemaPwd)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbUserPdv)
        Me.Controls.Add(Me.tbIdAzienda)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cbUsaServerDiTEST)
        Me.Controls.Add(Me.tbPwd)
        Me.Controls.Add(Me.tbUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTestWsCons)
        Me.Controls.Add(Me.Button3)
        Me.Name = "ConservazioneTester"
        Me.Text = "Test Webservices Conservazione Sostitutiva"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As Button
    Friend WithEvents btnTestWsCons As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tbUser As TextBox
    Friend WithEvents tbPwd As TextBox
    Friend WithEvents cbUsaServerDiTEST As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents tbIdAzienda As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents tbUserPdv As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents btnTestProblemaPwd As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
