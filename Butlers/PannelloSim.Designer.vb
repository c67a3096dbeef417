<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloSim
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBoxCountry = New System.Windows.Forms.ComboBox
        Me.LabelCountry = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Country = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GSMOperator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelPin = New System.Windows.Forms.Label
        Me.TextBoxPin = New System.Windows.Forms.TextBox
        Me.CheckBoxPin = New System.Windows.Forms.CheckBox
        Me.PanelAdvanced16 = New Butlers.AdvancedPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelTitle1 = New System.Windows.Forms.Label
        Me.PanelAdvanced1 = New Butlers.AdvancedPanel
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.LabelTitle2 = New System.Windows.Forms.Label
        Me.LabelMain = New System.Windows.Forms.Label
        Me.PanelAdvanced15 = New Butlers.AdvancedPanel
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced16.SuspendLayout()
        Me.PanelAdvanced1.SuspendLayout()
        Me.PanelAdvanced2.SuspendLayout()
        Me.PanelAdvanced15.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxCountry
        '
        Me.ComboBoxCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCountry.FormattingEnabled = True
        Me.ComboBoxCountry.Location = New System.Drawing.Point(172, 48)
        Me.ComboBoxCountry.Name = "ComboBoxCountry"
        Me.ComboBoxCountry.Size = New System.Drawing.Size(163, 21)
        Me.ComboBoxCountry.TabIndex = 81
        '
        'LabelCountry
        '
        Me.LabelCountry.AutoSize = True
        Me.LabelCountry.Location = New System.Drawing.Point(169, 28)
        Me.LabelCountry.Name = "LabelCountry"
        Me.LabelCountry.Size = New System.Drawing.Size(82, 13)
        Me.LabelCountry.TabIndex = 83
        Me.LabelCountry.Text = "Select country:"
        Me.LabelCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Country, Me.GSMOperator})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(334, 89)
        Me.DataGridView1.TabIndex = 85
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 20
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 50
        '
        'Country
        '
        Me.Country.HeaderText = "Country"
        Me.Country.Name = "Country"
        Me.Country.ReadOnly = True
        Me.Country.Visible = False
        '
        'GSMOperator
        '
        Me.GSMOperator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GSMOperator.HeaderText = "GSMOperator"
        Me.GSMOperator.Name = "GSMOperator"
        Me.GSMOperator.ReadOnly = True
        '
        'LabelPin
        '
        Me.LabelPin.Location = New System.Drawing.Point(23, 30)
        Me.LabelPin.Name = "LabelPin"
        Me.LabelPin.Size = New System.Drawing.Size(110, 13)
        Me.LabelPin.TabIndex = 94
        Me.LabelPin.Text = "Sim PIN Code"
        Me.LabelPin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxPin
        '
        Me.TextBoxPin.Enabled = False
        Me.TextBoxPin.Location = New System.Drawing.Point(139, 26)
        Me.TextBoxPin.MaxLength = 4
        Me.TextBoxPin.Name = "TextBoxPin"
        Me.TextBoxPin.Size = New System.Drawing.Size(100, 22)
        Me.TextBoxPin.TabIndex = 95
        '
        'CheckBoxPin
        '
        Me.CheckBoxPin.AutoSize = True
        Me.CheckBoxPin.Location = New System.Drawing.Point(245, 29)
        Me.CheckBoxPin.Name = "CheckBoxPin"
        Me.CheckBoxPin.Size = New System.Drawing.Size(61, 17)
        Me.CheckBoxPin.TabIndex = 96
        Me.CheckBoxPin.Text = "Enable"
        Me.CheckBoxPin.UseVisualStyleBackColor = True
        '
        'PanelAdvanced16
        '
        Me.PanelAdvanced16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced16.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced16.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced16.BorderThick = 1
        Me.PanelAdvanced16.Controls.Add(Me.Label1)
        Me.PanelAdvanced16.Controls.Add(Me.LabelTitle1)
        Me.PanelAdvanced16.Controls.Add(Me.CheckBoxPin)
        Me.PanelAdvanced16.Controls.Add(Me.LabelPin)
        Me.PanelAdvanced16.Controls.Add(Me.TextBoxPin)
        Me.PanelAdvanced16.Location = New System.Drawing.Point(0, 28)
        Me.PanelAdvanced16.Name = "PanelAdvanced16"
        Me.PanelAdvanced16.Size = New System.Drawing.Size(350, 79)
        Me.PanelAdvanced16.TabIndex = 111
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 24)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "*Use only if SIM Card is protected by PIN CODE"
        '
        'LabelTitle1
        '
        Me.LabelTitle1.AutoSize = True
        Me.LabelTitle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle1.Location = New System.Drawing.Point(7, 5)
        Me.LabelTitle1.Name = "LabelTitle1"
        Me.LabelTitle1.Size = New System.Drawing.Size(107, 13)
        Me.LabelTitle1.TabIndex = 98
        Me.LabelTitle1.Text = "SECURITY OPTIONS"
        Me.LabelTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced1.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton2)
        Me.PanelAdvanced1.Controls.Add(Me.LabelCountry)
        Me.PanelAdvanced1.Controls.Add(Me.PanelAdvanced2)
        Me.PanelAdvanced1.Controls.Add(Me.RadioButton1)
        Me.PanelAdvanced1.Controls.Add(Me.ComboBoxCountry)
        Me.PanelAdvanced1.Controls.Add(Me.LabelTitle2)
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 109)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(351, 177)
        Me.PanelAdvanced1.TabIndex = 112
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 49)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton2.TabIndex = 100
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.DataGridView1)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(5, 75)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced2.Size = New System.Drawing.Size(340, 95)
        Me.PanelAdvanced2.TabIndex = 113
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton1.TabIndex = 99
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LabelTitle2
        '
        Me.LabelTitle2.AutoSize = True
        Me.LabelTitle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle2.Location = New System.Drawing.Point(7, 5)
        Me.LabelTitle2.Name = "LabelTitle2"
        Me.LabelTitle2.Size = New System.Drawing.Size(160, 13)
        Me.LabelTitle2.TabIndex = 98
        Me.LabelTitle2.Text = "SELECTION OPERATOR MODE"
        Me.LabelTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMain
        '
        Me.LabelMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMain.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelMain.Location = New System.Drawing.Point(12, 2)
        Me.LabelMain.Name = "LabelMain"
        Me.LabelMain.Size = New System.Drawing.Size(327, 19)
        Me.LabelMain.TabIndex = 98
        Me.LabelMain.Text = "SIM Security options"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced15
        '
        Me.PanelAdvanced15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced15.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced15.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced15.BorderThick = 1
        Me.PanelAdvanced15.Controls.Add(Me.LabelMain)
        Me.PanelAdvanced15.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced15.Name = "PanelAdvanced15"
        Me.PanelAdvanced15.Size = New System.Drawing.Size(350, 26)
        Me.PanelAdvanced15.TabIndex = 109
        '
        'PannelloSim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PanelAdvanced15)
        Me.Controls.Add(Me.PanelAdvanced16)
        Me.Controls.Add(Me.PanelAdvanced1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloSim"
        Me.Size = New System.Drawing.Size(351, 287)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced16.ResumeLayout(False)
        Me.PanelAdvanced16.PerformLayout()
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced15.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ComboBoxCountry As System.Windows.Forms.ComboBox
    Private WithEvents LabelCountry As System.Windows.Forms.Label
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Country As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents GSMOperator As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents LabelPin As System.Windows.Forms.Label
    Private WithEvents TextBoxPin As System.Windows.Forms.TextBox
    Private WithEvents CheckBoxPin As System.Windows.Forms.CheckBox
    Private WithEvents PanelAdvanced16 As Butlers.AdvancedPanel
    Private WithEvents LabelTitle1 As System.Windows.Forms.Label
    Private WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Private WithEvents LabelTitle2 As System.Windows.Forms.Label
    Private WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced15 As Butlers.AdvancedPanel

End Class
