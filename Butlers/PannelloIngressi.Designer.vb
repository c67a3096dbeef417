<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloIngressi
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelAdvanced3 = New Butlers.AdvancedPanel
        Me.NumericIn1delay = New System.Windows.Forms.NumericUpDown
        Me.In1delay = New System.Windows.Forms.Label
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel
        Me.Sms1open = New Butlers.SmsTextbox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.In1opened = New System.Windows.Forms.Label
        Me.PanelAdvanced1 = New Butlers.AdvancedPanel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.In1closed = New System.Windows.Forms.Label
        Me.Sms1close = New Butlers.SmsTextbox
        Me.PanelAdvanced9 = New Butlers.AdvancedPanel
        Me.boxInput1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PanelAdvanced4 = New Butlers.AdvancedPanel
        Me.NumericIn2delay = New System.Windows.Forms.NumericUpDown
        Me.In2delay = New System.Windows.Forms.Label
        Me.PanelAdvanced5 = New Butlers.AdvancedPanel
        Me.Sms2open = New Butlers.SmsTextbox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.In2opened = New System.Windows.Forms.Label
        Me.PanelAdvanced6 = New Butlers.AdvancedPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.In2closed = New System.Windows.Forms.Label
        Me.Sms2close = New Butlers.SmsTextbox
        Me.PanelAdvanced7 = New Butlers.AdvancedPanel
        Me.boxInput2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1.SuspendLayout()
        Me.PanelAdvanced3.SuspendLayout()
        CType(Me.NumericIn1delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelAdvanced4.SuspendLayout()
        CType(Me.NumericIn2delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced7.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PanelAdvanced3)
        Me.Panel1.Controls.Add(Me.PanelAdvanced2)
        Me.Panel1.Controls.Add(Me.PanelAdvanced1)
        Me.Panel1.Controls.Add(Me.PanelAdvanced9)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 210)
        Me.Panel1.TabIndex = 70
        '
        'PanelAdvanced3
        '
        Me.PanelAdvanced3.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced3.BorderThick = 1
        Me.PanelAdvanced3.Controls.Add(Me.NumericIn1delay)
        Me.PanelAdvanced3.Controls.Add(Me.In1delay)
        Me.PanelAdvanced3.Location = New System.Drawing.Point(470, 79)
        Me.PanelAdvanced3.Name = "PanelAdvanced3"
        Me.PanelAdvanced3.Size = New System.Drawing.Size(154, 82)
        Me.PanelAdvanced3.TabIndex = 109
        '
        'NumericIn1delay
        '
        Me.NumericIn1delay.DecimalPlaces = 1
        Me.NumericIn1delay.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericIn1delay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericIn1delay.Location = New System.Drawing.Point(32, 27)
        Me.NumericIn1delay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericIn1delay.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericIn1delay.Name = "NumericIn1delay"
        Me.NumericIn1delay.Size = New System.Drawing.Size(96, 29)
        Me.NumericIn1delay.TabIndex = 74
        Me.NumericIn1delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericIn1delay.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'In1delay
        '
        Me.In1delay.AutoSize = True
        Me.In1delay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1delay.ForeColor = System.Drawing.Color.DarkOrange
        Me.In1delay.Location = New System.Drawing.Point(7, 5)
        Me.In1delay.Name = "In1delay"
        Me.In1delay.Size = New System.Drawing.Size(81, 13)
        Me.In1delay.TabIndex = 75
        Me.In1delay.Text = "Delay seconds"
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.Sms1open)
        Me.PanelAdvanced2.Controls.Add(Me.PictureBox8)
        Me.PanelAdvanced2.Controls.Add(Me.In1opened)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(0, 117)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(464, 79)
        Me.PanelAdvanced2.TabIndex = 108
        '
        'Sms1open
        '
        Me.Sms1open.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms1open.Location = New System.Drawing.Point(91, 21)
        Me.Sms1open.MaxLength = 120
        Me.Sms1open.Multiline = True
        Me.Sms1open.Name = "Sms1open"
        Me.Sms1open.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms1open.Size = New System.Drawing.Size(364, 50)
        Me.Sms1open.TabIndex = 69
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Project12
        Me.PictureBox8.Location = New System.Drawing.Point(8, 21)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 73
        Me.PictureBox8.TabStop = False
        '
        'In1opened
        '
        Me.In1opened.AutoSize = True
        Me.In1opened.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1opened.ForeColor = System.Drawing.Color.DarkOrange
        Me.In1opened.Location = New System.Drawing.Point(7, 5)
        Me.In1opened.Name = "In1opened"
        Me.In1opened.Size = New System.Drawing.Size(306, 13)
        Me.In1opened.TabIndex = 71
        Me.In1opened.Text = "When contact has been OPENED, send the following sms:"
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.PictureBox5)
        Me.PanelAdvanced1.Controls.Add(Me.In1closed)
        Me.PanelAdvanced1.Controls.Add(Me.Sms1close)
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 32)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(464, 79)
        Me.PanelAdvanced1.TabIndex = 107
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Project11
        Me.PictureBox5.Location = New System.Drawing.Point(8, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 72
        Me.PictureBox5.TabStop = False
        '
        'In1closed
        '
        Me.In1closed.AutoSize = True
        Me.In1closed.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1closed.ForeColor = System.Drawing.Color.DarkOrange
        Me.In1closed.Location = New System.Drawing.Point(7, 5)
        Me.In1closed.Name = "In1closed"
        Me.In1closed.Size = New System.Drawing.Size(303, 13)
        Me.In1closed.TabIndex = 70
        Me.In1closed.Text = "When contact has been CLOSED, send the following sms:"
        '
        'Sms1close
        '
        Me.Sms1close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms1close.Location = New System.Drawing.Point(91, 21)
        Me.Sms1close.MaxLength = 120
        Me.Sms1close.Multiline = True
        Me.Sms1close.Name = "Sms1close"
        Me.Sms1close.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms1close.Size = New System.Drawing.Size(364, 50)
        Me.Sms1close.TabIndex = 68
        '
        'PanelAdvanced9
        '
        Me.PanelAdvanced9.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced9.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced9.BorderThick = 1
        Me.PanelAdvanced9.Controls.Add(Me.boxInput1)
        Me.PanelAdvanced9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced9.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced9.Name = "PanelAdvanced9"
        Me.PanelAdvanced9.Size = New System.Drawing.Size(624, 26)
        Me.PanelAdvanced9.TabIndex = 106
        '
        'boxInput1
        '
        Me.boxInput1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxInput1.ForeColor = System.Drawing.Color.DarkOrange
        Me.boxInput1.Location = New System.Drawing.Point(12, 2)
        Me.boxInput1.Name = "boxInput1"
        Me.boxInput1.Size = New System.Drawing.Size(586, 19)
        Me.boxInput1.TabIndex = 98
        Me.boxInput1.Text = "boxInput1"
        Me.boxInput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.PanelAdvanced4)
        Me.Panel3.Controls.Add(Me.PanelAdvanced5)
        Me.Panel3.Controls.Add(Me.PanelAdvanced6)
        Me.Panel3.Controls.Add(Me.PanelAdvanced7)
        Me.Panel3.Location = New System.Drawing.Point(3, 219)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(624, 210)
        Me.Panel3.TabIndex = 72
        '
        'PanelAdvanced4
        '
        Me.PanelAdvanced4.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced4.BorderThick = 1
        Me.PanelAdvanced4.Controls.Add(Me.NumericIn2delay)
        Me.PanelAdvanced4.Controls.Add(Me.In2delay)
        Me.PanelAdvanced4.Location = New System.Drawing.Point(470, 79)
        Me.PanelAdvanced4.Name = "PanelAdvanced4"
        Me.PanelAdvanced4.Size = New System.Drawing.Size(154, 82)
        Me.PanelAdvanced4.TabIndex = 109
        '
        'NumericIn2delay
        '
        Me.NumericIn2delay.DecimalPlaces = 1
        Me.NumericIn2delay.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericIn2delay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericIn2delay.Location = New System.Drawing.Point(32, 27)
        Me.NumericIn2delay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericIn2delay.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericIn2delay.Name = "NumericIn2delay"
        Me.NumericIn2delay.Size = New System.Drawing.Size(96, 29)
        Me.NumericIn2delay.TabIndex = 74
        Me.NumericIn2delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericIn2delay.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'In2delay
        '
        Me.In2delay.AutoSize = True
        Me.In2delay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2delay.ForeColor = System.Drawing.Color.DarkOrange
        Me.In2delay.Location = New System.Drawing.Point(7, 5)
        Me.In2delay.Name = "In2delay"
        Me.In2delay.Size = New System.Drawing.Size(81, 13)
        Me.In2delay.TabIndex = 75
        Me.In2delay.Text = "Delay seconds"
        '
        'PanelAdvanced5
        '
        Me.PanelAdvanced5.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced5.BorderThick = 1
        Me.PanelAdvanced5.Controls.Add(Me.Sms2open)
        Me.PanelAdvanced5.Controls.Add(Me.PictureBox1)
        Me.PanelAdvanced5.Controls.Add(Me.In2opened)
        Me.PanelAdvanced5.Location = New System.Drawing.Point(0, 117)
        Me.PanelAdvanced5.Name = "PanelAdvanced5"
        Me.PanelAdvanced5.Size = New System.Drawing.Size(464, 79)
        Me.PanelAdvanced5.TabIndex = 108
        '
        'Sms2open
        '
        Me.Sms2open.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms2open.Location = New System.Drawing.Point(91, 21)
        Me.Sms2open.MaxLength = 120
        Me.Sms2open.Multiline = True
        Me.Sms2open.Name = "Sms2open"
        Me.Sms2open.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms2open.Size = New System.Drawing.Size(364, 50)
        Me.Sms2open.TabIndex = 69
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Project12
        Me.PictureBox1.Location = New System.Drawing.Point(8, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'In2opened
        '
        Me.In2opened.AutoSize = True
        Me.In2opened.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2opened.ForeColor = System.Drawing.Color.DarkOrange
        Me.In2opened.Location = New System.Drawing.Point(7, 5)
        Me.In2opened.Name = "In2opened"
        Me.In2opened.Size = New System.Drawing.Size(306, 13)
        Me.In2opened.TabIndex = 71
        Me.In2opened.Text = "When contact has been OPENED, send the following sms:"
        '
        'PanelAdvanced6
        '
        Me.PanelAdvanced6.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced6.BorderThick = 1
        Me.PanelAdvanced6.Controls.Add(Me.PictureBox2)
        Me.PanelAdvanced6.Controls.Add(Me.In2closed)
        Me.PanelAdvanced6.Controls.Add(Me.Sms2close)
        Me.PanelAdvanced6.Location = New System.Drawing.Point(0, 32)
        Me.PanelAdvanced6.Name = "PanelAdvanced6"
        Me.PanelAdvanced6.Size = New System.Drawing.Size(464, 79)
        Me.PanelAdvanced6.TabIndex = 107
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Project11
        Me.PictureBox2.Location = New System.Drawing.Point(8, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'In2closed
        '
        Me.In2closed.AutoSize = True
        Me.In2closed.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2closed.ForeColor = System.Drawing.Color.DarkOrange
        Me.In2closed.Location = New System.Drawing.Point(7, 5)
        Me.In2closed.Name = "In2closed"
        Me.In2closed.Size = New System.Drawing.Size(303, 13)
        Me.In2closed.TabIndex = 70
        Me.In2closed.Text = "When contact has been CLOSED, send the following sms:"
        '
        'Sms2close
        '
        Me.Sms2close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms2close.Location = New System.Drawing.Point(91, 21)
        Me.Sms2close.MaxLength = 120
        Me.Sms2close.Multiline = True
        Me.Sms2close.Name = "Sms2close"
        Me.Sms2close.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms2close.Size = New System.Drawing.Size(364, 50)
        Me.Sms2close.TabIndex = 68
        '
        'PanelAdvanced7
        '
        Me.PanelAdvanced7.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced7.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced7.BorderThick = 1
        Me.PanelAdvanced7.Controls.Add(Me.boxInput2)
        Me.PanelAdvanced7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced7.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced7.Name = "PanelAdvanced7"
        Me.PanelAdvanced7.Size = New System.Drawing.Size(624, 26)
        Me.PanelAdvanced7.TabIndex = 106
        '
        'boxInput2
        '
        Me.boxInput2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxInput2.ForeColor = System.Drawing.Color.DarkOrange
        Me.boxInput2.Location = New System.Drawing.Point(12, 2)
        Me.boxInput2.Name = "boxInput2"
        Me.boxInput2.Size = New System.Drawing.Size(586, 19)
        Me.boxInput2.TabIndex = 98
        Me.boxInput2.Text = "boxInput2"
        Me.boxInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(630, 432)
        Me.TableLayoutPanel1.TabIndex = 73
        '
        'PannelloIngressi
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.CausesValidation = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloIngressi"
        Me.Size = New System.Drawing.Size(630, 432)
        Me.Panel1.ResumeLayout(False)
        Me.PanelAdvanced3.ResumeLayout(False)
        Me.PanelAdvanced3.PerformLayout()
        CType(Me.NumericIn1delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelAdvanced4.ResumeLayout(False)
        Me.PanelAdvanced4.PerformLayout()
        CType(Me.NumericIn2delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced5.ResumeLayout(False)
        Me.PanelAdvanced5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced6.ResumeLayout(False)
        Me.PanelAdvanced6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced7.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents PanelAdvanced9 As Butlers.AdvancedPanel
    Private WithEvents boxInput1 As System.Windows.Forms.Label
    Private WithEvents In1delay As System.Windows.Forms.Label
    Private WithEvents NumericIn1delay As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Private WithEvents Sms1close As Butlers.SmsTextbox
    Private WithEvents In1opened As System.Windows.Forms.Label
    Private WithEvents Sms1open As Butlers.SmsTextbox
    Private WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Private WithEvents In1closed As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced3 As Butlers.AdvancedPanel
    Friend WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Friend WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Private WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelAdvanced4 As Butlers.AdvancedPanel
    Private WithEvents NumericIn2delay As System.Windows.Forms.NumericUpDown
    Private WithEvents In2delay As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced5 As Butlers.AdvancedPanel
    Private WithEvents Sms2open As Butlers.SmsTextbox
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents In2opened As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced6 As Butlers.AdvancedPanel
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents In2closed As System.Windows.Forms.Label
    Private WithEvents Sms2close As Butlers.SmsTextbox
    Private WithEvents PanelAdvanced7 As Butlers.AdvancedPanel
    Private WithEvents boxInput2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
