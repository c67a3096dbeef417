<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloTemperatura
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
        Me.Panel1_temperatura = New System.Windows.Forms.Panel()
        Me.PanelAdvanced5_sensext = New Butlers.AdvancedPanel()
        Me.Label5_sensore_est = New System.Windows.Forms.Label()
        Me.NumericUpDown2_calib_ext = New Butlers.NoWheelNumericUpDown()
        Me.LabelH_sens_ext = New System.Windows.Forms.Label()
        Me.PanelAdvanced4_sensint = New Butlers.AdvancedPanel()
        Me.Label4_sensore_int = New System.Windows.Forms.Label()
        Me.NumericUpDown1_calib_int = New Butlers.NoWheelNumericUpDown()
        Me.LabelG_sens_int = New System.Windows.Forms.Label()
        Me.PanelAdvanced3_taratura = New Butlers.AdvancedPanel()
        Me.CheckBox3_taratura = New System.Windows.Forms.CheckBox()
        Me.Label3_Taratura = New System.Windows.Forms.Label()
        Me.PanelAdvanced7_pilota = New Butlers.AdvancedPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label7_termosensor = New System.Windows.Forms.Label()
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox1_sensoreint = New System.Windows.Forms.CheckBox()
        Me.CheckBox2_sensore_ext = New System.Windows.Forms.CheckBox()
        Me.Label2_stato_temperatura = New System.Windows.Forms.Label()
        Me.PanelAdvanced1 = New Butlers.AdvancedPanel()
        Me.Label1_temperatura = New System.Windows.Forms.Label()
        Me.Panel2_termostato = New System.Windows.Forms.Panel()
        Me.PanelAdvancedD = New Butlers.AdvancedPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelB_termostato_stato = New System.Windows.Forms.Label()
        Me.CheckBox4_automatico = New System.Windows.Forms.CheckBox()
        Me.CheckBox5_antigelo = New System.Windows.Forms.CheckBox()
        Me.CheckBox6_notifica = New System.Windows.Forms.CheckBox()
        Me.PanelAdvanced8 = New Butlers.AdvancedPanel()
        Me.PanelAdvanced3 = New Butlers.AdvancedPanel()
        Me.NumericHyst1 = New Butlers.NoWheelNumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelHyst1 = New System.Windows.Forms.Label()
        Me.Label8_automatico = New System.Windows.Forms.Label()
        Me.PanelAdvanced9 = New Butlers.AdvancedPanel()
        Me.NumericUpDown3_auto = New Butlers.NoWheelNumericUpDown()
        Me.LabelC = New System.Windows.Forms.Label()
        Me.LabelE_automatico = New System.Windows.Forms.Label()
        Me.PanelAdvanced6 = New Butlers.AdvancedPanel()
        Me.LabelDesc1 = New System.Windows.Forms.Label()
        Me.Label6_termostato = New System.Windows.Forms.Label()
        Me.PanelAdvancedA = New Butlers.AdvancedPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelAdvanced4 = New Butlers.AdvancedPanel()
        Me.NumericHyst2 = New Butlers.NoWheelNumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9_antigelo = New System.Windows.Forms.Label()
        Me.PanelAdvancedB = New Butlers.AdvancedPanel()
        Me.NumericUpDown4_antigelo = New Butlers.NoWheelNumericUpDown()
        Me.LabelD = New System.Windows.Forms.Label()
        Me.LabelF_antigelo = New System.Windows.Forms.Label()
        Me.PanelAdvancedC = New Butlers.AdvancedPanel()
        Me.LabelA_notifica = New System.Windows.Forms.Label()
        Me.LabelI_testo_antigelo = New System.Windows.Forms.Label()
        Me.Textbox1_smsnotifica = New Butlers.SmsTextbox()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1_temperatura.SuspendLayout()
        Me.PanelAdvanced5_sensext.SuspendLayout()
        CType(Me.NumericUpDown2_calib_ext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced4_sensint.SuspendLayout()
        CType(Me.NumericUpDown1_calib_int, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced3_taratura.SuspendLayout()
        Me.PanelAdvanced7_pilota.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelAdvanced2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PanelAdvanced1.SuspendLayout()
        Me.Panel2_termostato.SuspendLayout()
        Me.PanelAdvancedD.SuspendLayout()
        Me.PanelAdvanced8.SuspendLayout()
        Me.PanelAdvanced3.SuspendLayout()
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced9.SuspendLayout()
        CType(Me.NumericUpDown3_auto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvanced6.SuspendLayout()
        Me.PanelAdvancedA.SuspendLayout()
        Me.PanelAdvanced4.SuspendLayout()
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvancedB.SuspendLayout()
        CType(Me.NumericUpDown4_antigelo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvancedC.SuspendLayout()
        Me.AdvancedPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1_temperatura
        '
        Me.Panel1_temperatura.BackColor = System.Drawing.Color.White
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced5_sensext)
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced4_sensint)
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced3_taratura)
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced7_pilota)
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced2)
        Me.Panel1_temperatura.Controls.Add(Me.PanelAdvanced1)
        Me.Panel1_temperatura.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1_temperatura.Margin = New System.Windows.Forms.Padding(3, 3, 3, 11)
        Me.Panel1_temperatura.Name = "Panel1_temperatura"
        Me.Panel1_temperatura.Size = New System.Drawing.Size(624, 167)
        Me.Panel1_temperatura.TabIndex = 70
        '
        'PanelAdvanced5_sensext
        '
        Me.PanelAdvanced5_sensext.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced5_sensext.BorderThick = 1
        Me.PanelAdvanced5_sensext.Controls.Add(Me.Label5_sensore_est)
        Me.PanelAdvanced5_sensext.Controls.Add(Me.NumericUpDown2_calib_ext)
        Me.PanelAdvanced5_sensext.Controls.Add(Me.LabelH_sens_ext)
        Me.PanelAdvanced5_sensext.Location = New System.Drawing.Point(316, 89)
        Me.PanelAdvanced5_sensext.Name = "PanelAdvanced5_sensext"
        Me.PanelAdvanced5_sensext.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced5_sensext.Size = New System.Drawing.Size(299, 78)
        Me.PanelAdvanced5_sensext.TabIndex = 100
        '
        'Label5_sensore_est
        '
        Me.Label5_sensore_est.AutoSize = True
        Me.Label5_sensore_est.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5_sensore_est.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label5_sensore_est.Location = New System.Drawing.Point(7, 5)
        Me.Label5_sensore_est.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5_sensore_est.Name = "Label5_sensore_est"
        Me.Label5_sensore_est.Size = New System.Drawing.Size(113, 15)
        Me.Label5_sensore_est.TabIndex = 98
        Me.Label5_sensore_est.Text = "Label5_sensore_est"
        Me.Label5_sensore_est.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown2_calib_ext
        '
        Me.NumericUpDown2_calib_ext.AutoSize = True
        Me.NumericUpDown2_calib_ext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown2_calib_ext.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_calib_ext.Location = New System.Drawing.Point(226, 28)
        Me.NumericUpDown2_calib_ext.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown2_calib_ext.Minimum = New Decimal(New Integer() {127, 0, 0, -2147483648})
        Me.NumericUpDown2_calib_ext.Name = "NumericUpDown2_calib_ext"
        Me.NumericUpDown2_calib_ext.ReadOnly = True
        Me.NumericUpDown2_calib_ext.Size = New System.Drawing.Size(61, 29)
        Me.NumericUpDown2_calib_ext.TabIndex = 14
        Me.NumericUpDown2_calib_ext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2_calib_ext.Visible = False
        '
        'LabelH_sens_ext
        '
        Me.LabelH_sens_ext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelH_sens_ext.Font = New System.Drawing.Font("Segoe UI", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelH_sens_ext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelH_sens_ext.Location = New System.Drawing.Point(3, 3)
        Me.LabelH_sens_ext.Name = "LabelH_sens_ext"
        Me.LabelH_sens_ext.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.LabelH_sens_ext.Size = New System.Drawing.Size(293, 72)
        Me.LabelH_sens_ext.TabIndex = 4
        Me.LabelH_sens_ext.Text = "99.9°C"
        Me.LabelH_sens_ext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAdvanced4_sensint
        '
        Me.PanelAdvanced4_sensint.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced4_sensint.BorderThick = 1
        Me.PanelAdvanced4_sensint.Controls.Add(Me.Label4_sensore_int)
        Me.PanelAdvanced4_sensint.Controls.Add(Me.NumericUpDown1_calib_int)
        Me.PanelAdvanced4_sensint.Controls.Add(Me.LabelG_sens_int)
        Me.PanelAdvanced4_sensint.Location = New System.Drawing.Point(8, 89)
        Me.PanelAdvanced4_sensint.Name = "PanelAdvanced4_sensint"
        Me.PanelAdvanced4_sensint.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced4_sensint.Size = New System.Drawing.Size(301, 78)
        Me.PanelAdvanced4_sensint.TabIndex = 99
        '
        'Label4_sensore_int
        '
        Me.Label4_sensore_int.AutoSize = True
        Me.Label4_sensore_int.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_sensore_int.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label4_sensore_int.Location = New System.Drawing.Point(7, 5)
        Me.Label4_sensore_int.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4_sensore_int.Name = "Label4_sensore_int"
        Me.Label4_sensore_int.Size = New System.Drawing.Size(111, 15)
        Me.Label4_sensore_int.TabIndex = 98
        Me.Label4_sensore_int.Text = "Label4_sensore_int"
        Me.Label4_sensore_int.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1_calib_int
        '
        Me.NumericUpDown1_calib_int.AutoSize = True
        Me.NumericUpDown1_calib_int.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown1_calib_int.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1_calib_int.Location = New System.Drawing.Point(226, 28)
        Me.NumericUpDown1_calib_int.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown1_calib_int.Minimum = New Decimal(New Integer() {127, 0, 0, -2147483648})
        Me.NumericUpDown1_calib_int.Name = "NumericUpDown1_calib_int"
        Me.NumericUpDown1_calib_int.ReadOnly = True
        Me.NumericUpDown1_calib_int.Size = New System.Drawing.Size(61, 29)
        Me.NumericUpDown1_calib_int.TabIndex = 14
        Me.NumericUpDown1_calib_int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1_calib_int.Visible = False
        '
        'LabelG_sens_int
        '
        Me.LabelG_sens_int.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelG_sens_int.Font = New System.Drawing.Font("Segoe UI", 32.25!, System.Drawing.FontStyle.Bold)
        Me.LabelG_sens_int.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelG_sens_int.Location = New System.Drawing.Point(3, 3)
        Me.LabelG_sens_int.Name = "LabelG_sens_int"
        Me.LabelG_sens_int.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.LabelG_sens_int.Size = New System.Drawing.Size(295, 72)
        Me.LabelG_sens_int.TabIndex = 4
        Me.LabelG_sens_int.Text = "99.9°C"
        Me.LabelG_sens_int.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAdvanced3_taratura
        '
        Me.PanelAdvanced3_taratura.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced3_taratura.BorderThick = 1
        Me.PanelAdvanced3_taratura.Controls.Add(Me.CheckBox3_taratura)
        Me.PanelAdvanced3_taratura.Controls.Add(Me.Label3_Taratura)
        Me.PanelAdvanced3_taratura.Location = New System.Drawing.Point(468, 32)
        Me.PanelAdvanced3_taratura.Name = "PanelAdvanced3_taratura"
        Me.PanelAdvanced3_taratura.Size = New System.Drawing.Size(146, 51)
        Me.PanelAdvanced3_taratura.TabIndex = 110
        '
        'CheckBox3_taratura
        '
        Me.CheckBox3_taratura.AutoSize = True
        Me.CheckBox3_taratura.Location = New System.Drawing.Point(10, 25)
        Me.CheckBox3_taratura.Name = "CheckBox3_taratura"
        Me.CheckBox3_taratura.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox3_taratura.TabIndex = 99
        Me.CheckBox3_taratura.Text = "CheckBox3"
        Me.CheckBox3_taratura.UseVisualStyleBackColor = True
        '
        'Label3_Taratura
        '
        Me.Label3_Taratura.AutoSize = True
        Me.Label3_Taratura.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_Taratura.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3_Taratura.Location = New System.Drawing.Point(7, 5)
        Me.Label3_Taratura.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3_Taratura.Name = "Label3_Taratura"
        Me.Label3_Taratura.Size = New System.Drawing.Size(89, 13)
        Me.Label3_Taratura.TabIndex = 98
        Me.Label3_Taratura.Text = "Label3_Taratura"
        Me.Label3_Taratura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced7_pilota
        '
        Me.PanelAdvanced7_pilota.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced7_pilota.BorderThick = 1
        Me.PanelAdvanced7_pilota.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelAdvanced7_pilota.Controls.Add(Me.Label7_termosensor)
        Me.PanelAdvanced7_pilota.Location = New System.Drawing.Point(288, 32)
        Me.PanelAdvanced7_pilota.Name = "PanelAdvanced7_pilota"
        Me.PanelAdvanced7_pilota.Size = New System.Drawing.Size(177, 51)
        Me.PanelAdvanced7_pilota.TabIndex = 110
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton2, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 21)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(166, 24)
        Me.TableLayoutPanel2.TabIndex = 99
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(75, 17)
        Me.RadioButton1.TabIndex = 72
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2.Location = New System.Drawing.Point(87, 3)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(75, 17)
        Me.RadioButton2.TabIndex = 73
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label7_termosensor
        '
        Me.Label7_termosensor.AutoSize = True
        Me.Label7_termosensor.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7_termosensor.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7_termosensor.Location = New System.Drawing.Point(7, 5)
        Me.Label7_termosensor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7_termosensor.Name = "Label7_termosensor"
        Me.Label7_termosensor.Size = New System.Drawing.Size(111, 13)
        Me.Label7_termosensor.TabIndex = 98
        Me.Label7_termosensor.Text = "Label7_termosensor"
        Me.Label7_termosensor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelAdvanced2.Controls.Add(Me.Label2_stato_temperatura)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(8, 32)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(277, 51)
        Me.PanelAdvanced2.TabIndex = 108
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox1_sensoreint, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox2_sensore_ext, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 21)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(266, 24)
        Me.TableLayoutPanel3.TabIndex = 101
        '
        'CheckBox1_sensoreint
        '
        Me.CheckBox1_sensoreint.AutoSize = True
        Me.CheckBox1_sensoreint.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox1_sensoreint.Name = "CheckBox1_sensoreint"
        Me.CheckBox1_sensoreint.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox1_sensoreint.TabIndex = 99
        Me.CheckBox1_sensoreint.Text = "CheckBox1"
        Me.CheckBox1_sensoreint.UseVisualStyleBackColor = True
        '
        'CheckBox2_sensore_ext
        '
        Me.CheckBox2_sensore_ext.AutoSize = True
        Me.CheckBox2_sensore_ext.Location = New System.Drawing.Point(136, 3)
        Me.CheckBox2_sensore_ext.Name = "CheckBox2_sensore_ext"
        Me.CheckBox2_sensore_ext.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox2_sensore_ext.TabIndex = 100
        Me.CheckBox2_sensore_ext.Text = "CheckBox2"
        Me.CheckBox2_sensore_ext.UseVisualStyleBackColor = True
        '
        'Label2_stato_temperatura
        '
        Me.Label2_stato_temperatura.AutoSize = True
        Me.Label2_stato_temperatura.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_stato_temperatura.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label2_stato_temperatura.Location = New System.Drawing.Point(7, 5)
        Me.Label2_stato_temperatura.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2_stato_temperatura.Name = "Label2_stato_temperatura"
        Me.Label2_stato_temperatura.Size = New System.Drawing.Size(141, 13)
        Me.Label2_stato_temperatura.TabIndex = 98
        Me.Label2_stato_temperatura.Text = "Label2_stato_temperatura"
        Me.Label2_stato_temperatura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.Label1_temperatura)
        Me.PanelAdvanced1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(624, 26)
        Me.PanelAdvanced1.TabIndex = 107
        '
        'Label1_temperatura
        '
        Me.Label1_temperatura.AutoSize = True
        Me.Label1_temperatura.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_temperatura.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1_temperatura.Location = New System.Drawing.Point(12, 2)
        Me.Label1_temperatura.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1_temperatura.Name = "Label1_temperatura"
        Me.Label1_temperatura.Size = New System.Drawing.Size(162, 21)
        Me.Label1_temperatura.TabIndex = 98
        Me.Label1_temperatura.Text = "Label1_temperatura"
        Me.Label1_temperatura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2_termostato
        '
        Me.Panel2_termostato.BackColor = System.Drawing.Color.White
        Me.Panel2_termostato.Controls.Add(Me.PanelAdvancedD)
        Me.Panel2_termostato.Controls.Add(Me.PanelAdvanced8)
        Me.Panel2_termostato.Controls.Add(Me.PanelAdvanced6)
        Me.Panel2_termostato.Controls.Add(Me.PanelAdvancedA)
        Me.Panel2_termostato.Controls.Add(Me.PanelAdvancedC)
        Me.Panel2_termostato.Location = New System.Drawing.Point(-1, 171)
        Me.Panel2_termostato.Margin = New System.Windows.Forms.Padding(3, 3, 3, 14)
        Me.Panel2_termostato.Name = "Panel2_termostato"
        Me.Panel2_termostato.Size = New System.Drawing.Size(624, 259)
        Me.Panel2_termostato.TabIndex = 71
        '
        'PanelAdvancedD
        '
        Me.PanelAdvancedD.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvancedD.BorderThick = 1
        Me.PanelAdvancedD.Controls.Add(Me.Label3)
        Me.PanelAdvancedD.Controls.Add(Me.Label2)
        Me.PanelAdvancedD.Controls.Add(Me.Label1)
        Me.PanelAdvancedD.Controls.Add(Me.LabelB_termostato_stato)
        Me.PanelAdvancedD.Controls.Add(Me.CheckBox4_automatico)
        Me.PanelAdvancedD.Controls.Add(Me.CheckBox5_antigelo)
        Me.PanelAdvancedD.Controls.Add(Me.CheckBox6_notifica)
        Me.PanelAdvancedD.Location = New System.Drawing.Point(8, 125)
        Me.PanelAdvancedD.Name = "PanelAdvancedD"
        Me.PanelAdvancedD.Size = New System.Drawing.Size(301, 129)
        Me.PanelAdvancedD.TabIndex = 111
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(201, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 23)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "OFF"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 23)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "OFF"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(201, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 23)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "OFF"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB_termostato_stato
        '
        Me.LabelB_termostato_stato.AutoSize = True
        Me.LabelB_termostato_stato.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB_termostato_stato.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelB_termostato_stato.Location = New System.Drawing.Point(7, 5)
        Me.LabelB_termostato_stato.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelB_termostato_stato.Name = "LabelB_termostato_stato"
        Me.LabelB_termostato_stato.Size = New System.Drawing.Size(140, 13)
        Me.LabelB_termostato_stato.TabIndex = 98
        Me.LabelB_termostato_stato.Text = "Label11_termostato_stato"
        Me.LabelB_termostato_stato.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox4_automatico
        '
        Me.CheckBox4_automatico.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4_automatico.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.CheckBox4_automatico.FlatAppearance.CheckedBackColor = System.Drawing.Color.Orange
        Me.CheckBox4_automatico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBox4_automatico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox4_automatico.Location = New System.Drawing.Point(54, 28)
        Me.CheckBox4_automatico.Name = "CheckBox4_automatico"
        Me.CheckBox4_automatico.Size = New System.Drawing.Size(141, 23)
        Me.CheckBox4_automatico.TabIndex = 3
        Me.CheckBox4_automatico.Text = "CheckBox4_automatico"
        Me.CheckBox4_automatico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox5_antigelo
        '
        Me.CheckBox5_antigelo.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5_antigelo.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.CheckBox5_antigelo.FlatAppearance.CheckedBackColor = System.Drawing.Color.Orange
        Me.CheckBox5_antigelo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBox5_antigelo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox5_antigelo.Location = New System.Drawing.Point(54, 59)
        Me.CheckBox5_antigelo.Name = "CheckBox5_antigelo"
        Me.CheckBox5_antigelo.Size = New System.Drawing.Size(141, 23)
        Me.CheckBox5_antigelo.TabIndex = 7
        Me.CheckBox5_antigelo.Text = "CheckBox5_antigelo"
        Me.CheckBox5_antigelo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox6_notifica
        '
        Me.CheckBox6_notifica.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6_notifica.AutoCheck = False
        Me.CheckBox6_notifica.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.CheckBox6_notifica.FlatAppearance.CheckedBackColor = System.Drawing.Color.Orange
        Me.CheckBox6_notifica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox6_notifica.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.CheckBox6_notifica.Location = New System.Drawing.Point(54, 90)
        Me.CheckBox6_notifica.Name = "CheckBox6_notifica"
        Me.CheckBox6_notifica.Size = New System.Drawing.Size(141, 23)
        Me.CheckBox6_notifica.TabIndex = 15
        Me.CheckBox6_notifica.Text = "CheckBox6_notifica"
        Me.CheckBox6_notifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6_notifica.UseVisualStyleBackColor = False
        '
        'PanelAdvanced8
        '
        Me.PanelAdvanced8.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced8.BorderThick = 1
        Me.PanelAdvanced8.Controls.Add(Me.PanelAdvanced3)
        Me.PanelAdvanced8.Controls.Add(Me.LabelHyst1)
        Me.PanelAdvanced8.Controls.Add(Me.Label8_automatico)
        Me.PanelAdvanced8.Controls.Add(Me.PanelAdvanced9)
        Me.PanelAdvanced8.Controls.Add(Me.LabelE_automatico)
        Me.PanelAdvanced8.Location = New System.Drawing.Point(8, 32)
        Me.PanelAdvanced8.Name = "PanelAdvanced8"
        Me.PanelAdvanced8.Size = New System.Drawing.Size(301, 87)
        Me.PanelAdvanced8.TabIndex = 109
        '
        'PanelAdvanced3
        '
        Me.PanelAdvanced3.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced3.BorderThick = 1
        Me.PanelAdvanced3.Controls.Add(Me.NumericHyst1)
        Me.PanelAdvanced3.Controls.Add(Me.Label5)
        Me.PanelAdvanced3.Location = New System.Drawing.Point(170, 42)
        Me.PanelAdvanced3.Name = "PanelAdvanced3"
        Me.PanelAdvanced3.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced3.Size = New System.Drawing.Size(113, 37)
        Me.PanelAdvanced3.TabIndex = 112
        Me.PanelAdvanced3.Visible = False
        '
        'NumericHyst1
        '
        Me.NumericHyst1.BackColor = System.Drawing.Color.White
        Me.NumericHyst1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericHyst1.DecimalPlaces = 1
        Me.NumericHyst1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NumericHyst1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.NumericHyst1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Location = New System.Drawing.Point(3, 3)
        Me.NumericHyst1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericHyst1.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Name = "NumericHyst1"
        Me.NumericHyst1.ReadOnly = True
        Me.NumericHyst1.Size = New System.Drawing.Size(77, 31)
        Me.NumericHyst1.TabIndex = 110
        Me.NumericHyst1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericHyst1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericHyst1.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 31)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "°C"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelHyst1
        '
        Me.LabelHyst1.AutoSize = True
        Me.LabelHyst1.Location = New System.Drawing.Point(167, 23)
        Me.LabelHyst1.Name = "LabelHyst1"
        Me.LabelHyst1.Size = New System.Drawing.Size(58, 13)
        Me.LabelHyst1.TabIndex = 111
        Me.LabelHyst1.Text = "Hysteresis"
        Me.LabelHyst1.Visible = False
        '
        'Label8_automatico
        '
        Me.Label8_automatico.AutoSize = True
        Me.Label8_automatico.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8_automatico.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label8_automatico.Location = New System.Drawing.Point(7, 5)
        Me.Label8_automatico.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8_automatico.Name = "Label8_automatico"
        Me.Label8_automatico.Size = New System.Drawing.Size(105, 13)
        Me.Label8_automatico.TabIndex = 98
        Me.Label8_automatico.Text = "Label8_automatico"
        Me.Label8_automatico.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced9
        '
        Me.PanelAdvanced9.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced9.BorderThick = 1
        Me.PanelAdvanced9.Controls.Add(Me.NumericUpDown3_auto)
        Me.PanelAdvanced9.Controls.Add(Me.LabelC)
        Me.PanelAdvanced9.Location = New System.Drawing.Point(13, 42)
        Me.PanelAdvanced9.Name = "PanelAdvanced9"
        Me.PanelAdvanced9.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced9.Size = New System.Drawing.Size(113, 37)
        Me.PanelAdvanced9.TabIndex = 109
        '
        'NumericUpDown3_auto
        '
        Me.NumericUpDown3_auto.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3_auto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown3_auto.Dock = System.Windows.Forms.DockStyle.Left
        Me.NumericUpDown3_auto.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3_auto.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3_auto.Location = New System.Drawing.Point(3, 3)
        Me.NumericUpDown3_auto.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown3_auto.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3_auto.Name = "NumericUpDown3_auto"
        Me.NumericUpDown3_auto.ReadOnly = True
        Me.NumericUpDown3_auto.Size = New System.Drawing.Size(77, 31)
        Me.NumericUpDown3_auto.TabIndex = 11
        Me.NumericUpDown3_auto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3_auto.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown3_auto.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'LabelC
        '
        Me.LabelC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelC.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelC.ForeColor = System.Drawing.Color.Black
        Me.LabelC.Location = New System.Drawing.Point(3, 3)
        Me.LabelC.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.LabelC.Name = "LabelC"
        Me.LabelC.Size = New System.Drawing.Size(107, 31)
        Me.LabelC.TabIndex = 6
        Me.LabelC.Text = "°C"
        Me.LabelC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelE_automatico
        '
        Me.LabelE_automatico.AutoSize = True
        Me.LabelE_automatico.Location = New System.Drawing.Point(8, 23)
        Me.LabelE_automatico.Name = "LabelE_automatico"
        Me.LabelE_automatico.Size = New System.Drawing.Size(103, 13)
        Me.LabelE_automatico.TabIndex = 12
        Me.LabelE_automatico.Text = "LabelE_automatico"
        '
        'PanelAdvanced6
        '
        Me.PanelAdvanced6.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced6.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced6.BorderThick = 1
        Me.PanelAdvanced6.Controls.Add(Me.LabelDesc1)
        Me.PanelAdvanced6.Controls.Add(Me.Label6_termostato)
        Me.PanelAdvanced6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAdvanced6.Location = New System.Drawing.Point(0, 0)
        Me.PanelAdvanced6.Name = "PanelAdvanced6"
        Me.PanelAdvanced6.Size = New System.Drawing.Size(624, 26)
        Me.PanelAdvanced6.TabIndex = 108
        '
        'LabelDesc1
        '
        Me.LabelDesc1.AutoSize = True
        Me.LabelDesc1.Location = New System.Drawing.Point(432, 8)
        Me.LabelDesc1.Name = "LabelDesc1"
        Me.LabelDesc1.Size = New System.Drawing.Size(180, 13)
        Me.LabelDesc1.TabIndex = 112
        Me.LabelDesc1.Text = "*hysteresis: +1°C = +0.5°C ; -0.5°C"
        Me.LabelDesc1.Visible = False
        '
        'Label6_termostato
        '
        Me.Label6_termostato.AutoSize = True
        Me.Label6_termostato.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6_termostato.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label6_termostato.Location = New System.Drawing.Point(12, 2)
        Me.Label6_termostato.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6_termostato.Name = "Label6_termostato"
        Me.Label6_termostato.Size = New System.Drawing.Size(151, 21)
        Me.Label6_termostato.TabIndex = 98
        Me.Label6_termostato.Text = "Label6_termostato"
        Me.Label6_termostato.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvancedA
        '
        Me.PanelAdvancedA.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvancedA.BorderThick = 1
        Me.PanelAdvancedA.Controls.Add(Me.Label4)
        Me.PanelAdvancedA.Controls.Add(Me.PanelAdvanced4)
        Me.PanelAdvancedA.Controls.Add(Me.Label9_antigelo)
        Me.PanelAdvancedA.Controls.Add(Me.PanelAdvancedB)
        Me.PanelAdvancedA.Controls.Add(Me.LabelF_antigelo)
        Me.PanelAdvancedA.Location = New System.Drawing.Point(316, 32)
        Me.PanelAdvancedA.Name = "PanelAdvancedA"
        Me.PanelAdvancedA.Size = New System.Drawing.Size(301, 87)
        Me.PanelAdvancedA.TabIndex = 69
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(180, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Hysteresis"
        Me.Label4.Visible = False
        '
        'PanelAdvanced4
        '
        Me.PanelAdvanced4.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced4.BorderThick = 1
        Me.PanelAdvanced4.Controls.Add(Me.NumericHyst2)
        Me.PanelAdvanced4.Controls.Add(Me.Label6)
        Me.PanelAdvanced4.Location = New System.Drawing.Point(183, 42)
        Me.PanelAdvanced4.Name = "PanelAdvanced4"
        Me.PanelAdvanced4.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvanced4.Size = New System.Drawing.Size(113, 37)
        Me.PanelAdvanced4.TabIndex = 113
        Me.PanelAdvanced4.Visible = False
        '
        'NumericHyst2
        '
        Me.NumericHyst2.BackColor = System.Drawing.Color.White
        Me.NumericHyst2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericHyst2.DecimalPlaces = 1
        Me.NumericHyst2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NumericHyst2.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.NumericHyst2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Location = New System.Drawing.Point(3, 3)
        Me.NumericHyst2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericHyst2.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Name = "NumericHyst2"
        Me.NumericHyst2.ReadOnly = True
        Me.NumericHyst2.Size = New System.Drawing.Size(77, 31)
        Me.NumericHyst2.TabIndex = 110
        Me.NumericHyst2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericHyst2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericHyst2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 31)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "°C"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9_antigelo
        '
        Me.Label9_antigelo.AutoSize = True
        Me.Label9_antigelo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9_antigelo.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label9_antigelo.Location = New System.Drawing.Point(7, 5)
        Me.Label9_antigelo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9_antigelo.Name = "Label9_antigelo"
        Me.Label9_antigelo.Size = New System.Drawing.Size(89, 13)
        Me.Label9_antigelo.TabIndex = 98
        Me.Label9_antigelo.Text = "Label9_antigelo"
        Me.Label9_antigelo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvancedB
        '
        Me.PanelAdvancedB.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvancedB.BorderThick = 1
        Me.PanelAdvancedB.Controls.Add(Me.NumericUpDown4_antigelo)
        Me.PanelAdvancedB.Controls.Add(Me.LabelD)
        Me.PanelAdvancedB.Location = New System.Drawing.Point(13, 42)
        Me.PanelAdvancedB.Name = "PanelAdvancedB"
        Me.PanelAdvancedB.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelAdvancedB.Size = New System.Drawing.Size(113, 37)
        Me.PanelAdvancedB.TabIndex = 109
        '
        'NumericUpDown4_antigelo
        '
        Me.NumericUpDown4_antigelo.BackColor = System.Drawing.Color.White
        Me.NumericUpDown4_antigelo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown4_antigelo.Dock = System.Windows.Forms.DockStyle.Left
        Me.NumericUpDown4_antigelo.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown4_antigelo.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4_antigelo.Location = New System.Drawing.Point(3, 3)
        Me.NumericUpDown4_antigelo.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.NumericUpDown4_antigelo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4_antigelo.Name = "NumericUpDown4_antigelo"
        Me.NumericUpDown4_antigelo.ReadOnly = True
        Me.NumericUpDown4_antigelo.Size = New System.Drawing.Size(76, 31)
        Me.NumericUpDown4_antigelo.TabIndex = 11
        Me.NumericUpDown4_antigelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4_antigelo.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown4_antigelo.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelD
        '
        Me.LabelD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelD.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelD.ForeColor = System.Drawing.Color.Black
        Me.LabelD.Location = New System.Drawing.Point(3, 3)
        Me.LabelD.Name = "LabelD"
        Me.LabelD.Size = New System.Drawing.Size(107, 31)
        Me.LabelD.TabIndex = 6
        Me.LabelD.Text = "°C"
        Me.LabelD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelF_antigelo
        '
        Me.LabelF_antigelo.AutoSize = True
        Me.LabelF_antigelo.Location = New System.Drawing.Point(8, 23)
        Me.LabelF_antigelo.Name = "LabelF_antigelo"
        Me.LabelF_antigelo.Size = New System.Drawing.Size(88, 13)
        Me.LabelF_antigelo.TabIndex = 13
        Me.LabelF_antigelo.Text = "LabelF_antigelo"
        '
        'PanelAdvancedC
        '
        Me.PanelAdvancedC.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvancedC.BorderThick = 1
        Me.PanelAdvancedC.Controls.Add(Me.LabelA_notifica)
        Me.PanelAdvancedC.Controls.Add(Me.LabelI_testo_antigelo)
        Me.PanelAdvancedC.Controls.Add(Me.Textbox1_smsnotifica)
        Me.PanelAdvancedC.Location = New System.Drawing.Point(316, 125)
        Me.PanelAdvancedC.Name = "PanelAdvancedC"
        Me.PanelAdvancedC.Size = New System.Drawing.Size(301, 129)
        Me.PanelAdvancedC.TabIndex = 70
        '
        'LabelA_notifica
        '
        Me.LabelA_notifica.AutoSize = True
        Me.LabelA_notifica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelA_notifica.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelA_notifica.Location = New System.Drawing.Point(7, 5)
        Me.LabelA_notifica.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelA_notifica.Name = "LabelA_notifica"
        Me.LabelA_notifica.Size = New System.Drawing.Size(97, 15)
        Me.LabelA_notifica.TabIndex = 109
        Me.LabelA_notifica.Text = "Label10_notifica"
        Me.LabelA_notifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelI_testo_antigelo
        '
        Me.LabelI_testo_antigelo.AutoSize = True
        Me.LabelI_testo_antigelo.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LabelI_testo_antigelo.Location = New System.Drawing.Point(8, 23)
        Me.LabelI_testo_antigelo.Name = "LabelI_testo_antigelo"
        Me.LabelI_testo_antigelo.Size = New System.Drawing.Size(116, 13)
        Me.LabelI_testo_antigelo.TabIndex = 69
        Me.LabelI_testo_antigelo.Text = "LabelI_testo_antigelo"
        '
        'Textbox1_smsnotifica
        '
        Me.Textbox1_smsnotifica.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Textbox1_smsnotifica.Location = New System.Drawing.Point(10, 40)
        Me.Textbox1_smsnotifica.MaxLength = 60
        Me.Textbox1_smsnotifica.Multiline = True
        Me.Textbox1_smsnotifica.Name = "Textbox1_smsnotifica"
        Me.Textbox1_smsnotifica.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Textbox1_smsnotifica.Size = New System.Drawing.Size(286, 70)
        Me.Textbox1_smsnotifica.TabIndex = 68
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.DarkOrange
        Me.AdvancedPanel1.BorderThick = 1
        Me.AdvancedPanel1.Controls.Add(Me.Label7)
        Me.AdvancedPanel1.Controls.Add(Me.PictureBox1)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(105, 213)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.AdvancedPanel1.Size = New System.Drawing.Size(412, 91)
        Me.AdvancedPanel1.TabIndex = 111
        Me.AdvancedPanel1.Visible = False
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label7.Location = New System.Drawing.Point(35, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(374, 85)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.Butlers.My.Resources.Resources._error
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PannelloTemperatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CausesValidation = False
        Me.Controls.Add(Me.AdvancedPanel1)
        Me.Controls.Add(Me.Panel1_temperatura)
        Me.Controls.Add(Me.Panel2_termostato)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloTemperatura"
        Me.Size = New System.Drawing.Size(622, 437)
        Me.Panel1_temperatura.ResumeLayout(False)
        Me.PanelAdvanced5_sensext.ResumeLayout(False)
        Me.PanelAdvanced5_sensext.PerformLayout()
        CType(Me.NumericUpDown2_calib_ext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced4_sensint.ResumeLayout(False)
        Me.PanelAdvanced4_sensint.PerformLayout()
        CType(Me.NumericUpDown1_calib_int, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced3_taratura.ResumeLayout(False)
        Me.PanelAdvanced3_taratura.PerformLayout()
        Me.PanelAdvanced7_pilota.ResumeLayout(False)
        Me.PanelAdvanced7_pilota.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        Me.Panel2_termostato.ResumeLayout(False)
        Me.PanelAdvancedD.ResumeLayout(False)
        Me.PanelAdvancedD.PerformLayout()
        Me.PanelAdvanced8.ResumeLayout(False)
        Me.PanelAdvanced8.PerformLayout()
        Me.PanelAdvanced3.ResumeLayout(False)
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced9.ResumeLayout(False)
        CType(Me.NumericUpDown3_auto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvanced6.ResumeLayout(False)
        Me.PanelAdvanced6.PerformLayout()
        Me.PanelAdvancedA.ResumeLayout(False)
        Me.PanelAdvancedA.PerformLayout()
        Me.PanelAdvanced4.ResumeLayout(False)
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvancedB.ResumeLayout(False)
        CType(Me.NumericUpDown4_antigelo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvancedC.ResumeLayout(False)
        Me.PanelAdvancedC.PerformLayout()
        Me.AdvancedPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents NumericHyst1 As NoWheelNumericUpDown
    Private WithEvents LabelHyst1 As System.Windows.Forms.Label
    Private WithEvents LabelDesc1 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents NumericHyst2 As NoWheelNumericUpDown
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Panel1_temperatura As System.Windows.Forms.Panel
    Private WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Private WithEvents Label1_temperatura As System.Windows.Forms.Label
    Private WithEvents Label5_sensore_est As System.Windows.Forms.Label
    Private WithEvents Label4_sensore_int As System.Windows.Forms.Label
    Private WithEvents NumericUpDown1_calib_int As NoWheelNumericUpDown
    Private WithEvents Panel2_termostato As System.Windows.Forms.Panel
    Private WithEvents PanelAdvanced8 As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced9 As Butlers.AdvancedPanel
    Private WithEvents NumericUpDown3_auto As NoWheelNumericUpDown
    Private WithEvents LabelC As System.Windows.Forms.Label
    Private WithEvents CheckBox4_automatico As System.Windows.Forms.CheckBox
    Private WithEvents LabelE_automatico As System.Windows.Forms.Label
    Private WithEvents PanelAdvanced6 As Butlers.AdvancedPanel
    Private WithEvents Label6_termostato As System.Windows.Forms.Label
    Private WithEvents PanelAdvancedC As Butlers.AdvancedPanel
    Private WithEvents LabelI_testo_antigelo As System.Windows.Forms.Label
    Private WithEvents Textbox1_smsnotifica As SmsTextbox
    Private WithEvents CheckBox6_notifica As System.Windows.Forms.CheckBox
    Private WithEvents PanelAdvancedA As Butlers.AdvancedPanel
    Private WithEvents PanelAdvancedB As Butlers.AdvancedPanel
    Private WithEvents NumericUpDown4_antigelo As NoWheelNumericUpDown
    Private WithEvents LabelD As System.Windows.Forms.Label
    Private WithEvents LabelF_antigelo As System.Windows.Forms.Label
    Private WithEvents CheckBox5_antigelo As System.Windows.Forms.CheckBox
    Private WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Private WithEvents Label2_stato_temperatura As System.Windows.Forms.Label
    Private WithEvents PanelAdvanced7_pilota As Butlers.AdvancedPanel
    Private WithEvents Label7_termosensor As System.Windows.Forms.Label
    Private WithEvents PanelAdvancedD As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced5_sensext As Butlers.AdvancedPanel
    Private WithEvents NumericUpDown2_calib_ext As NoWheelNumericUpDown
    Private WithEvents LabelH_sens_ext As System.Windows.Forms.Label
    Private WithEvents PanelAdvanced4_sensint As Butlers.AdvancedPanel
    Private WithEvents PanelAdvanced3_taratura As Butlers.AdvancedPanel
    Private WithEvents Label3_Taratura As System.Windows.Forms.Label
    Private WithEvents LabelG_sens_int As System.Windows.Forms.Label
    Private WithEvents LabelB_termostato_stato As System.Windows.Forms.Label
    Private WithEvents Label8_automatico As System.Windows.Forms.Label
    Private WithEvents Label9_antigelo As System.Windows.Forms.Label
    Private WithEvents LabelA_notifica As System.Windows.Forms.Label
    Private WithEvents RadioButton1 As RadioButton
    Private WithEvents RadioButton2 As RadioButton
    Private WithEvents CheckBox2_sensore_ext As CheckBox
    Private WithEvents CheckBox1_sensoreint As CheckBox
    Private WithEvents CheckBox3_taratura As CheckBox
    Private WithEvents TableLayoutPanel2 As TableLayoutPanel
    Private WithEvents TableLayoutPanel3 As TableLayoutPanel
    Private WithEvents PanelAdvanced3 As AdvancedPanel
    Private WithEvents PanelAdvanced4 As AdvancedPanel
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Friend WithEvents AdvancedPanel1 As AdvancedPanel
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
