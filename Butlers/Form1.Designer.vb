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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1_FILE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2_STAMPA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3_ESCI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4_TOOLS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5_LINGUA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemFr = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemIt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6_FWUPD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7_HELP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8_MANUALE = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSB12TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSBM21TABToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9_UPDATE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemA_ABOUT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PannelloProgressbar = New System.Windows.Forms.Panel()
        Me.PanelPrincipale = New System.Windows.Forms.Panel()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PannelloStato1 = New Butlers.PannelloStato()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PannelloAmministratori = New Butlers.PannelloAmministratori()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PannelloTemperatura1 = New Butlers.PannelloTemperatura()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PannelloSoglie1 = New Butlers.PannelloSoglie()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PannelloRing1 = New Butlers.PannelloRing()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PannelloIngressi1 = New Butlers.PannelloIngressi()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.labelfactory = New System.Windows.Forms.Label()
        Me.labelreset = New System.Windows.Forms.Label()
        Me.labelsave = New System.Windows.Forms.Label()
        Me.ButtonFactory = New System.Windows.Forms.Button()
        Me.labeload = New System.Windows.Forms.Label()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.PanelAdvanced14 = New Butlers.AdvancedPanel()
        Me.boxTools = New System.Windows.Forms.Label()
        Me.PannelloCredito1 = New Butlers.PannelloCredito()
        Me.PannelloSim1 = New Butlers.PannelloSim()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PannelloPulsanti = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ImageButton7 = New Butlers.ImageButton()
        Me.ImageButton6 = New Butlers.ImageButton()
        Me.ImageButton5 = New Butlers.ImageButton()
        Me.ImageButton4 = New Butlers.ImageButton()
        Me.ImageButton3 = New Butlers.ImageButton()
        Me.ImageButton2 = New Butlers.ImageButton()
        Me.ImageButton1 = New Butlers.ImageButton()
        Me.PannelloComandi = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ImageButton9_Scrivi = New Butlers.ImageButton()
        Me.ImageButton8_Leggi = New Butlers.ImageButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.PannelloProgressbar.SuspendLayout()
        Me.PanelPrincipale.SuspendLayout()
        Me.AdvancedPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelAdvanced14.SuspendLayout()
        Me.PannelloPulsanti.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PannelloComandi.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1_FILE, Me.ToolStripMenuItem4_TOOLS, Me.ToolStripMenuItem7_HELP})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(794, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1_FILE
        '
        Me.ToolStripMenuItem1_FILE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2_STAMPA, Me.ToolStripSeparator1, Me.ToolStripMenuItem3_ESCI})
        Me.ToolStripMenuItem1_FILE.Name = "ToolStripMenuItem1_FILE"
        Me.ToolStripMenuItem1_FILE.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1_FILE.Text = "&File"
        '
        'ToolStripMenuItem2_STAMPA
        '
        Me.ToolStripMenuItem2_STAMPA.Image = CType(resources.GetObject("ToolStripMenuItem2_STAMPA.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2_STAMPA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem2_STAMPA.Name = "ToolStripMenuItem2_STAMPA"
        Me.ToolStripMenuItem2_STAMPA.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2_STAMPA.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem2_STAMPA.Text = "&Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(137, 6)
        '
        'ToolStripMenuItem3_ESCI
        '
        Me.ToolStripMenuItem3_ESCI.Name = "ToolStripMenuItem3_ESCI"
        Me.ToolStripMenuItem3_ESCI.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem3_ESCI.Text = "E&xit"
        '
        'ToolStripMenuItem4_TOOLS
        '
        Me.ToolStripMenuItem4_TOOLS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5_LINGUA, Me.ToolStripMenuItem6_FWUPD})
        Me.ToolStripMenuItem4_TOOLS.Name = "ToolStripMenuItem4_TOOLS"
        Me.ToolStripMenuItem4_TOOLS.Size = New System.Drawing.Size(48, 20)
        Me.ToolStripMenuItem4_TOOLS.Text = "&Tools"
        '
        'ToolStripMenuItem5_LINGUA
        '
        Me.ToolStripMenuItem5_LINGUA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDe, Me.ToolStripMenuItemFr, Me.ToolStripMenuItemEn, Me.ToolStripMenuItemIt})
        Me.ToolStripMenuItem5_LINGUA.Image = My.Resources.Resources.locate
        Me.ToolStripMenuItem5_LINGUA.Name = "ToolStripMenuItem5_LINGUA"
        Me.ToolStripMenuItem5_LINGUA.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem5_LINGUA.Text = "&Languages"
        '
        'ToolStripMenuItemDe
        '
        Me.ToolStripMenuItemDe.Image = My.Resources.Resources.Germany_Flag_icon
        Me.ToolStripMenuItemDe.Name = "ToolStripMenuItemDe"
        Me.ToolStripMenuItemDe.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemDe.Text = "Deutsch"
        '
        'ToolStripMenuItemFr
        '
        Me.ToolStripMenuItemFr.Image = My.Resources.Resources.France_Flag_icon
        Me.ToolStripMenuItemFr.Name = "ToolStripMenuItemFr"
        Me.ToolStripMenuItemFr.ShowShortcutKeys = False
        Me.ToolStripMenuItemFr.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemFr.Text = "Français"
        '
        'ToolStripMenuItemEn
        '
        Me.ToolStripMenuItemEn.Image = My.Resources.Resources.United_Kingdom_flag_icon
        Me.ToolStripMenuItemEn.Name = "ToolStripMenuItemEn"
        Me.ToolStripMenuItemEn.ShowShortcutKeys = False
        Me.ToolStripMenuItemEn.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemEn.Text = "English"
        '
        'ToolStripMenuItemIt
        '
        Me.ToolStripMenuItemIt.Checked = True
        Me.ToolStripMenuItemIt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItemIt.Image = My.Resources.Resources.Italy_Flag_icon
        Me.ToolStripMenuItemIt.Name = "ToolStripMenuItemIt"
        Me.ToolStripMenuItemIt.ShowShortcutKeys = False
        Me.ToolStripMenuItemIt.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemIt.Text = "Italiano"
        '
        'ToolStripMenuItem6_FWUPD
        '
        Me.ToolStripMenuItem6_FWUPD.Enabled = False
        Me.ToolStripMenuItem6_FWUPD.Name = "ToolStripMenuItem6_FWUPD"
        Me.ToolStripMenuItem6_FWUPD.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem6_FWUPD.Text = "Firmware update"
        '
        'ToolStripMenuItem7_HELP
        '
        Me.ToolStripMenuItem7_HELP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8_MANUALE, Me.ToolStripSeparator2, Me.ToolStripMenuItem9_UPDATE, Me.ToolStripMenuItemA_ABOUT})
        Me.ToolStripMenuItem7_HELP.Name = "ToolStripMenuItem7_HELP"
        Me.ToolStripMenuItem7_HELP.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem7_HELP.Text = "&Help"
        '
        'ToolStripMenuItem8_MANUALE
        '
        Me.ToolStripMenuItem8_MANUALE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSB12TToolStripMenuItem, Me.SMSBM21TABToolStripMenuItem})
        Me.ToolStripMenuItem8_MANUALE.Name = "ToolStripMenuItem8_MANUALE"
        Me.ToolStripMenuItem8_MANUALE.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem8_MANUALE.Text = "&Contents"
        '
        'SMSB12TToolStripMenuItem
        '
        Me.SMSB12TToolStripMenuItem.Name = "SMSB12TToolStripMenuItem"
        Me.SMSB12TToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SMSB12TToolStripMenuItem.Text = "SMSB12T"
        '
        'SMSBM21TABToolStripMenuItem
        '
        Me.SMSBM21TABToolStripMenuItem.Name = "SMSBM21TABToolStripMenuItem"
        Me.SMSBM21TABToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SMSBM21TABToolStripMenuItem.Text = "SMSB-M21T-AB"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ToolStripMenuItem9_UPDATE
        '
        Me.ToolStripMenuItem9_UPDATE.Name = "ToolStripMenuItem9_UPDATE"
        Me.ToolStripMenuItem9_UPDATE.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem9_UPDATE.Text = "Check for Updates"
        Me.ToolStripMenuItem9_UPDATE.Visible = False
        '
        'ToolStripMenuItemA_ABOUT
        '
        Me.ToolStripMenuItemA_ABOUT.Name = "ToolStripMenuItemA_ABOUT"
        Me.ToolStripMenuItemA_ABOUT.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItemA_ABOUT.Text = "&About..."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 7)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(778, 18)
        Me.ProgressBar1.TabIndex = 48
        '
        'PannelloProgressbar
        '
        Me.PannelloProgressbar.BackColor = System.Drawing.Color.White
        Me.PannelloProgressbar.Controls.Add(Me.ProgressBar1)
        Me.PannelloProgressbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PannelloProgressbar.Location = New System.Drawing.Point(0, 538)
        Me.PannelloProgressbar.Name = "PannelloProgressbar"
        Me.PannelloProgressbar.Size = New System.Drawing.Size(794, 32)
        Me.PannelloProgressbar.TabIndex = 49
        '
        'PanelPrincipale
        '
        Me.PanelPrincipale.BackColor = System.Drawing.Color.White
        Me.PanelPrincipale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelPrincipale.Controls.Add(Me.AdvancedPanel1)
        Me.PanelPrincipale.Controls.Add(Me.PannelloPulsanti)
        Me.PanelPrincipale.Controls.Add(Me.PannelloComandi)
        Me.PanelPrincipale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPrincipale.Location = New System.Drawing.Point(0, 24)
        Me.PanelPrincipale.Name = "PanelPrincipale"
        Me.PanelPrincipale.Size = New System.Drawing.Size(794, 514)
        Me.PanelPrincipale.TabIndex = 55
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.Empty
        Me.AdvancedPanel1.BorderThick = 0
        Me.AdvancedPanel1.Controls.Add(Me.TabControl1)
        Me.AdvancedPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvancedPanel1.Location = New System.Drawing.Point(156, 0)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(638, 453)
        Me.AdvancedPanel1.TabIndex = 101
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl1.Location = New System.Drawing.Point(-25, -5)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(673, 475)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.PannelloStato1)
        Me.TabPage1.Location = New System.Drawing.Point(25, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(644, 467)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "TabPage6"
        '
        'PannelloStato1
        '
        Me.PannelloStato1.BackColor = System.Drawing.Color.White
        Me.PannelloStato1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloStato1.Location = New System.Drawing.Point(4, 3)
        Me.PannelloStato1.Name = "PannelloStato1"
        Me.PannelloStato1.Size = New System.Drawing.Size(624, 448)
        Me.PannelloStato1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.CausesValidation = False
        Me.TabPage2.Controls.Add(Me.PannelloAmministratori)
        Me.TabPage2.ImageIndex = 0
        Me.TabPage2.Location = New System.Drawing.Point(25, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(644, 467)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.ToolTipText = "Settings"
        '
        'PannelloAmministratori
        '
        Me.PannelloAmministratori.AutoSize = True
        Me.PannelloAmministratori.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloAmministratori.Location = New System.Drawing.Point(4, 4)
        Me.PannelloAmministratori.Name = "PannelloAmministratori"
        Me.PannelloAmministratori.Password = "0000"
        Me.PannelloAmministratori.Size = New System.Drawing.Size(627, 439)
        Me.PannelloAmministratori.TabIndex = 107
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.PannelloTemperatura1)
        Me.TabPage3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.ImageIndex = 1
        Me.TabPage3.Location = New System.Drawing.Point(25, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(644, 467)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.ToolTipText = "Thermostat"
        '
        'PannelloTemperatura1
        '
        Me.PannelloTemperatura1._ISTERESI_ANTIGELO = 10!
        Me.PannelloTemperatura1._ISTERESI_AUTOMATICO = 5!
        Me.PannelloTemperatura1._SOGLIA_AUTOMATICO = 21
        Me.PannelloTemperatura1._TARATURA_SENSORE_ESTERNO = 0!
        Me.PannelloTemperatura1._TARATURA_SENSORE_INTERNO = -6!
        Me.PannelloTemperatura1.CausesValidation = False
        Me.PannelloTemperatura1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloTemperatura1.Location = New System.Drawing.Point(4, 4)
        Me.PannelloTemperatura1.Name = "PannelloTemperatura1"
        Me.PannelloTemperatura1.Size = New System.Drawing.Size(631, 476)
        Me.PannelloTemperatura1.TabIndex = 70
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.PannelloSoglie1)
        Me.TabPage4.Location = New System.Drawing.Point(25, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(644, 467)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "TabPage7"
        '
        'PannelloSoglie1
        '
        Me.PannelloSoglie1._AbilitaSoglia1 = False
        Me.PannelloSoglie1._AbilitaSoglia2 = False
        Me.PannelloSoglie1._IsteresiSmsAlarm1 = 20!
        Me.PannelloSoglie1._IsteresiSmsAlarm2 = 20!
        Me.PannelloSoglie1._SmsAlarmT1Max = ""
        Me.PannelloSoglie1._SmsAlarmT1Min = ""
        Me.PannelloSoglie1._SmsAlarmT2Max = ""
        Me.PannelloSoglie1._SmsAlarmT2Min = ""
        Me.PannelloSoglie1._SogliaSmsAlarm1 = 20
        Me.PannelloSoglie1._SogliaSmsAlarm2 = 8
        Me.PannelloSoglie1.Location = New System.Drawing.Point(1, 3)
        Me.PannelloSoglie1.Name = "PannelloSoglie1"
        Me.PannelloSoglie1.Size = New System.Drawing.Size(631, 449)
        Me.PannelloSoglie1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.PannelloRing1)
        Me.TabPage5.ImageIndex = 2
        Me.TabPage5.Location = New System.Drawing.Point(25, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(644, 467)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.ToolTipText = "Switch"
        '
        'PannelloRing1
        '
        Me.PannelloRing1._PULSE_DELAY = 5
        Me.PannelloRing1._RMODE = 0
        Me.PannelloRing1._SMS_FEEDBACK = 0
        Me.PannelloRing1._SMS_PULSE_TEXT = ""
        Me.PannelloRing1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloRing1.Location = New System.Drawing.Point(4, 4)
        Me.PannelloRing1.Name = "PannelloRing1"
        Me.PannelloRing1.Size = New System.Drawing.Size(620, 453)
        Me.PannelloRing1.TabIndex = 72
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.PannelloIngressi1)
        Me.TabPage6.ImageIndex = 3
        Me.TabPage6.Location = New System.Drawing.Point(25, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage6.Size = New System.Drawing.Size(644, 467)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.ToolTipText = "Input Alarms"
        '
        'PannelloIngressi1
        '
        Me.PannelloIngressi1._INPUT1_SMS_DELAY = 2.0!
        Me.PannelloIngressi1._INPUT1_TEXT_CLOSE = ""
        Me.PannelloIngressi1._INPUT1_TEXT_OPEN = ""
        Me.PannelloIngressi1._INPUT2_SMS_DELAY = 2.0!
        Me.PannelloIngressi1._INPUT2_TEXT_CLOSE = ""
        Me.PannelloIngressi1._INPUT2_TEXT_OPEN = ""
        Me.PannelloIngressi1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PannelloIngressi1.AutoSize = True
        Me.PannelloIngressi1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloIngressi1.CausesValidation = False
        Me.PannelloIngressi1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloIngressi1.Location = New System.Drawing.Point(1, 0)
        Me.PannelloIngressi1.Name = "PannelloIngressi1"
        Me.PannelloIngressi1.Size = New System.Drawing.Size(630, 432)
        Me.PannelloIngressi1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.Panel1)
        Me.TabPage7.Controls.Add(Me.PanelAdvanced14)
        Me.TabPage7.Controls.Add(Me.PannelloCredito1)
        Me.TabPage7.Controls.Add(Me.PannelloSim1)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(25, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(644, 467)
        Me.TabPage7.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.ButtonLoad)
        Me.Panel1.Controls.Add(Me.labelfactory)
        Me.Panel1.Controls.Add(Me.labelreset)
        Me.Panel1.Controls.Add(Me.labelsave)
        Me.Panel1.Controls.Add(Me.ButtonFactory)
        Me.Panel1.Controls.Add(Me.labeload)
        Me.Panel1.Controls.Add(Me.ButtonReset)
        Me.Panel1.Location = New System.Drawing.Point(6, 367)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 64)
        Me.Panel1.TabIndex = 112
        '
        'ButtonSave
        '
        Me.ButtonSave.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ButtonSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOrange
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.Image = My.Resources.Resources.disk
        Me.ButtonSave.Location = New System.Drawing.Point(14, 3)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(48, 48)
        Me.ButtonSave.TabIndex = 63
        Me.ButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ButtonLoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOrange
        Me.ButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLoad.Image = My.Resources.Resources.folder_table
        Me.ButtonLoad.Location = New System.Drawing.Point(174, 3)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(48, 48)
        Me.ButtonLoad.TabIndex = 62
        Me.ButtonLoad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'labelfactory
        '
        Me.labelfactory.Location = New System.Drawing.Point(382, 5)
        Me.labelfactory.Name = "labelfactory"
        Me.labelfactory.Size = New System.Drawing.Size(88, 43)
        Me.labelfactory.TabIndex = 8
        Me.labelfactory.Text = "Factory settings"
        Me.labelfactory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelreset
        '
        Me.labelreset.Location = New System.Drawing.Point(538, 5)
        Me.labelreset.Name = "labelreset"
        Me.labelreset.Size = New System.Drawing.Size(88, 43)
        Me.labelreset.TabIndex = 9
        Me.labelreset.Text = "Reset device"
        Me.labelreset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelsave
        '
        Me.labelsave.Location = New System.Drawing.Point(66, 5)
        Me.labelsave.Name = "labelsave"
        Me.labelsave.Size = New System.Drawing.Size(88, 43)
        Me.labelsave.TabIndex = 67
        Me.labelsave.Text = "Factory settings"
        Me.labelsave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonFactory
        '
        Me.ButtonFactory.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ButtonFactory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOrange
        Me.ButtonFactory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFactory.Image = My.Resources.Resources.factory
        Me.ButtonFactory.Location = New System.Drawing.Point(330, 3)
        Me.ButtonFactory.Name = "ButtonFactory"
        Me.ButtonFactory.Size = New System.Drawing.Size(48, 48)
        Me.ButtonFactory.TabIndex = 6
        Me.ButtonFactory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonFactory.UseVisualStyleBackColor = True
        '
        'labeload
        '
        Me.labeload.Location = New System.Drawing.Point(226, 5)
        Me.labeload.Name = "labeload"
        Me.labeload.Size = New System.Drawing.Size(88, 43)
        Me.labeload.TabIndex = 68
        Me.labeload.Text = "Factory settings"
        Me.labeload.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonReset
        '
        Me.ButtonReset.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ButtonReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOrange
        Me.ButtonReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReset.Image = My.Resources.Resources.processor
        Me.ButtonReset.Location = New System.Drawing.Point(486, 3)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(48, 48)
        Me.ButtonReset.TabIndex = 6
        Me.ButtonReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'PanelAdvanced14
        '
        Me.PanelAdvanced14.BackColor = System.Drawing.Color.White
        Me.PanelAdvanced14.BorderColor = System.Drawing.Color.DarkOrange
        Me.PanelAdvanced14.BorderThick = 1
        Me.PanelAdvanced14.Controls.Add(Me.boxTools)
        Me.PanelAdvanced14.Location = New System.Drawing.Point(4, 335)
        Me.PanelAdvanced14.Name = "PanelAdvanced14"
        Me.PanelAdvanced14.Size = New System.Drawing.Size(623, 26)
        Me.PanelAdvanced14.TabIndex = 108
        '
        'boxTools
        '
        Me.boxTools.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxTools.ForeColor = System.Drawing.Color.DarkOrange
        Me.boxTools.Location = New System.Drawing.Point(12, 2)
        Me.boxTools.Name = "boxTools"
        Me.boxTools.Size = New System.Drawing.Size(586, 19)
        Me.boxTools.TabIndex = 98
        Me.boxTools.Text = "Label9"
        Me.boxTools.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloCredito1
        '
        Me.PannelloCredito1._CMODE = 0
        Me.PannelloCredito1._TEXT_NUMBER = My.Resources.GermanStrings.String207
        Me.PannelloCredito1._TEXT_SMS = My.Resources.GermanStrings.String207
        Me.PannelloCredito1.AutoSize = True
        Me.PannelloCredito1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloCredito1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloCredito1.Location = New System.Drawing.Point(371, 4)
        Me.PannelloCredito1.Name = "PannelloCredito1"
        Me.PannelloCredito1.Size = New System.Drawing.Size(258, 328)
        Me.PannelloCredito1.TabIndex = 111
        '
        'PannelloSim1
        '
        Me.PannelloSim1._OPERATOR_CODE = Nothing
        Me.PannelloSim1._OPERATOR_MODE = 0
        Me.PannelloSim1._PIN_CODE = ""
        Me.PannelloSim1._PIN_ENABLED = False
        Me.PannelloSim1.BackColor = System.Drawing.Color.White
        Me.PannelloSim1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloSim1.Location = New System.Drawing.Point(4, 4)
        Me.PannelloSim1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PannelloSim1.Name = "PannelloSim1"
        Me.PannelloSim1.Size = New System.Drawing.Size(362, 325)
        Me.PannelloSim1.TabIndex = 67
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(25, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(644, 467)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "TabPage8"
        '
        'PannelloPulsanti
        '
        Me.PannelloPulsanti.AutoSize = True
        Me.PannelloPulsanti.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloPulsanti.BackColor = System.Drawing.Color.White
        Me.PannelloPulsanti.Controls.Add(Me.TableLayoutPanel2)
        Me.PannelloPulsanti.Dock = System.Windows.Forms.DockStyle.Left
        Me.PannelloPulsanti.Location = New System.Drawing.Point(0, 0)
        Me.PannelloPulsanti.Name = "PannelloPulsanti"
        Me.PannelloPulsanti.Size = New System.Drawing.Size(156, 453)
        Me.PannelloPulsanti.TabIndex = 50
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton6, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton1, 0, 0)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(146, 350)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'ImageButton7
        '
        Me.ImageButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton7.BackColor = System.Drawing.Color.White
        Me.ImageButton7.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton7.Location = New System.Drawing.Point(0, 300)
        Me.ImageButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton7.Name = "ImageButton7"
        Me.ImageButton7.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton7.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton7.TabIndex = 75
        Me.ImageButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton7.UseCompatibleTextRendering = True
        Me.ImageButton7.UseVisualStyleBackColor = False
        '
        'ImageButton6
        '
        Me.ImageButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton6.BackColor = System.Drawing.Color.White
        Me.ImageButton6.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton6.Location = New System.Drawing.Point(0, 250)
        Me.ImageButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton6.Name = "ImageButton6"
        Me.ImageButton6.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton6.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton6.TabIndex = 74
        Me.ImageButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton6.UseCompatibleTextRendering = True
        Me.ImageButton6.UseVisualStyleBackColor = False
        '
        'ImageButton5
        '
        Me.ImageButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton5.BackColor = System.Drawing.Color.White
        Me.ImageButton5.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton5.Location = New System.Drawing.Point(0, 200)
        Me.ImageButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton5.Name = "ImageButton5"
        Me.ImageButton5.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton5.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton5.TabIndex = 73
        Me.ImageButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton5.UseCompatibleTextRendering = True
        Me.ImageButton5.UseVisualStyleBackColor = False
        '
        'ImageButton4
        '
        Me.ImageButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton4.BackColor = System.Drawing.Color.White
        Me.ImageButton4.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton4.Location = New System.Drawing.Point(0, 150)
        Me.ImageButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton4.Name = "ImageButton4"
        Me.ImageButton4.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton4.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton4.TabIndex = 72
        Me.ImageButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton4.UseCompatibleTextRendering = True
        Me.ImageButton4.UseVisualStyleBackColor = False
        '
        'ImageButton3
        '
        Me.ImageButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton3.BackColor = System.Drawing.Color.White
        Me.ImageButton3.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton3.Location = New System.Drawing.Point(0, 100)
        Me.ImageButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton3.Name = "ImageButton3"
        Me.ImageButton3.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton3.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton3.TabIndex = 71
        Me.ImageButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton3.UseCompatibleTextRendering = True
        Me.ImageButton3.UseVisualStyleBackColor = False
        '
        'ImageButton2
        '
        Me.ImageButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton2.BackColor = System.Drawing.Color.White
        Me.ImageButton2.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton2.Location = New System.Drawing.Point(0, 50)
        Me.ImageButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton2.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton2.TabIndex = 70
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton2.UseCompatibleTextRendering = True
        Me.ImageButton2.UseVisualStyleBackColor = False
        '
        'ImageButton1
        '
        Me.ImageButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton1.BackColor = System.Drawing.Color.White
        Me.ImageButton1.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ImageButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ImageButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton1.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton1.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton1.TabIndex = 69
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton1.UseCompatibleTextRendering = True
        Me.ImageButton1.UseVisualStyleBackColor = False
        '
        'PannelloComandi
        '
        Me.PannelloComandi.Controls.Add(Me.Label1)
        Me.PannelloComandi.Controls.Add(Me.PictureBox1)
        Me.PannelloComandi.Controls.Add(Me.ImageButton9_Scrivi)
        Me.PannelloComandi.Controls.Add(Me.ImageButton8_Leggi)
        Me.PannelloComandi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PannelloComandi.Location = New System.Drawing.Point(0, 453)
        Me.PannelloComandi.Name = "PannelloComandi"
        Me.PannelloComandi.Size = New System.Drawing.Size(794, 61)
        Me.PannelloComandi.TabIndex = 100
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(57, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 17)
        Me.Label1.TabIndex = 103
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._error
        Me.PictureBox1.Location = New System.Drawing.Point(19, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'ImageButton9_Scrivi
        '
        Me.ImageButton9_Scrivi.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton9_Scrivi.AutoCheck = False
        Me.ImageButton9_Scrivi.BackColor = System.Drawing.Color.White
        Me.ImageButton9_Scrivi.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton9_Scrivi.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.ImageButton9_Scrivi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ImageButton9_Scrivi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton9_Scrivi.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton9_Scrivi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton9_Scrivi.Location = New System.Drawing.Point(640, 8)
        Me.ImageButton9_Scrivi.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton9_Scrivi.Name = "ImageButton9_Scrivi"
        Me.ImageButton9_Scrivi.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton9_Scrivi.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton9_Scrivi.TabIndex = 101
        Me.ImageButton9_Scrivi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton9_Scrivi.UseCompatibleTextRendering = True
        Me.ImageButton9_Scrivi.UseVisualStyleBackColor = True
        '
        'ImageButton8_Leggi
        '
        Me.ImageButton8_Leggi.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton8_Leggi.AutoCheck = False
        Me.ImageButton8_Leggi.BackColor = System.Drawing.Color.White
        Me.ImageButton8_Leggi.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton8_Leggi.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.ImageButton8_Leggi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ImageButton8_Leggi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton8_Leggi.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton8_Leggi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton8_Leggi.Location = New System.Drawing.Point(494, 8)
        Me.ImageButton8_Leggi.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton8_Leggi.Name = "ImageButton8_Leggi"
        Me.ImageButton8_Leggi.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton8_Leggi.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton8_Leggi.TabIndex = 100
        Me.ImageButton8_Leggi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton8_Leggi.UseCompatibleTextRendering = True
        Me.ImageButton8_Leggi.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(794, 570)
        Me.Controls.Add(Me.PanelPrincipale)
        Me.Controls.Add(Me.PannelloProgressbar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(802, 602)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PannelloProgressbar.ResumeLayout(False)
        Me.PanelPrincipale.ResumeLayout(False)
        Me.PanelPrincipale.PerformLayout()
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.PanelAdvanced14.ResumeLayout(False)
        Me.PannelloPulsanti.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PannelloComandi.ResumeLayout(False)
        Me.PannelloComandi.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1_FILE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2_STAMPA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3_ESCI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4_TOOLS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5_LINGUA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7_HELP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8_MANUALE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemA_ABOUT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents PannelloProgressbar As System.Windows.Forms.Panel
    Friend WithEvents PanelPrincipale As System.Windows.Forms.Panel
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonFactory As System.Windows.Forms.Button
    Friend WithEvents labelreset As System.Windows.Forms.Label
    Friend WithEvents labelfactory As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItemDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemFr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemIt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labeload As System.Windows.Forms.Label
    Friend WithEvents labelsave As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem6_FWUPD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9_UPDATE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PannelloSoglie1 As Butlers.PannelloSoglie
    Friend WithEvents PannelloPulsanti As System.Windows.Forms.Panel
    Friend WithEvents PannelloSim1 As Butlers.PannelloSim
    Friend WithEvents PannelloStato1 As Butlers.PannelloStato
    Friend WithEvents ImageButton1 As Butlers.ImageButton
    Friend WithEvents ImageButton7 As Butlers.ImageButton
    Friend WithEvents ImageButton6 As Butlers.ImageButton
    Friend WithEvents ImageButton5 As Butlers.ImageButton
    Friend WithEvents ImageButton4 As Butlers.ImageButton
    Friend WithEvents ImageButton3 As Butlers.ImageButton
    Friend WithEvents ImageButton2 As Butlers.ImageButton
    Friend WithEvents PannelloComandi As System.Windows.Forms.Panel
    Friend WithEvents ImageButton9_Scrivi As Butlers.ImageButton
    Friend WithEvents ImageButton8_Leggi As Butlers.ImageButton
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents boxTools As System.Windows.Forms.Label
    Friend WithEvents PanelAdvanced14 As Butlers.AdvancedPanel
    Friend WithEvents PannelloIngressi1 As Butlers.PannelloIngressi
    Friend WithEvents PannelloTemperatura1 As Butlers.PannelloTemperatura
    Friend WithEvents PannelloCredito1 As Butlers.PannelloCredito
    Friend WithEvents PannelloAmministratori As Butlers.PannelloAmministratori
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Friend WithEvents PannelloRing1 As Butlers.PannelloRing
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SMSB12TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSBM21TABToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
