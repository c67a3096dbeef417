<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloSoglie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PannelloSoglie))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelAdvanced8 = New Butlers.AdvancedPanel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.NumericHyst2 = New Butlers.NoWheelNumericUpDown()
        Me.LabelHyst2 = New System.Windows.Forms.Label()
        Me.NumericThreshold2 = New Butlers.NoWheelNumericUpDown()
        Me.LabelThreshold2 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LabelDesc2 = New System.Windows.Forms.Label()
        Me.PanelAdvanced6 = New Butlers.AdvancedPanel()
        Me.LabelAlarmT2_min = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.SmsTextboxT2_min = New Butlers.SmsTextbox()
        Me.PanelAdvanced5 = New Butlers.AdvancedPanel()
        Me.SmsTextboxT2_max = New Butlers.SmsTextbox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.LabelAlarmT2_max = New System.Windows.Forms.Label()
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.LabelTitle2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelAdvanced7 = New Butlers.AdvancedPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericHyst1 = New Butlers.NoWheelNumericUpDown()
        Me.LabelHyst1 = New System.Windows.Forms.Label()
        Me.NumericThreshold1 = New Butlers.NoWheelNumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelThreshold1 = New System.Windows.Forms.Label()
        Me.LabelDesc1 = New System.Windows.Forms.Label()
        Me.PanelAdvanced4 = New Butlers.AdvancedPanel()
        Me.LabelAlarmT1_min = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SmsTextboxT1_min = New Butlers.SmsTextbox()
        Me.PanelAdvanced1 = New Butlers.AdvancedPanel()
        Me.LabelTitle1 = New System.Windows.Forms.Label()
        Me.PanelAdvanced3 = New Butlers.AdvancedPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LabelAlarmT1_max = New System.Windows.Forms.Label()
        Me.SmsTextboxT1_max = New Butlers.SmsTextbox()
        Me.Panel2.SuspendLayout()
        Me.PanelAdvanced8.SuspendLayout()
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericThreshold2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelAdvanced7.SuspendLayout()
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericThreshold1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced1.SuspendLayout()
        Me.PanelAdvanced3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PanelAdvanced8)
        Me.Panel2.Controls.Add(Me.PanelAdvanced6)
        Me.Panel2.Controls.Add(Me.PanelAdvanced5)
        Me.Panel2.Controls.Add(Me.PanelAdvanced2)
        Me.Panel2.Location = New System.Drawing.Point(3, 228)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 11)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(625, 224)
        Me.Panel2.TabIndex = 73
        '
        'PanelAdvanced8
        '
        Me.PanelAdvanced8.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced8.BorderThick = 1
        Me.PanelAdvanced8.Controls.Add(Me.CheckBox2)
        Me.PanelAdvanced8.Controls.Add(Me.NumericHyst2)
        Me.PanelAdvanced8.Controls.Add(Me.LabelHyst2)
        Me.PanelAdvanced8.Controls.Add(Me.NumericThreshold2)
        Me.PanelAdvanced8.Controls.Add(Me.LabelThreshold2)
        Me.PanelAdvanced8.Controls.Add(Me.PictureBox4)
        Me.PanelAdvanced8.Controls.Add(Me.LabelDesc2)
        Me.PanelAdvanced8.Location = New System.Drawing.Point(0, 27)
        Me.PanelAdvanced8.Name = "PanelAdvanced8"
        Me.PanelAdvanced8.Size = New System.Drawing.Size(319, 196)
        Me.PanelAdvanced8.TabIndex = 89
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(15, 7)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox2.TabIndex = 85
        Me.CheckBox2.Text = "enable"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'NumericHyst2
        '
        Me.NumericHyst2.DecimalPlaces = 1
        Me.NumericHyst2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericHyst2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Location = New System.Drawing.Point(202, 51)
        Me.NumericHyst2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericHyst2.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Name = "NumericHyst2"
        Me.NumericHyst2.ReadOnly = True
        Me.NumericHyst2.Size = New System.Drawing.Size(96, 29)
        Me.NumericHyst2.TabIndex = 74
        Me.NumericHyst2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericHyst2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'LabelHyst2
        '
        Me.LabelHyst2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHyst2.Location = New System.Drawing.Point(93, 58)
        Me.LabelHyst2.Name = "LabelHyst2"
        Me.LabelHyst2.Size = New System.Drawing.Size(100, 13)
        Me.LabelHyst2.TabIndex = 75
        Me.LabelHyst2.Text = "Hysteresis* (°C)"
        Me.LabelHyst2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericThreshold2
        '
        Me.NumericThreshold2.DecimalPlaces = 1
        Me.NumericThreshold2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericThreshold2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericThreshold2.Location = New System.Drawing.Point(202, 16)
        Me.NumericThreshold2.Maximum = New Decimal(New Integer() {47, 0, 0, 0})
        Me.NumericThreshold2.Minimum = New Decimal(New Integer() {9, 0, 0, -2147483648})
        Me.NumericThreshold2.Name = "NumericThreshold2"
        Me.NumericThreshold2.ReadOnly = True
        Me.NumericThreshold2.Size = New System.Drawing.Size(96, 29)
        Me.NumericThreshold2.TabIndex = 76
        Me.NumericThreshold2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericThreshold2.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelThreshold2
        '
        Me.LabelThreshold2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThreshold2.Location = New System.Drawing.Point(97, 23)
        Me.LabelThreshold2.Name = "LabelThreshold2"
        Me.LabelThreshold2.Size = New System.Drawing.Size(89, 13)
        Me.LabelThreshold2.TabIndex = 77
        Me.LabelThreshold2.Text = "Threshold (°C)"
        Me.LabelThreshold2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(15, 108)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(288, 83)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 84
        Me.PictureBox4.TabStop = False
        '
        'LabelDesc2
        '
        Me.LabelDesc2.AutoSize = True
        Me.LabelDesc2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesc2.Location = New System.Drawing.Point(12, 91)
        Me.LabelDesc2.Name = "LabelDesc2"
        Me.LabelDesc2.Size = New System.Drawing.Size(186, 14)
        Me.LabelDesc2.TabIndex = 80
        Me.LabelDesc2.Text = "*hysteresis: +1°C = +0.5°C ; -0.5°C"
        '
        'PanelAdvanced6
        '
        Me.PanelAdvanced6.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced6.BorderThick = 1
        Me.PanelAdvanced6.Controls.Add(Me.LabelAlarmT2_min)
        Me.PanelAdvanced6.Controls.Add(Me.PictureBox6)
        Me.PanelAdvanced6.Controls.Add(Me.SmsTextboxT2_min)
        Me.PanelAdvanced6.Location = New System.Drawing.Point(323, 126)
        Me.PanelAdvanced6.Name = "PanelAdvanced6"
        Me.PanelAdvanced6.Size = New System.Drawing.Size(301, 97)
        Me.PanelAdvanced6.TabIndex = 88
        '
        'LabelAlarmT2_min
        '
        Me.LabelAlarmT2_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT2_min.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelAlarmT2_min.Location = New System.Drawing.Point(52, 4)
        Me.LabelAlarmT2_min.Name = "LabelAlarmT2_min"
        Me.LabelAlarmT2_min.Size = New System.Drawing.Size(240, 31)
        Me.LabelAlarmT2_min.TabIndex = 84
        Me.LabelAlarmT2_min.Text = "When temperature drop below {0}°C"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 78
        Me.PictureBox6.TabStop = False
        '
        'SmsTextboxT2_min
        '
        Me.SmsTextboxT2_min.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT2_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT2_min.Location = New System.Drawing.Point(7, 38)
        Me.SmsTextboxT2_min.MaxLength = 120
        Me.SmsTextboxT2_min.Multiline = True
        Me.SmsTextboxT2_min.Name = "SmsTextboxT2_min"
        Me.SmsTextboxT2_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT2_min.Size = New System.Drawing.Size(286, 54)
        Me.SmsTextboxT2_min.TabIndex = 69
        '
        'PanelAdvanced5
        '
        Me.PanelAdvanced5.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced5.BorderThick = 1
        Me.PanelAdvanced5.Controls.Add(Me.SmsTextboxT2_max)
        Me.PanelAdvanced5.Controls.Add(Me.PictureBox5)
        Me.PanelAdvanced5.Controls.Add(Me.LabelAlarmT2_max)
        Me.PanelAdvanced5.Location = New System.Drawing.Point(323, 27)
        Me.PanelAdvanced5.Name = "PanelAdvanced5"
        Me.PanelAdvanced5.Size = New System.Drawing.Size(301, 97)
        Me.PanelAdvanced5.TabIndex = 87
        '
        'SmsTextboxT2_max
        '
        Me.SmsTextboxT2_max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT2_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT2_max.Location = New System.Drawing.Point(7, 38)
        Me.SmsTextboxT2_max.MaxLength = 120
        Me.SmsTextboxT2_max.Multiline = True
        Me.SmsTextboxT2_max.Name = "SmsTextboxT2_max"
        Me.SmsTextboxT2_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT2_max.Size = New System.Drawing.Size(286, 54)
        Me.SmsTextboxT2_max.TabIndex = 68
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 72
        Me.PictureBox5.TabStop = False
        '
        'LabelAlarmT2_max
        '
        Me.LabelAlarmT2_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT2_max.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelAlarmT2_max.Location = New System.Drawing.Point(51, 4)
        Me.LabelAlarmT2_max.Name = "LabelAlarmT2_max"
        Me.LabelAlarmT2_max.Size = New System.Drawing.Size(241, 31)
        Me.LabelAlarmT2_max.TabIndex = 84
        Me.LabelAlarmT2_max.Text = "When temperature exceeds {0}°C"
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.LabelTitle2)
        Me.PanelAdvanced2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced2.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(625, 26)
        Me.PanelAdvanced2.TabIndex = 86
        '
        'LabelTitle2
        '
        Me.LabelTitle2.AutoSize = True
        Me.LabelTitle2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle2.Location = New System.Drawing.Point(3, 2)
        Me.LabelTitle2.Name = "LabelTitle2"
        Me.LabelTitle2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelTitle2.Size = New System.Drawing.Size(197, 20)
        Me.LabelTitle2.TabIndex = 79
        Me.LabelTitle2.Text = "TEMPERATURE ALARM 2"
        Me.LabelTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PanelAdvanced7)
        Me.Panel1.Controls.Add(Me.PanelAdvanced4)
        Me.Panel1.Controls.Add(Me.PanelAdvanced1)
        Me.Panel1.Controls.Add(Me.PanelAdvanced3)
        Me.Panel1.Location = New System.Drawing.Point(3, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(627, 226)
        Me.Panel1.TabIndex = 72
        '
        'PanelAdvanced7
        '
        Me.PanelAdvanced7.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced7.BorderThick = 1
        Me.PanelAdvanced7.Controls.Add(Me.CheckBox1)
        Me.PanelAdvanced7.Controls.Add(Me.NumericHyst1)
        Me.PanelAdvanced7.Controls.Add(Me.LabelHyst1)
        Me.PanelAdvanced7.Controls.Add(Me.NumericThreshold1)
        Me.PanelAdvanced7.Controls.Add(Me.PictureBox1)
        Me.PanelAdvanced7.Controls.Add(Me.LabelThreshold1)
        Me.PanelAdvanced7.Controls.Add(Me.LabelDesc1)
        Me.PanelAdvanced7.Location = New System.Drawing.Point(0, 27)
        Me.PanelAdvanced7.Name = "PanelAdvanced7"
        Me.PanelAdvanced7.Size = New System.Drawing.Size(319, 196)
        Me.PanelAdvanced7.TabIndex = 87
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox1.TabIndex = 84
        Me.CheckBox1.Text = "enable"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'NumericHyst1
        '
        Me.NumericHyst1.DecimalPlaces = 1
        Me.NumericHyst1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericHyst1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Location = New System.Drawing.Point(202, 51)
        Me.NumericHyst1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericHyst1.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Name = "NumericHyst1"
        Me.NumericHyst1.ReadOnly = True
        Me.NumericHyst1.Size = New System.Drawing.Size(96, 29)
        Me.NumericHyst1.TabIndex = 74
        Me.NumericHyst1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericHyst1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'LabelHyst1
        '
        Me.LabelHyst1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHyst1.Location = New System.Drawing.Point(93, 58)
        Me.LabelHyst1.Name = "LabelHyst1"
        Me.LabelHyst1.Size = New System.Drawing.Size(103, 15)
        Me.LabelHyst1.TabIndex = 75
        Me.LabelHyst1.Text = "Hysteresis* (°C)"
        Me.LabelHyst1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericThreshold1
        '
        Me.NumericThreshold1.DecimalPlaces = 1
        Me.NumericThreshold1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericThreshold1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericThreshold1.Location = New System.Drawing.Point(202, 16)
        Me.NumericThreshold1.Maximum = New Decimal(New Integer() {47, 0, 0, 0})
        Me.NumericThreshold1.Minimum = New Decimal(New Integer() {9, 0, 0, -2147483648})
        Me.NumericThreshold1.Name = "NumericThreshold1"
        Me.NumericThreshold1.ReadOnly = True
        Me.NumericThreshold1.Size = New System.Drawing.Size(96, 29)
        Me.NumericThreshold1.TabIndex = 76
        Me.NumericThreshold1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericThreshold1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 105)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(288, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'LabelThreshold1
        '
        Me.LabelThreshold1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThreshold1.Location = New System.Drawing.Point(97, 23)
        Me.LabelThreshold1.Name = "LabelThreshold1"
        Me.LabelThreshold1.Size = New System.Drawing.Size(98, 15)
        Me.LabelThreshold1.TabIndex = 77
        Me.LabelThreshold1.Text = "Threshold (°C)"
        Me.LabelThreshold1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDesc1
        '
        Me.LabelDesc1.AutoSize = True
        Me.LabelDesc1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesc1.Location = New System.Drawing.Point(15, 88)
        Me.LabelDesc1.Name = "LabelDesc1"
        Me.LabelDesc1.Size = New System.Drawing.Size(186, 14)
        Me.LabelDesc1.TabIndex = 81
        Me.LabelDesc1.Text = "*hysteresis: +1°C = +0.5°C ; -0.5°C"
        '
        'PanelAdvanced4
        '
        Me.PanelAdvanced4.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced4.BorderThick = 1
        Me.PanelAdvanced4.Controls.Add(Me.LabelAlarmT1_min)
        Me.PanelAdvanced4.Controls.Add(Me.PictureBox3)
        Me.PanelAdvanced4.Controls.Add(Me.SmsTextboxT1_min)
        Me.PanelAdvanced4.Location = New System.Drawing.Point(323, 126)
        Me.PanelAdvanced4.Name = "PanelAdvanced4"
        Me.PanelAdvanced4.Size = New System.Drawing.Size(301, 97)
        Me.PanelAdvanced4.TabIndex = 86
        '
        'LabelAlarmT1_min
        '
        Me.LabelAlarmT1_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT1_min.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelAlarmT1_min.Location = New System.Drawing.Point(51, 4)
        Me.LabelAlarmT1_min.Name = "LabelAlarmT1_min"
        Me.LabelAlarmT1_min.Size = New System.Drawing.Size(237, 31)
        Me.LabelAlarmT1_min.TabIndex = 71
        Me.LabelAlarmT1_min.Text = "When temperature drop below {0}°C"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 82
        Me.PictureBox3.TabStop = False
        '
        'SmsTextboxT1_min
        '
        Me.SmsTextboxT1_min.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT1_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT1_min.Location = New System.Drawing.Point(6, 38)
        Me.SmsTextboxT1_min.MaxLength = 120
        Me.SmsTextboxT1_min.Multiline = True
        Me.SmsTextboxT1_min.Name = "SmsTextboxT1_min"
        Me.SmsTextboxT1_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT1_min.Size = New System.Drawing.Size(286, 54)
        Me.SmsTextboxT1_min.TabIndex = 69
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.LabelTitle1)
        Me.PanelAdvanced1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(627, 26)
        Me.PanelAdvanced1.TabIndex = 74
        '
        'LabelTitle1
        '
        Me.LabelTitle1.AutoSize = True
        Me.LabelTitle1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle1.Location = New System.Drawing.Point(3, 2)
        Me.LabelTitle1.Name = "LabelTitle1"
        Me.LabelTitle1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelTitle1.Size = New System.Drawing.Size(197, 20)
        Me.LabelTitle1.TabIndex = 69
        Me.LabelTitle1.Text = "TEMPERATURE ALARM 1"
        Me.LabelTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced3
        '
        Me.PanelAdvanced3.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced3.BorderThick = 1
        Me.PanelAdvanced3.Controls.Add(Me.PictureBox2)
        Me.PanelAdvanced3.Controls.Add(Me.LabelAlarmT1_max)
        Me.PanelAdvanced3.Controls.Add(Me.SmsTextboxT1_max)
        Me.PanelAdvanced3.Location = New System.Drawing.Point(323, 27)
        Me.PanelAdvanced3.Name = "PanelAdvanced3"
        Me.PanelAdvanced3.Size = New System.Drawing.Size(301, 97)
        Me.PanelAdvanced3.TabIndex = 85
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'LabelAlarmT1_max
        '
        Me.LabelAlarmT1_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT1_max.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelAlarmT1_max.Location = New System.Drawing.Point(51, 4)
        Me.LabelAlarmT1_max.Name = "LabelAlarmT1_max"
        Me.LabelAlarmT1_max.Size = New System.Drawing.Size(241, 31)
        Me.LabelAlarmT1_max.TabIndex = 70
        Me.LabelAlarmT1_max.Text = "When temperature exceeds {0}°C"
        '
        'SmsTextboxT1_max
        '
        Me.SmsTextboxT1_max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT1_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT1_max.Location = New System.Drawing.Point(5, 38)
        Me.SmsTextboxT1_max.MaxLength = 120
        Me.SmsTextboxT1_max.Multiline = True
        Me.SmsTextboxT1_max.Name = "SmsTextboxT1_max"
        Me.SmsTextboxT1_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT1_max.Size = New System.Drawing.Size(286, 54)
        Me.SmsTextboxT1_max.TabIndex = 68
        '
        'PannelloSoglie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PannelloSoglie"
        Me.Size = New System.Drawing.Size(631, 454)
        Me.Panel2.ResumeLayout(False)
        Me.PanelAdvanced8.ResumeLayout(False)
        Me.PanelAdvanced8.PerformLayout()
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericThreshold2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced6.ResumeLayout(False)
        Me.PanelAdvanced6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced5.ResumeLayout(False)
        Me.PanelAdvanced5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.PanelAdvanced7.ResumeLayout(False)
        Me.PanelAdvanced7.PerformLayout()
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericThreshold1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced4.ResumeLayout(False)
        Me.PanelAdvanced4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        Me.PanelAdvanced3.ResumeLayout(False)
        Me.PanelAdvanced3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents LabelAlarmT2_min As System.Windows.Forms.Label
    Private WithEvents LabelAlarmT2_max As System.Windows.Forms.Label
    Private WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Private WithEvents LabelDesc2 As System.Windows.Forms.Label
    Private WithEvents LabelTitle2 As System.Windows.Forms.Label
    Private WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Private WithEvents LabelThreshold2 As System.Windows.Forms.Label
    Private WithEvents LabelHyst2 As System.Windows.Forms.Label
    Private WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Private WithEvents SmsTextboxT2_max As Butlers.SmsTextbox
    Private WithEvents SmsTextboxT2_min As Butlers.SmsTextbox
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Private WithEvents LabelDesc1 As System.Windows.Forms.Label
    Private WithEvents LabelTitle1 As System.Windows.Forms.Label
    Private WithEvents LabelThreshold1 As System.Windows.Forms.Label
    Private WithEvents LabelHyst1 As System.Windows.Forms.Label
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents SmsTextboxT1_max As Butlers.SmsTextbox
    Private WithEvents LabelAlarmT1_min As System.Windows.Forms.Label
    Private WithEvents SmsTextboxT1_min As Butlers.SmsTextbox
    Private WithEvents LabelAlarmT1_max As System.Windows.Forms.Label
    Private WithEvents NumericThreshold2 As Butlers.NoWheelNumericUpDown
    Private WithEvents NumericHyst2 As Butlers.NoWheelNumericUpDown
    Private WithEvents NumericThreshold1 As Butlers.NoWheelNumericUpDown
    Private WithEvents NumericHyst1 As Butlers.NoWheelNumericUpDown
    Private WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Private WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced3 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced4 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced6 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced5 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced8 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced7 As Butlers.AdvancedPanel

End Class
