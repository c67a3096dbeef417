<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloStato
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelModel = New System.Windows.Forms.Label()
        Me.LabelModelValue = New System.Windows.Forms.Label()
        Me.LabelHwVersion = New System.Windows.Forms.Label()
        Me.LabelHwVersionValue = New System.Windows.Forms.Label()
        Me.LabelFwVersion = New System.Windows.Forms.Label()
        Me.LabelFwVersionValue = New System.Windows.Forms.Label()
        Me.LabelImei = New System.Windows.Forms.Label()
        Me.LabelImeiValue = New System.Windows.Forms.Label()
        Me.LabelImsi = New System.Windows.Forms.Label()
        Me.LabelImsiValue = New System.Windows.Forms.Label()
        Me.LabelOperator = New System.Windows.Forms.Label()
        Me.LabelOperatorValue = New System.Windows.Forms.Label()
        Me.LabelSignal = New System.Windows.Forms.Label()
        Me.LabelSignalValue = New System.Windows.Forms.Label()
        Me.LabelService = New System.Windows.Forms.Label()
        Me.LabelServiceValue = New System.Windows.Forms.Label()
        Me.LabelRoaming = New System.Windows.Forms.Label()
        Me.LabelRoamingValue = New System.Windows.Forms.Label()
        Me.LabelSim = New System.Windows.Forms.Label()
        Me.LabelSimValue = New System.Windows.Forms.Label()
        Me.LabelModem = New System.Windows.Forms.Label()
        Me.LabelModemValue = New System.Windows.Forms.Label()
        Me.LabelBattery = New System.Windows.Forms.Label()
        Me.LabelBatteryValue = New System.Windows.Forms.Label()
        Me.LabelCredit = New System.Windows.Forms.Label()
        Me.LabelCreditValue = New System.Windows.Forms.Label()
        Me.LabelInput1 = New System.Windows.Forms.Label()
        Me.LabelInput1Value = New System.Windows.Forms.Label()
        Me.LabelInput2 = New System.Windows.Forms.Label()
        Me.LabelInput2Value = New System.Windows.Forms.Label()
        Me.LabelOutput = New System.Windows.Forms.Label()
        Me.LabelOutputValue = New System.Windows.Forms.Label()
        Me.LabelButton = New System.Windows.Forms.Label()
        Me.LabelButtonValue = New System.Windows.Forms.Label()
        Me.LabelSmsCounter = New System.Windows.Forms.Label()
        Me.LabelSmsCounterValue = New System.Windows.Forms.Label()
        Me.LabelPurchaseDate = New System.Windows.Forms.Label()
        Me.LabelPurchaseDateValue = New System.Windows.Forms.Label()
        Me.LabelSmsCenter = New System.Windows.Forms.Label()
        Me.LabelSmsCenterValue = New System.Windows.Forms.Label()
        Me.PanelAdvanced2 = New Butlers.AdvancedPanel()
        Me.LabelTitle2 = New System.Windows.Forms.Label()
        Me.ListBoxDebug = New System.Windows.Forms.ListBox()
        Me.Panel11.SuspendLayout()
        Me.PanelAdvanced16.SuspendLayout()
        Me.PanelAdvanced1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.Panel11.Size = New System.Drawing.Size(624, 448)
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
        Me.PanelAdvanced16.Size = New System.Drawing.Size(624, 26)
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
        Me.LabelMain.Size = New System.Drawing.Size(600, 21)
        Me.LabelMain.TabIndex = 0
        Me.LabelMain.Text = "STATUS"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced1
        '
        Me.PanelAdvanced1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced1.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced1.BorderThick = 1
        Me.PanelAdvanced1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelAdvanced1.Controls.Add(Me.LabelTitle1)
        Me.PanelAdvanced1.Location = New System.Drawing.Point(0, 29)
        Me.PanelAdvanced1.Name = "PanelAdvanced1"
        Me.PanelAdvanced1.Size = New System.Drawing.Size(330, 419)
        Me.PanelAdvanced1.TabIndex = 1
        '
        'LabelTitle1
        '
        Me.LabelTitle1.AutoSize = True
        Me.LabelTitle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle1.Location = New System.Drawing.Point(5, 7)
        Me.LabelTitle1.Name = "LabelTitle1"
        Me.LabelTitle1.Size = New System.Drawing.Size(68, 13)
        Me.LabelTitle1.TabIndex = 0
        Me.LabelTitle1.Text = "Unit status"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelModel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelModelValue, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelHwVersion, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelHwVersionValue, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFwVersion, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFwVersionValue, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelImei, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelImeiValue, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelImsi, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelImsiValue, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelOperator, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelOperatorValue, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSignal, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSignalValue, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelService, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelServiceValue, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelRoaming, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelRoamingValue, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSim, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSimValue, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelModem, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelModemValue, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBattery, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBatteryValue, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCredit, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCreditValue, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelInput1, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelInput1Value, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelInput2, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelInput2Value, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelOutput, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelOutputValue, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelButton, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelButtonValue, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSmsCounter, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSmsCounterValue, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPurchaseDate, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPurchaseDateValue, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSmsCenter, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSmsCenterValue, 1, 19)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 28)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 20
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(314, 380)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'LabelModel
        '
        Me.LabelModel.AutoEllipsis = True
        Me.LabelModel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelModel.Location = New System.Drawing.Point(3, 0)
        Me.LabelModel.Name = "LabelModel"
        Me.LabelModel.Size = New System.Drawing.Size(114, 19)
        Me.LabelModel.TabIndex = 0
        Me.LabelModel.Text = "Model"
        Me.LabelModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelModelValue
        '
        Me.LabelModelValue.AutoEllipsis = True
        Me.LabelModelValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelModelValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModelValue.Location = New System.Drawing.Point(123, 0)
        Me.LabelModelValue.Name = "LabelModelValue"
        Me.LabelModelValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelModelValue.TabIndex = 1
        Me.LabelModelValue.Text = ""
        Me.LabelModelValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelHwVersion
        '
        Me.LabelHwVersion.AutoEllipsis = True
        Me.LabelHwVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHwVersion.Location = New System.Drawing.Point(3, 19)
        Me.LabelHwVersion.Name = "LabelHwVersion"
        Me.LabelHwVersion.Size = New System.Drawing.Size(114, 19)
        Me.LabelHwVersion.TabIndex = 2
        Me.LabelHwVersion.Text = "Hardware version"
        Me.LabelHwVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelHwVersionValue
        '
        Me.LabelHwVersionValue.AutoEllipsis = True
        Me.LabelHwVersionValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHwVersionValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHwVersionValue.Location = New System.Drawing.Point(123, 19)
        Me.LabelHwVersionValue.Name = "LabelHwVersionValue"
        Me.LabelHwVersionValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelHwVersionValue.TabIndex = 3
        Me.LabelHwVersionValue.Text = ""
        Me.LabelHwVersionValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFwVersion
        '
        Me.LabelFwVersion.AutoEllipsis = True
        Me.LabelFwVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFwVersion.Location = New System.Drawing.Point(3, 38)
        Me.LabelFwVersion.Name = "LabelFwVersion"
        Me.LabelFwVersion.Size = New System.Drawing.Size(114, 19)
        Me.LabelFwVersion.TabIndex = 4
        Me.LabelFwVersion.Text = "Firmware version"
        Me.LabelFwVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFwVersionValue
        '
        Me.LabelFwVersionValue.AutoEllipsis = True
        Me.LabelFwVersionValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFwVersionValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFwVersionValue.Location = New System.Drawing.Point(123, 38)
        Me.LabelFwVersionValue.Name = "LabelFwVersionValue"
        Me.LabelFwVersionValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelFwVersionValue.TabIndex = 5
        Me.LabelFwVersionValue.Text = ""
        Me.LabelFwVersionValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImei
        '
        Me.LabelImei.AutoEllipsis = True
        Me.LabelImei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelImei.Location = New System.Drawing.Point(3, 57)
        Me.LabelImei.Name = "LabelImei"
        Me.LabelImei.Size = New System.Drawing.Size(114, 19)
        Me.LabelImei.TabIndex = 6
        Me.LabelImei.Text = "IMEI"
        Me.LabelImei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImeiValue
        '
        Me.LabelImeiValue.AutoEllipsis = True
        Me.LabelImeiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelImeiValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelImeiValue.Location = New System.Drawing.Point(123, 57)
        Me.LabelImeiValue.Name = "LabelImeiValue"
        Me.LabelImeiValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelImeiValue.TabIndex = 7
        Me.LabelImeiValue.Text = ""
        Me.LabelImeiValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImsi
        '
        Me.LabelImsi.AutoEllipsis = True
        Me.LabelImsi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelImsi.Location = New System.Drawing.Point(3, 76)
        Me.LabelImsi.Name = "LabelImsi"
        Me.LabelImsi.Size = New System.Drawing.Size(114, 19)
        Me.LabelImsi.TabIndex = 8
        Me.LabelImsi.Text = "IMSI"
        Me.LabelImsi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImsiValue
        '
        Me.LabelImsiValue.AutoEllipsis = True
        Me.LabelImsiValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelImsiValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelImsiValue.Location = New System.Drawing.Point(123, 76)
        Me.LabelImsiValue.Name = "LabelImsiValue"
        Me.LabelImsiValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelImsiValue.TabIndex = 9
        Me.LabelImsiValue.Text = ""
        Me.LabelImsiValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOperator
        '
        Me.LabelOperator.AutoEllipsis = True
        Me.LabelOperator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOperator.Location = New System.Drawing.Point(3, 95)
        Me.LabelOperator.Name = "LabelOperator"
        Me.LabelOperator.Size = New System.Drawing.Size(114, 19)
        Me.LabelOperator.TabIndex = 10
        Me.LabelOperator.Text = "Operator"
        Me.LabelOperator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOperatorValue
        '
        Me.LabelOperatorValue.AutoEllipsis = True
        Me.LabelOperatorValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOperatorValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOperatorValue.Location = New System.Drawing.Point(123, 95)
        Me.LabelOperatorValue.Name = "LabelOperatorValue"
        Me.LabelOperatorValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelOperatorValue.TabIndex = 11
        Me.LabelOperatorValue.Text = ""
        Me.LabelOperatorValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSignal
        '
        Me.LabelSignal.AutoEllipsis = True
        Me.LabelSignal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSignal.Location = New System.Drawing.Point(3, 114)
        Me.LabelSignal.Name = "LabelSignal"
        Me.LabelSignal.Size = New System.Drawing.Size(114, 19)
        Me.LabelSignal.TabIndex = 12
        Me.LabelSignal.Text = "Signal"
        Me.LabelSignal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSignalValue
        '
        Me.LabelSignalValue.AutoEllipsis = True
        Me.LabelSignalValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSignalValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSignalValue.Location = New System.Drawing.Point(123, 114)
        Me.LabelSignalValue.Name = "LabelSignalValue"
        Me.LabelSignalValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelSignalValue.TabIndex = 13
        Me.LabelSignalValue.Text = ""
        Me.LabelSignalValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelService
        '
        Me.LabelService.AutoEllipsis = True
        Me.LabelService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelService.Location = New System.Drawing.Point(3, 133)
        Me.LabelService.Name = "LabelService"
        Me.LabelService.Size = New System.Drawing.Size(114, 19)
        Me.LabelService.TabIndex = 14
        Me.LabelService.Text = "Service"
        Me.LabelService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelServiceValue
        '
        Me.LabelServiceValue.AutoEllipsis = True
        Me.LabelServiceValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelServiceValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelServiceValue.Location = New System.Drawing.Point(123, 133)
        Me.LabelServiceValue.Name = "LabelServiceValue"
        Me.LabelServiceValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelServiceValue.TabIndex = 15
        Me.LabelServiceValue.Text = ""
        Me.LabelServiceValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRoaming
        '
        Me.LabelRoaming.AutoEllipsis = True
        Me.LabelRoaming.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRoaming.Location = New System.Drawing.Point(3, 152)
        Me.LabelRoaming.Name = "LabelRoaming"
        Me.LabelRoaming.Size = New System.Drawing.Size(114, 19)
        Me.LabelRoaming.TabIndex = 16
        Me.LabelRoaming.Text = "Roaming"
        Me.LabelRoaming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRoamingValue
        '
        Me.LabelRoamingValue.AutoEllipsis = True
        Me.LabelRoamingValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRoamingValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRoamingValue.Location = New System.Drawing.Point(123, 152)
        Me.LabelRoamingValue.Name = "LabelRoamingValue"
        Me.LabelRoamingValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelRoamingValue.TabIndex = 17
        Me.LabelRoamingValue.Text = ""
        Me.LabelRoamingValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSim
        '
        Me.LabelSim.AutoEllipsis = True
        Me.LabelSim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSim.Location = New System.Drawing.Point(3, 171)
        Me.LabelSim.Name = "LabelSim"
        Me.LabelSim.Size = New System.Drawing.Size(114, 19)
        Me.LabelSim.TabIndex = 18
        Me.LabelSim.Text = "SIM present"
        Me.LabelSim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSimValue
        '
        Me.LabelSimValue.AutoEllipsis = True
        Me.LabelSimValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSimValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSimValue.Location = New System.Drawing.Point(123, 171)
        Me.LabelSimValue.Name = "LabelSimValue"
        Me.LabelSimValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelSimValue.TabIndex = 19
        Me.LabelSimValue.Text = ""
        Me.LabelSimValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelModem
        '
        Me.LabelModem.AutoEllipsis = True
        Me.LabelModem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelModem.Location = New System.Drawing.Point(3, 190)
        Me.LabelModem.Name = "LabelModem"
        Me.LabelModem.Size = New System.Drawing.Size(114, 19)
        Me.LabelModem.TabIndex = 20
        Me.LabelModem.Text = "Modem ready"
        Me.LabelModem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelModemValue
        '
        Me.LabelModemValue.AutoEllipsis = True
        Me.LabelModemValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelModemValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModemValue.Location = New System.Drawing.Point(123, 190)
        Me.LabelModemValue.Name = "LabelModemValue"
        Me.LabelModemValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelModemValue.TabIndex = 21
        Me.LabelModemValue.Text = ""
        Me.LabelModemValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBattery
        '
        Me.LabelBattery.AutoEllipsis = True
        Me.LabelBattery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBattery.Location = New System.Drawing.Point(3, 209)
        Me.LabelBattery.Name = "LabelBattery"
        Me.LabelBattery.Size = New System.Drawing.Size(114, 19)
        Me.LabelBattery.TabIndex = 22
        Me.LabelBattery.Text = "Battery"
        Me.LabelBattery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBatteryValue
        '
        Me.LabelBatteryValue.AutoEllipsis = True
        Me.LabelBatteryValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBatteryValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBatteryValue.Location = New System.Drawing.Point(123, 209)
        Me.LabelBatteryValue.Name = "LabelBatteryValue"
        Me.LabelBatteryValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelBatteryValue.TabIndex = 23
        Me.LabelBatteryValue.Text = ""
        Me.LabelBatteryValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCredit
        '
        Me.LabelCredit.AutoEllipsis = True
        Me.LabelCredit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCredit.Location = New System.Drawing.Point(3, 228)
        Me.LabelCredit.Name = "LabelCredit"
        Me.LabelCredit.Size = New System.Drawing.Size(114, 19)
        Me.LabelCredit.TabIndex = 24
        Me.LabelCredit.Text = "Credit"
        Me.LabelCredit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCreditValue
        '
        Me.LabelCreditValue.AutoEllipsis = True
        Me.LabelCreditValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCreditValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCreditValue.Location = New System.Drawing.Point(123, 228)
        Me.LabelCreditValue.Name = "LabelCreditValue"
        Me.LabelCreditValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelCreditValue.TabIndex = 25
        Me.LabelCreditValue.Text = ""
        Me.LabelCreditValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInput1
        '
        Me.LabelInput1.AutoEllipsis = True
        Me.LabelInput1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelInput1.Location = New System.Drawing.Point(3, 247)
        Me.LabelInput1.Name = "LabelInput1"
        Me.LabelInput1.Size = New System.Drawing.Size(114, 19)
        Me.LabelInput1.TabIndex = 26
        Me.LabelInput1.Text = "Input 1"
        Me.LabelInput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInput1Value
        '
        Me.LabelInput1Value.AutoEllipsis = True
        Me.LabelInput1Value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelInput1Value.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput1Value.Location = New System.Drawing.Point(123, 247)
        Me.LabelInput1Value.Name = "LabelInput1Value"
        Me.LabelInput1Value.Size = New System.Drawing.Size(188, 19)
        Me.LabelInput1Value.TabIndex = 27
        Me.LabelInput1Value.Text = ""
        Me.LabelInput1Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInput2
        '
        Me.LabelInput2.AutoEllipsis = True
        Me.LabelInput2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelInput2.Location = New System.Drawing.Point(3, 266)
        Me.LabelInput2.Name = "LabelInput2"
        Me.LabelInput2.Size = New System.Drawing.Size(114, 19)
        Me.LabelInput2.TabIndex = 28
        Me.LabelInput2.Text = "Input 2"
        Me.LabelInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInput2Value
        '
        Me.LabelInput2Value.AutoEllipsis = True
        Me.LabelInput2Value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelInput2Value.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput2Value.Location = New System.Drawing.Point(123, 266)
        Me.LabelInput2Value.Name = "LabelInput2Value"
        Me.LabelInput2Value.Size = New System.Drawing.Size(188, 19)
        Me.LabelInput2Value.TabIndex = 29
        Me.LabelInput2Value.Text = ""
        Me.LabelInput2Value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutput
        '
        Me.LabelOutput.AutoEllipsis = True
        Me.LabelOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOutput.Location = New System.Drawing.Point(3, 285)
        Me.LabelOutput.Name = "LabelOutput"
        Me.LabelOutput.Size = New System.Drawing.Size(114, 19)
        Me.LabelOutput.TabIndex = 30
        Me.LabelOutput.Text = "Output"
        Me.LabelOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputValue
        '
        Me.LabelOutputValue.AutoEllipsis = True
        Me.LabelOutputValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOutputValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputValue.Location = New System.Drawing.Point(123, 285)
        Me.LabelOutputValue.Name = "LabelOutputValue"
        Me.LabelOutputValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelOutputValue.TabIndex = 31
        Me.LabelOutputValue.Text = ""
        Me.LabelOutputValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelButton
        '
        Me.LabelButton.AutoEllipsis = True
        Me.LabelButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelButton.Location = New System.Drawing.Point(3, 304)
        Me.LabelButton.Name = "LabelButton"
        Me.LabelButton.Size = New System.Drawing.Size(114, 19)
        Me.LabelButton.TabIndex = 32
        Me.LabelButton.Text = "Button"
        Me.LabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelButtonValue
        '
        Me.LabelButtonValue.AutoEllipsis = True
        Me.LabelButtonValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelButtonValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelButtonValue.Location = New System.Drawing.Point(123, 304)
        Me.LabelButtonValue.Name = "LabelButtonValue"
        Me.LabelButtonValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelButtonValue.TabIndex = 33
        Me.LabelButtonValue.Text = ""
        Me.LabelButtonValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSmsCounter
        '
        Me.LabelSmsCounter.AutoEllipsis = True
        Me.LabelSmsCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSmsCounter.Location = New System.Drawing.Point(3, 323)
        Me.LabelSmsCounter.Name = "LabelSmsCounter"
        Me.LabelSmsCounter.Size = New System.Drawing.Size(114, 19)
        Me.LabelSmsCounter.TabIndex = 34
        Me.LabelSmsCounter.Text = "SMS counter"
        Me.LabelSmsCounter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSmsCounterValue
        '
        Me.LabelSmsCounterValue.AutoEllipsis = True
        Me.LabelSmsCounterValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSmsCounterValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSmsCounterValue.Location = New System.Drawing.Point(123, 323)
        Me.LabelSmsCounterValue.Name = "LabelSmsCounterValue"
        Me.LabelSmsCounterValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelSmsCounterValue.TabIndex = 35
        Me.LabelSmsCounterValue.Text = ""
        Me.LabelSmsCounterValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPurchaseDate
        '
        Me.LabelPurchaseDate.AutoEllipsis = True
        Me.LabelPurchaseDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPurchaseDate.Location = New System.Drawing.Point(3, 342)
        Me.LabelPurchaseDate.Name = "LabelPurchaseDate"
        Me.LabelPurchaseDate.Size = New System.Drawing.Size(114, 19)
        Me.LabelPurchaseDate.TabIndex = 36
        Me.LabelPurchaseDate.Text = "Purchase date"
        Me.LabelPurchaseDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPurchaseDateValue
        '
        Me.LabelPurchaseDateValue.AutoEllipsis = True
        Me.LabelPurchaseDateValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPurchaseDateValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPurchaseDateValue.Location = New System.Drawing.Point(123, 342)
        Me.LabelPurchaseDateValue.Name = "LabelPurchaseDateValue"
        Me.LabelPurchaseDateValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelPurchaseDateValue.TabIndex = 37
        Me.LabelPurchaseDateValue.Text = ""
        Me.LabelPurchaseDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSmsCenter
        '
        Me.LabelSmsCenter.AutoEllipsis = True
        Me.LabelSmsCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSmsCenter.Location = New System.Drawing.Point(3, 361)
        Me.LabelSmsCenter.Name = "LabelSmsCenter"
        Me.LabelSmsCenter.Size = New System.Drawing.Size(114, 19)
        Me.LabelSmsCenter.TabIndex = 38
        Me.LabelSmsCenter.Text = "SMS centre"
        Me.LabelSmsCenter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSmsCenterValue
        '
        Me.LabelSmsCenterValue.AutoEllipsis = True
        Me.LabelSmsCenterValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSmsCenterValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSmsCenterValue.Location = New System.Drawing.Point(123, 361)
        Me.LabelSmsCenterValue.Name = "LabelSmsCenterValue"
        Me.LabelSmsCenterValue.Size = New System.Drawing.Size(188, 19)
        Me.LabelSmsCenterValue.TabIndex = 39
        Me.LabelSmsCenterValue.Text = ""
        Me.LabelSmsCenterValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelAdvanced2
        '
        Me.PanelAdvanced2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAdvanced2.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced2.BorderThick = 1
        Me.PanelAdvanced2.Controls.Add(Me.ListBoxDebug)
        Me.PanelAdvanced2.Controls.Add(Me.LabelTitle2)
        Me.PanelAdvanced2.Location = New System.Drawing.Point(336, 29)
        Me.PanelAdvanced2.Name = "PanelAdvanced2"
        Me.PanelAdvanced2.Size = New System.Drawing.Size(288, 419)
        Me.PanelAdvanced2.TabIndex = 2
        '
        'LabelTitle2
        '
        Me.LabelTitle2.AutoSize = True
        Me.LabelTitle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelTitle2.Location = New System.Drawing.Point(5, 7)
        Me.LabelTitle2.Name = "LabelTitle2"
        Me.LabelTitle2.Size = New System.Drawing.Size(95, 13)
        Me.LabelTitle2.TabIndex = 0
        Me.LabelTitle2.Text = "Debug messages"
        '
        'ListBoxDebug
        '
        Me.ListBoxDebug.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxDebug.FormattingEnabled = True
        Me.ListBoxDebug.HorizontalScrollbar = True
        Me.ListBoxDebug.IntegralHeight = False
        Me.ListBoxDebug.Location = New System.Drawing.Point(8, 28)
        Me.ListBoxDebug.Name = "ListBoxDebug"
        Me.ListBoxDebug.Size = New System.Drawing.Size(272, 383)
        Me.ListBoxDebug.TabIndex = 1
        '
        'PannelloStato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel11)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloStato"
        Me.Size = New System.Drawing.Size(624, 448)
        Me.Panel11.ResumeLayout(False)
        Me.PanelAdvanced16.ResumeLayout(False)
        Me.PanelAdvanced1.ResumeLayout(False)
        Me.PanelAdvanced1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelAdvanced2.ResumeLayout(False)
        Me.PanelAdvanced2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PanelAdvanced16 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced1 As Butlers.AdvancedPanel
    Friend WithEvents LabelTitle1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelModel As System.Windows.Forms.Label
    Friend WithEvents LabelModelValue As System.Windows.Forms.Label
    Friend WithEvents LabelHwVersion As System.Windows.Forms.Label
    Friend WithEvents LabelHwVersionValue As System.Windows.Forms.Label
    Friend WithEvents LabelFwVersion As System.Windows.Forms.Label
    Friend WithEvents LabelFwVersionValue As System.Windows.Forms.Label
    Friend WithEvents LabelImei As System.Windows.Forms.Label
    Friend WithEvents LabelImeiValue As System.Windows.Forms.Label
    Friend WithEvents LabelImsi As System.Windows.Forms.Label
    Friend WithEvents LabelImsiValue As System.Windows.Forms.Label
    Friend WithEvents LabelOperator As System.Windows.Forms.Label
    Friend WithEvents LabelOperatorValue As System.Windows.Forms.Label
    Friend WithEvents LabelSignal As System.Windows.Forms.Label
    Friend WithEvents LabelSignalValue As System.Windows.Forms.Label
    Friend WithEvents LabelService As System.Windows.Forms.Label
    Friend WithEvents LabelServiceValue As System.Windows.Forms.Label
    Friend WithEvents LabelRoaming As System.Windows.Forms.Label
    Friend WithEvents LabelRoamingValue As System.Windows.Forms.Label
    Friend WithEvents LabelSim As System.Windows.Forms.Label
    Friend WithEvents LabelSimValue As System.Windows.Forms.Label
    Friend WithEvents LabelModem As System.Windows.Forms.Label
    Friend WithEvents LabelModemValue As System.Windows.Forms.Label
    Friend WithEvents LabelBattery As System.Windows.Forms.Label
    Friend WithEvents LabelBatteryValue As System.Windows.Forms.Label
    Friend WithEvents LabelCredit As System.Windows.Forms.Label
    Friend WithEvents LabelCreditValue As System.Windows.Forms.Label
    Friend WithEvents LabelInput1 As System.Windows.Forms.Label
    Friend WithEvents LabelInput1Value As System.Windows.Forms.Label
    Friend WithEvents LabelInput2 As System.Windows.Forms.Label
    Friend WithEvents LabelInput2Value As System.Windows.Forms.Label
    Friend WithEvents LabelOutput As System.Windows.Forms.Label
    Friend WithEvents LabelOutputValue As System.Windows.Forms.Label
    Friend WithEvents LabelButton As System.Windows.Forms.Label
    Friend WithEvents LabelButtonValue As System.Windows.Forms.Label
    Friend WithEvents LabelSmsCounter As System.Windows.Forms.Label
    Friend WithEvents LabelSmsCounterValue As System.Windows.Forms.Label
    Friend WithEvents LabelPurchaseDate As System.Windows.Forms.Label
    Friend WithEvents LabelPurchaseDateValue As System.Windows.Forms.Label
    Friend WithEvents LabelSmsCenter As System.Windows.Forms.Label
    Friend WithEvents LabelSmsCenterValue As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced2 As Butlers.AdvancedPanel
    Friend WithEvents LabelTitle2 As System.Windows.Forms.Label
    Friend WithEvents ListBoxDebug As System.Windows.Forms.ListBox

End Class
