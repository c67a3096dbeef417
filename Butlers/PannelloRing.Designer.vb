<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloRing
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
        Me.LabelTitle1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.LabelPulseDelay = New System.Windows.Forms.Label()
        Me.NumericPulseDelay = New Butlers.NoWheelNumericUpDown()
        Me.CheckBoxFeedback = New System.Windows.Forms.CheckBox()
        Me.LabelPulseText = New System.Windows.Forms.Label()
        Me.SmsTextboxPulse = New Butlers.SmsTextbox()
        Me.LabelWarning = New System.Windows.Forms.Label()
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.LabelTitle2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonRemoveAll = New System.Windows.Forms.Button()
        Me.LabelCount = New System.Windows.Forms.Label()
        CType(Me.NumericPulseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.PanelAdvanced16.SuspendLayout()
        Me.PanelAdvanced1.SuspendLayout()
        Me.PanelAdvanced2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.PanelAdvanced2)
        Me.Panel11.Controls.Add(Me.PanelAdvanced1)
        Me.Panel11.Controls.Add(Me.PanelAdvanced16)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(620, 453)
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
        Me.PanelAdvanced16.Size = New System.Drawing.Size(620, 26)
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
        Me.LabelMain.Size = New System.Drawing.Size(596, 21)
        Me.LabelMain.TabIndex = 0
        Me.LabelMain.Text = "CONTROLLO CHIAMATA"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.LabelTitle1)
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton1)
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton2)
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton3)
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton4)
        Me.PanelAdvanced1.Controls.Add(Me.LabelPulseDelay)
        Me.PanelAdvanced1.Controls.Add(Me.NumericPulseDelay)
        Me.PanelAdvanced1.Controls.Add(Me.CheckBoxFeedback)
        Me.PanelAdvanced1.Controls.Add(Me.LabelPulseText)
        Me.PanelAdvanced1.Controls.Add(Me.SmsTextboxPulse)
        Me.PanelAdvanced1.Controls.Add(Me.LabelWarning)
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 29)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(300, 424)
        Me.PanelAdvanced1.TabIndex = 1
        '
        'LabelTitle1
        '
        Me.LabelTitle1.AutoSize = True
        Me.LabelTitle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle1.Location = New System.Drawing.Point(5, 7)
        Me.LabelTitle1.Name = "LabelTitle1"
        Me.LabelTitle1.Size = New System.Drawing.Size(84, 13)
        Me.LabelTitle1.TabIndex = 0
        Me.LabelTitle1.Text = "Modalità relè"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(14, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(276, 32)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Relè controllato dal termostato"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(14, 64)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(276, 32)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Una chiamata da un numero autorizzato accende o spegne il relè"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(14, 100)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(276, 32)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Una chiamata da un numero autorizzato dà un impulso al relè"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(14, 136)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(276, 32)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Termostato e relè controllati separatamente"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'LabelPulseDelay
        '
        Me.LabelPulseDelay.AutoSize = True
        Me.LabelPulseDelay.Location = New System.Drawing.Point(14, 182)
        Me.LabelPulseDelay.Name = "LabelPulseDelay"
        Me.LabelPulseDelay.Size = New System.Drawing.Size(130, 13)
        Me.LabelPulseDelay.TabIndex = 5
        Me.LabelPulseDelay.Text = "Durata impulso (secondi)"
        '
        'NumericPulseDelay
        '
        Me.NumericPulseDelay.Location = New System.Drawing.Point(14, 200)
        Me.NumericPulseDelay.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericPulseDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericPulseDelay.Name = "NumericPulseDelay"
        Me.NumericPulseDelay.Size = New System.Drawing.Size(80, 22)
        Me.NumericPulseDelay.TabIndex = 6
        Me.NumericPulseDelay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBoxFeedback
        '
        Me.CheckBoxFeedback.AutoSize = True
        Me.CheckBoxFeedback.Location = New System.Drawing.Point(14, 234)
        Me.CheckBoxFeedback.Name = "CheckBoxFeedback"
        Me.CheckBoxFeedback.Size = New System.Drawing.Size(150, 17)
        Me.CheckBoxFeedback.TabIndex = 7
        Me.CheckBoxFeedback.Text = "Invia un SMS di conferma"
        Me.CheckBoxFeedback.UseVisualStyleBackColor = True
        '
        'LabelPulseText
        '
        Me.LabelPulseText.AutoSize = True
        Me.LabelPulseText.Location = New System.Drawing.Point(14, 262)
        Me.LabelPulseText.Name = "LabelPulseText"
        Me.LabelPulseText.Size = New System.Drawing.Size(100, 13)
        Me.LabelPulseText.TabIndex = 8
        Me.LabelPulseText.Text = "Testo SMS impulso"
        '
        'SmsTextboxPulse
        '
        Me.SmsTextboxPulse.Location = New System.Drawing.Point(14, 280)
        Me.SmsTextboxPulse.MaxLength = 60
        Me.SmsTextboxPulse.Multiline = True
        Me.SmsTextboxPulse.Name = "SmsTextboxPulse"
        Me.SmsTextboxPulse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SmsTextboxPulse.Size = New System.Drawing.Size(276, 48)
        Me.SmsTextboxPulse.TabIndex = 9
        '
        'LabelWarning
        '
        Me.LabelWarning.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWarning.ForeColor = System.Drawing.Color.Red
        Me.LabelWarning.Location = New System.Drawing.Point(14, 338)
        Me.LabelWarning.Name = "LabelWarning"
        Me.LabelWarning.Size = New System.Drawing.Size(276, 60)
        Me.LabelWarning.TabIndex = 10
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.LabelTitle2)
        Me.PanelAdvanced2.Controls.Add(Me.DataGridView1)
        Me.PanelAdvanced2.Controls.Add(Me.ButtonAdd)
        Me.PanelAdvanced2.Controls.Add(Me.ButtonRemove)
        Me.PanelAdvanced2.Controls.Add(Me.ButtonRemoveAll)
        Me.PanelAdvanced2.Controls.Add(Me.LabelCount)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(306, 29)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(294, 424)
        Me.PanelAdvanced2.TabIndex = 2
        '
        'LabelTitle2
        '
        Me.LabelTitle2.AutoSize = True
        Me.LabelTitle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle2.Location = New System.Drawing.Point(5, 7)
        Me.LabelTitle2.Name = "LabelTitle2"
        Me.LabelTitle2.Size = New System.Drawing.Size(170, 13)
        Me.LabelTitle2.TabIndex = 0
        Me.LabelTitle2.Text = "Numeri autorizzati (max 300)"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNumero, Me.ColumnSms})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 24
        Me.DataGridView1.Size = New System.Drawing.Size(278, 326)
        Me.DataGridView1.TabIndex = 1
        '
        'ColumnNumero
        '
        Me.ColumnNumero.HeaderText = "Numero di telefono"
        Me.ColumnNumero.MaxInputLength = 20
        Me.ColumnNumero.Name = "ColumnNumero"
        Me.ColumnNumero.Width = 140
        '
        'ColumnSms
        '
        Me.ColumnSms.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnSms.HeaderText = "Testo SMS"
        Me.ColumnSms.MaxInputLength = 20
        Me.ColumnSms.Name = "ColumnSms"
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdd.Location = New System.Drawing.Point(8, 362)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(84, 26)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "Aggiungi"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemove.Location = New System.Drawing.Point(96, 362)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(84, 26)
        Me.ButtonRemove.TabIndex = 3
        Me.ButtonRemove.Text = "Rimuovi"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonRemoveAll
        '
        Me.ButtonRemoveAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemoveAll.Location = New System.Drawing.Point(184, 362)
        Me.ButtonRemoveAll.Name = "ButtonRemoveAll"
        Me.ButtonRemoveAll.Size = New System.Drawing.Size(102, 26)
        Me.ButtonRemoveAll.TabIndex = 4
        Me.ButtonRemoveAll.Text = "Rimuovi tutti"
        Me.ButtonRemoveAll.UseVisualStyleBackColor = True
        '
        'LabelCount
        '
        Me.LabelCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelCount.AutoSize = True
        Me.LabelCount.Location = New System.Drawing.Point(8, 398)
        Me.LabelCount.Name = "LabelCount"
        Me.LabelCount.Size = New System.Drawing.Size(100, 13)
        Me.LabelCount.TabIndex = 5
        Me.LabelCount.Text = "Numeri in lista: 0"
        '
        'PannelloRing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel11)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloRing"
        Me.Size = New System.Drawing.Size(620, 453)
        CType(Me.NumericPulseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LabelTitle1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelPulseDelay As System.Windows.Forms.Label
    Friend WithEvents NumericPulseDelay As Butlers.NoWheelNumericUpDown
    Friend WithEvents CheckBoxFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPulseText As System.Windows.Forms.Label
    Friend WithEvents SmsTextboxPulse As Butlers.SmsTextbox
    Friend WithEvents LabelWarning As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Friend WithEvents LabelTitle2 As System.Windows.Forms.Label
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents ColumnNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ColumnSms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveAll As System.Windows.Forms.Button
    Friend WithEvents LabelCount As System.Windows.Forms.Label

End Class
