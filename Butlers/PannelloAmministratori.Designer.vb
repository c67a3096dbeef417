<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloAmministratori
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PanelAdvanced16 = New Butlers.AdvancedPanel()
        Me.LabelMain = New System.Windows.Forms.Label()
        Me.PanelAdvanced1 = New Butlers.AdvancedPanel()
        Me.LabelDescrizione = New System.Windows.Forms.Label()
        Me.LabelAmministratore1 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore1 = New System.Windows.Forms.TextBox()
        Me.LabelAmministratore2 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore2 = New System.Windows.Forms.TextBox()
        Me.LabelAmministratore3 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore3 = New System.Windows.Forms.TextBox()
        Me.LabelAmministratore4 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore4 = New System.Windows.Forms.TextBox()
        Me.LabelAmministratore5 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore5 = New System.Windows.Forms.TextBox()
        Me.LabelAmministratore6 = New System.Windows.Forms.Label()
        Me.TextBoxAmministratore6 = New System.Windows.Forms.TextBox()
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.LabelTitle2 = New System.Windows.Forms.Label()
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.Panel11.SuspendLayout()
        Me.PanelAdvanced16.SuspendLayout()
        Me.PanelAdvanced1.SuspendLayout()
        Me.PanelAdvanced2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.PanelAdvanced2)
        Me.Panel11.Controls.Add(Me.PanelAdvanced1)
        Me.Panel11.Controls.Add(Me.PanelAdvanced16)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(627, 439)
        Me.Panel11.TabIndex = 0
        '
        'PanelAdvanced16
        '
        Me.PanelAdvanced16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced16.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced16.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced16.BorderThick = 1
        Me.PanelAdvanced16.Controls.Add(Me.LabelMain)
        Me.PanelAdvanced16.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced16.Name = "PanelAdvanced16"
        Me.PanelAdvanced16.Size = New System.Drawing.Size(627, 26)
        Me.PanelAdvanced16.TabIndex = 0
        '
        'LabelMain
        '
        Me.LabelMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMain.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelMain.Location = New System.Drawing.Point(12, 2)
        Me.LabelMain.Name = "LabelMain"
        Me.LabelMain.Size = New System.Drawing.Size(603, 21)
        Me.LabelMain.TabIndex = 0
        Me.LabelMain.Text = "AMMINISTRATORI"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.LabelDescrizione)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore1)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore1)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore2)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore2)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore3)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore3)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore4)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore4)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore5)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore5)
        Me.PanelAdvanced1.Controls.Add(Me.LabelAmministratore6)
        Me.PanelAdvanced1.Controls.Add(Me.TextBoxAmministratore6)
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 29)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(627, 300)
        Me.PanelAdvanced1.TabIndex = 1
        '
        'LabelDescrizione
        '
        Me.LabelDescrizione.Location = New System.Drawing.Point(11, 8)
        Me.LabelDescrizione.Name = "LabelDescrizione"
        Me.LabelDescrizione.Size = New System.Drawing.Size(600, 32)
        Me.LabelDescrizione.TabIndex = 0
        Me.LabelDescrizione.Text = "Numeri di telefono autorizzati a comandare il dispositivo"
        '
        'LabelAmministratore1
        '
        Me.LabelAmministratore1.AutoSize = True
        Me.LabelAmministratore1.Location = New System.Drawing.Point(14, 56)
        Me.LabelAmministratore1.Name = "LabelAmministratore1"
        Me.LabelAmministratore1.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore1.TabIndex = 1
        Me.LabelAmministratore1.Text = "Amministratore 1"
        '
        'TextBoxAmministratore1
        '
        Me.TextBoxAmministratore1.Location = New System.Drawing.Point(150, 52)
        Me.TextBoxAmministratore1.MaxLength = 20
        Me.TextBoxAmministratore1.Name = "TextBoxAmministratore1"
        Me.TextBoxAmministratore1.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore1.TabIndex = 2
        '
        'LabelAmministratore2
        '
        Me.LabelAmministratore2.AutoSize = True
        Me.LabelAmministratore2.Location = New System.Drawing.Point(14, 96)
        Me.LabelAmministratore2.Name = "LabelAmministratore2"
        Me.LabelAmministratore2.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore2.TabIndex = 3
        Me.LabelAmministratore2.Text = "Amministratore 2"
        '
        'TextBoxAmministratore2
        '
        Me.TextBoxAmministratore2.Location = New System.Drawing.Point(150, 92)
        Me.TextBoxAmministratore2.MaxLength = 20
        Me.TextBoxAmministratore2.Name = "TextBoxAmministratore2"
        Me.TextBoxAmministratore2.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore2.TabIndex = 4
        '
        'LabelAmministratore3
        '
        Me.LabelAmministratore3.AutoSize = True
        Me.LabelAmministratore3.Location = New System.Drawing.Point(14, 136)
        Me.LabelAmministratore3.Name = "LabelAmministratore3"
        Me.LabelAmministratore3.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore3.TabIndex = 5
        Me.LabelAmministratore3.Text = "Amministratore 3"
        '
        'TextBoxAmministratore3
        '
        Me.TextBoxAmministratore3.Location = New System.Drawing.Point(150, 132)
        Me.TextBoxAmministratore3.MaxLength = 20
        Me.TextBoxAmministratore3.Name = "TextBoxAmministratore3"
        Me.TextBoxAmministratore3.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore3.TabIndex = 6
        '
        'LabelAmministratore4
        '
        Me.LabelAmministratore4.AutoSize = True
        Me.LabelAmministratore4.Location = New System.Drawing.Point(14, 176)
        Me.LabelAmministratore4.Name = "LabelAmministratore4"
        Me.LabelAmministratore4.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore4.TabIndex = 7
        Me.LabelAmministratore4.Text = "Amministratore 4"
        '
        'TextBoxAmministratore4
        '
        Me.TextBoxAmministratore4.Location = New System.Drawing.Point(150, 172)
        Me.TextBoxAmministratore4.MaxLength = 20
        Me.TextBoxAmministratore4.Name = "TextBoxAmministratore4"
        Me.TextBoxAmministratore4.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore4.TabIndex = 8
        '
        'LabelAmministratore5
        '
        Me.LabelAmministratore5.AutoSize = True
        Me.LabelAmministratore5.Location = New System.Drawing.Point(14, 216)
        Me.LabelAmministratore5.Name = "LabelAmministratore5"
        Me.LabelAmministratore5.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore5.TabIndex = 9
        Me.LabelAmministratore5.Text = "Amministratore 5"
        '
        'TextBoxAmministratore5
        '
        Me.TextBoxAmministratore5.Location = New System.Drawing.Point(150, 212)
        Me.TextBoxAmministratore5.MaxLength = 20
        Me.TextBoxAmministratore5.Name = "TextBoxAmministratore5"
        Me.TextBoxAmministratore5.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore5.TabIndex = 10
        '
        'LabelAmministratore6
        '
        Me.LabelAmministratore6.AutoSize = True
        Me.LabelAmministratore6.Location = New System.Drawing.Point(14, 256)
        Me.LabelAmministratore6.Name = "LabelAmministratore6"
        Me.LabelAmministratore6.Size = New System.Drawing.Size(98, 13)
        Me.LabelAmministratore6.TabIndex = 11
        Me.LabelAmministratore6.Text = "Amministratore 6"
        '
        'TextBoxAmministratore6
        '
        Me.TextBoxAmministratore6.Location = New System.Drawing.Point(150, 252)
        Me.TextBoxAmministratore6.MaxLength = 20
        Me.TextBoxAmministratore6.Name = "TextBoxAmministratore6"
        Me.TextBoxAmministratore6.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAmministratore6.TabIndex = 12
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.LabelTitle2)
        Me.PanelAdvanced2.Controls.Add(Me.LabelPassword)
        Me.PanelAdvanced2.Controls.Add(Me.TextBoxPassword)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(0, 335)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(627, 104)
        Me.PanelAdvanced2.TabIndex = 2
        '
        'LabelTitle2
        '
        Me.LabelTitle2.AutoSize = True
        Me.LabelTitle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle2.Location = New System.Drawing.Point(5, 7)
        Me.LabelTitle2.Name = "LabelTitle2"
        Me.LabelTitle2.Size = New System.Drawing.Size(65, 13)
        Me.LabelTitle2.TabIndex = 0
        Me.LabelTitle2.Text = "PASSWORD"
        '
        'LabelPassword
        '
        Me.LabelPassword.AutoSize = True
        Me.LabelPassword.Location = New System.Drawing.Point(14, 36)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(180, 13)
        Me.LabelPassword.TabIndex = 1
        Me.LabelPassword.Text = "Password di accesso (4 caratteri)"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(14, 56)
        Me.TextBoxPassword.MaxLength = 4
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(80, 22)
        Me.TextBoxPassword.TabIndex = 2
        '
        'PannelloAmministratori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel11)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloAmministratori"
        Me.Size = New System.Drawing.Size(627, 439)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.PanelAdvanced16.ResumeLayout(False)
        Me.PanelAdvanced16.PerformLayout()
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PanelAdvanced16 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Friend WithEvents LabelDescrizione As System.Windows.Forms.Label
    Friend WithEvents LabelAmministratore1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmministratore2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmministratore3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmministratore4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmministratore5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmministratore6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmministratore6 As System.Windows.Forms.TextBox
    Friend WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Friend WithEvents LabelTitle2 As System.Windows.Forms.Label
    Friend WithEvents LabelPassword As System.Windows.Forms.Label
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox

End Class
