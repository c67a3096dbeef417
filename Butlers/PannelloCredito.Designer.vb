<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloCredito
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
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.labeltext = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Labelnumber = New System.Windows.Forms.Label()
        Me.TextBoxCreditNum = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBoxCreditText = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.labelcredit = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PanelAdvanced16 = New Butlers.AdvancedPanel()
        Me.LabelMain = New System.Windows.Forms.Label()
        Me.PanelAdvanced2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.PanelAdvanced16.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.Label1)
        Me.PanelAdvanced2.Controls.Add(Me.RadioButton4)
        Me.PanelAdvanced2.Controls.Add(Me.labeltext)
        Me.PanelAdvanced2.Controls.Add(Me.RadioButton3)
        Me.PanelAdvanced2.Controls.Add(Me.Labelnumber)
        Me.PanelAdvanced2.Controls.Add(Me.TextBoxCreditNum)
        Me.PanelAdvanced2.Controls.Add(Me.RadioButton2)
        Me.PanelAdvanced2.Controls.Add(Me.TextBoxCreditText)
        Me.PanelAdvanced2.Controls.Add(Me.RadioButton1)
        Me.PanelAdvanced2.Controls.Add(Me.labelcredit)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(0, 29)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(246, 262)
        Me.PanelAdvanced2.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 32)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Solo per SIM ricaricabili"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(14, 126)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'labeltext
        '
        Me.labeltext.AutoSize = True
        Me.labeltext.Location = New System.Drawing.Point(14, 204)
        Me.labeltext.Name = "labeltext"
        Me.labeltext.Size = New System.Drawing.Size(82, 13)
        Me.labeltext.TabIndex = 14
        Me.labeltext.Text = "Credit sms text"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 104)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Labelnumber
        '
        Me.Labelnumber.AutoSize = True
        Me.Labelnumber.Location = New System.Drawing.Point(14, 155)
        Me.Labelnumber.Name = "Labelnumber"
        Me.Labelnumber.Size = New System.Drawing.Size(81, 13)
        Me.Labelnumber.TabIndex = 13
        Me.Labelnumber.Text = "Credit number"
        '
        'TextBoxCreditNum
        '
        Me.TextBoxCreditNum.Location = New System.Drawing.Point(14, 171)
        Me.TextBoxCreditNum.Name = "TextBoxCreditNum"
        Me.TextBoxCreditNum.Size = New System.Drawing.Size(158, 22)
        Me.TextBoxCreditNum.TabIndex = 9
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 82)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBoxCreditText
        '
        Me.TextBoxCreditText.Location = New System.Drawing.Point(14, 220)
        Me.TextBoxCreditText.Name = "TextBoxCreditText"
        Me.TextBoxCreditText.Size = New System.Drawing.Size(158, 22)
        Me.TextBoxCreditText.TabIndex = 10
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 60)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'labelcredit
        '
        Me.labelcredit.AutoSize = True
        Me.labelcredit.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelcredit.ForeColor = System.Drawing.Color.DarkOrange
        Me.labelcredit.Location = New System.Drawing.Point(5, 7)
        Me.labelcredit.Name = "labelcredit"
        Me.labelcredit.Size = New System.Drawing.Size(122, 13)
        Me.labelcredit.TabIndex = 12
        Me.labelcredit.Text = "Credit mode (CMODE)"
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.PanelAdvanced16)
        Me.Panel11.Controls.Add(Me.PanelAdvanced2)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(246, 291)
        Me.Panel11.TabIndex = 71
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
        Me.PanelAdvanced16.Size = New System.Drawing.Size(246, 26)
        Me.PanelAdvanced16.TabIndex = 110
        '
        'LabelMain
        '
        Me.LabelMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMain.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelMain.Location = New System.Drawing.Point(12, 2)
        Me.LabelMain.Name = "LabelMain"
        Me.LabelMain.Size = New System.Drawing.Size(220, 19)
        Me.LabelMain.TabIndex = 98
        Me.LabelMain.Text = "Credit function"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel11)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloCredito"
        Me.Size = New System.Drawing.Size(247, 292)
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.PanelAdvanced16.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PanelAdvanced2 As AdvancedPanel
    Private WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Private WithEvents labeltext As System.Windows.Forms.Label
    Private WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Private WithEvents Labelnumber As System.Windows.Forms.Label
    Private WithEvents TextBoxCreditNum As System.Windows.Forms.TextBox
    Private WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Private WithEvents TextBoxCreditText As System.Windows.Forms.TextBox
    Private WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents labelcredit As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PanelAdvanced16 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label

End Class
