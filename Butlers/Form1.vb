' Main window of a configuration tool for a device reached through ButlerLibrary.Butler: it polls
' for the device on a timer, reads and writes the device settings on worker threads, and shows
' them in a set of panels. Device events drive the flow. Attached starts a read, SettingsLoaded
' fills the panels and snapshots them into curr, StatusChanged updates the status display, and
' Detached hides the main panel. ImpostazioniScrittura and VisualizzaImpostazioni convert between
' the panels and a ClassButlerSettings object. The timer compares that object with curr to flag
' unsaved edits. Worker threads reach controls only through InvokeControl, and the setlanguages
' property relabels the whole window and stores the chosen language.
Imports System.IO
Imports System.Threading
Imports System.Threading.Thread
Public Class Form1
    Public WithEvents Butler As New ButlerLibrary.Butler
    ''' <summary>
    ''' One resource manager per language; the setlanguages setter tells them apart by their
    ''' BaseName, so these names must match its Case labels.
    ''' </summary>
    Dim it As New Resources.ResourceManager("Butlers.it", System.Reflection.Assembly.GetExecutingAssembly())
    Dim En As New Resources.ResourceManager("Butlers.en", System.Reflection.Assembly.GetExecutingAssembly())
    Dim Fr As New Resources.ResourceManager("Butlers.fr", System.Reflection.Assembly.GetExecutingAssembly())
    Dim De As New Resources.ResourceManager("Butlers.de", System.Reflection.Assembly.GetExecutingAssembly())
    ''' <summary>
    ''' Localized warning texts for LedCode values 1 to 6; they stay Nothing until setlanguages has
    ''' run once.
    ''' </summary>
    Dim error1, error2, error3, error4, error5, error6 As String
    ''' <summary>
    ''' Assigning a manager stores it in CurrentLocalize, checks the matching language menu item,
    ''' stores its code for the next start, passes it to every panel and refills every caption. A
    ''' manager whose BaseName matches no Case still relabels the window but leaves the menu checks
    ''' and stored code unchanged. The getter only returns CurrentLocalize, so assigning
    ''' setlanguages = CurrentLocalize re-runs the whole setter.
    ''' </summary>
    Private Property setlanguages() As Resources.ResourceManager
        Get
            Return CurrentLocalize
        End Get
        Set(ByVal value As Resources.ResourceManager)
            CurrentLocalize = value
            Select Case value.BaseName
                Case "Butlers.it"
                    ToolStripMenuItemDe.Checked = False
                    ToolStripMenuItemFr.Checked = False
                    ToolStripMenuItemEn.Checked = False
                    ToolStripMenuItemIt.Checked = True
                    ' Form1_Load reads this value on the next start.
                    My.Settings.Localized = "/it"
                Case "Butlers.en"
                    ToolStripMenuItemDe.Checked = False
                    ToolStripMenuItemFr.Checked = False
                    ToolStripMenuItemEn.Checked = True
                    ToolStripMenuItemIt.Checked = False
                    My.Settings.Localized = "/en"
                Case "Butlers.fr"
                    ToolStripMenuItemDe.Checked = False
                    ToolStripMenuItemFr.Checked = True
                    ToolStripMenuItemEn.Checked = False
                    ToolStripMenuItemIt.Checked = False
                    My.Settings.Localized = "/fr"

                Case "Butlers.de"
                    ToolStripMenuItemDe.Checked = True
                    ToolStripMenuItemFr.Checked = False
                    ToolStripMenuItemEn.Checked = False
                    ToolStripMenuItemIt.Checked = False
                    My.Settings.Localized = "/de"
            End Select
            ' The panels receive the manager through differently shaped members: some take it as a
            ' property and some through a method call.
            PannelloAmministratori._LINGUA = value
            PannelloTemperatura1.Setlanguage(value)
            PannelloSoglie1._Setlanguages(value)
            PannelloRing1._LINGUA = value
            PannelloCredito1.LINGUA(value)
            PannelloSim1.Lingua(value)
            ' The model number chosen here goes both to the temperature panel and, as the index,
            ' to the inputs panel. It is 0 for the first model text or when there is no Butler,
            ' and 1 for any other model. Butler_Attached re-assigns the language after a device
            ' attaches, so this choice is made again.
            If Butler IsNot Nothing Then
                If Butler.DeviceModel = "SMSB12T" Then
                    PannelloTemperatura1._MODELLO = 0
                    PannelloIngressi1(0) = value
                Else
                    PannelloTemperatura1._MODELLO = 1
                    PannelloIngressi1(1) = value
                End If
            Else
                PannelloTemperatura1._MODELLO = 0
                PannelloIngressi1(0) = value
            End If

            ToolStripMenuItem1_FILE.Text = value.GetString("String001")
            ToolStripMenuItem2_STAMPA.Text = value.GetString("String002")
            ToolStripMenuItem3_ESCI.Text = value.GetString("String003")
            ToolStripMenuItem5_LINGUA.Text = value.GetString("String004")
            ToolStripMenuItem6_FWUPD.Text = value.GetString("String005")
            ToolStripMenuItem7_HELP.Text = value.GetString("String006")
            ToolStripMenuItem8_MANUALE.Text = value.GetString("String007")

            ImageButton1.Text = value.GetString("String021")
            ImageButton2.Text = value.GetString("String022")
            ImageButton3.Text = value.GetString("String023")
            ImageButton4.Text = value.GetString("String024")
            ImageButton5.Text = value.GetString("String025")
            ImageButton6.Text = value.GetString("String026")
            ' Spaces become line breaks, so a two-word caption such as "A B" is shown as one word
            ' per line on the button.
            ImageButton7.Text = value.GetString("String027").Replace(" ", vbCrLf)

            ImageButton8_Leggi.Text = value.GetString("String028")
            ImageButton9_Scrivi.Text = value.GetString("String029")

            ImageButton1.Image = My.Resources.Resources.info_rhombus
            ImageButton2.Image = My.Resources.Resources.administrator
            ImageButton3.Image = My.Resources.Resources.phoneheat
            ImageButton4.Image = My.Resources.Resources.diagramm
            ImageButton5.Image = My.Resources.Resources.phonecall
            ImageButton6.Image = My.Resources.Resources.phoneinput
            ImageButton7.Image = My.Resources.Resources.multitool

            ImageButton8_Leggi.Image = My.Resources.Resources.GSMsave2
            ImageButton9_Scrivi.Image = My.Resources.Resources.GSMsave
            boxTools.Text = UCase(value.GetString("String041"))
            labelsave.Text = value.GetString("String042")
            labeload.Text = value.GetString("String043")
            labelfactory.Text = value.GetString("String044")
            labelreset.Text = value.GetString("String045")
            ' savedMessage is the text that ButtonSave_Click shows after a successful file save.
            savedMessage = value.GetString("String051")

            ' These messages are shown for LedCode 1 to 6 in Butler_StatusChanged.
            error1 = value.GetString("String801")
            error2 = value.GetString("String802")
            error3 = value.GetString("String803")
            error4 = value.GetString("String804")
            error5 = value.GetString("String805")
            error6 = value.GetString("String806")

        End Set
    End Property

    ''' <summary>
    ''' Nothing until Form1_Load assigns a language through setlanguages.
    ''' </summary>
    Dim CurrentLocalize As Resources.ResourceManager
    ''' <summary>
    ''' Snapshot of the panel values taken right after the last read from the device. Timer1_Tick
    ''' compares it with the live panels, and the status panel receives it on every StatusChanged.
    ''' Until the first read, it is an object built with Nothing.
    ''' </summary>
    Dim curr As New ButlerLibrary.ClassButlerSettings(Nothing)

    Public Declare Ansi Function fCreateShellLink Lib "STKIT432.DLL" (ByVal lpstrFolderName As String, ByVal lpstrLinkName As String, ByVal lpstrLinkPath As String, ByVal lpstrLinkArgs As String) As Long

    ''' <summary>
    ''' AllocConsole gives this GUI process a console, so the trace listener added for -debug has a
    ''' Console.Out to write to.
    ''' </summary>
    Public Class ConsoleInterop
        <System.Runtime.InteropServices.DllImport("Kernel32.dll")> Public Shared Function AllocConsole() As Boolean
        End Function


        <System.Runtime.InteropServices.DllImport("Kernel32.dll")> Public Shared Function FreeConsole() As Boolean
        End Function

    End Class
    Private Sub readdebug()

        Do
            Trace.Listeners.Clear()
            Trace.Listeners.Add(New TextWriterTraceListener(Console.Out))
        Loop
    End Sub

    ''' <summary>
    ''' Command() returns the whole argument string, so a case matches only when the line is exactly
    ''' one of these words. For example, "/it -debug" matches none of them. A language switch is
    ''' stored in the settings before Form1_Load reads it, and the settings are saved whatever the
    ''' argument was.
    ''' </summary>
    Sub ControlloCommandLine()
        Select Case Command()
            Case "/it"
                My.Settings.Localized = "/it"
            Case "/en"
                My.Settings.Localized = "/en"
            Case "/fr"
                My.Settings.Localized = "/fr"
            Case "/de"
                My.Settings.Localized = "/de"
            Case "-debug"
                ConsoleInterop.AllocConsole()
                Trace.Listeners.Add(New TextWriterTraceListener(Console.Out))
            Case "-admin"
                ' Admin mode is a flag on Butler plus a title suffix. The desktop shortcut made
                ' from the About menu starts the program with this argument.
                Butler.admin = True
                Me.Text = Me.Text + "- Admin mode"
        End Select
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The order matters: the command line may change the stored language before it is read below.
    ''' A stored code wins, then the operating system UI language, and anything else falls back to
    ''' English. For example, an "es" UI culture with no stored code gives En.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "EVDENIA " + My.Application.Info.ProductName
        ControlloCommandLine()
        Select Case My.Settings.Localized
            Case "/it"
                setlanguages = it
            Case "/en"
                setlanguages = En
            Case "/fr"
                setlanguages = Fr
            Case "/de"
                setlanguages = De
            Case Else
                Select Case My.Computer.Info.InstalledUICulture.TwoLetterISOLanguageName
                    Case "it"
                        setlanguages = it
                    Case "en"
                        setlanguages = En
                    Case "fr"
                        setlanguages = Fr
                    Case "de"
                        setlanguages = De
                    Case Else
                        setlanguages = En
                End Select
        End Select


        ' Holding Ctrl+Shift at start opens the administrators panel with the device buttons
        ' hidden. Timer1 is not started on this path, and Timer1_Tick is where this form polls the
        ' device.
        If My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown Then
            Me.PanelPrincipale.Visible = True
            ImageButton8_Leggi.Visible = False
            ImageButton9_Scrivi.Visible = False
            ButtonFactory.Visible = False
            labelfactory.Visible = False
            ButtonReset.Visible = False
            labelreset.Visible = False
            SELEZIONA_PANNELLO(2)
            ImageButton2.Checked = True
        Else
            Me.PanelPrincipale.Visible = False
            SELEZIONA_PANNELLO(1)
            ImageButton1.Checked = True
            ' The first tick comes after the designer interval, and Timer1_Tick then sets 100 ms.
            Timer1.Start()

        End If

    End Sub

    ''' <summary>
    ''' The factory reset runs on a lowest-priority worker thread. The UI stays disabled until an
    ''' event or the worker restores it.
    ''' </summary>
    Private Sub ButtonFactory_Click(sender As Object, e As EventArgs) Handles ButtonFactory.Click
        DISABILITA_UI()
        ProgressBar1.Maximum = Butler.LoadSaveMaximumProgressValue
        Dim workerThread As New Thread(AddressOf datidifabbrica)
        workerThread.Priority = ThreadPriority.Lowest
        workerThread.Start()

    End Sub

    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Unlike the factory reset, this call runs directly on the window's thread.
        Butler.Reset()
    End Sub

    Private Sub DeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemDe.Click
        setlanguages = De
    End Sub
    Private Sub FrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemFr.Click
        setlanguages = Fr
    End Sub
    Private Sub EnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemEn.Click
        setlanguages = En
    End Sub

    Private Sub ItToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemIt.Click
        setlanguages = it
    End Sub

    ''' <summary>
    ''' Prints the whole window in landscape to a print preview, using the printer chosen in the
    ''' dialog.
    ''' </summary>
    Private Sub ToolStripMenuItem2_STAMPA_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2_STAMPA.Click
        Dim PD As New PrintDialog
        If PD.ShowDialog() = DialogResult.OK Then
            Dim printForm1 As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm()
            printForm1.PrinterSettings = PD.PrinterSettings
            printForm1.PrinterSettings.DefaultPageSettings.Landscape = True
            printForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            printForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        End If

    End Sub

    Private Sub ToolStripMenuItem3_ESCI_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3_ESCI.Click
        ' End skips the save that closing the main form does, so the stored language is saved here.
        My.Settings.Save()
        End
    End Sub

    ''' <summary>
    ''' BootMode is sent to the device, then this window closes and a new instance of the same
    ''' executable starts. Butler_Attached opens the Bootloader dialog when the device reports the
    ''' bootloader id.
    ''' </summary>
    Private Sub ToolStripMenuItem6_FWUPD_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6_FWUPD.Click
        Butler.BootMode()
        Application.Exit()
        Process.Start(Application.ExecutablePath)
    End Sub
    Private Sub ToolStripMenuItem9_UPDATE_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9_UPDATE.Click
        ControlloAggiornamenti()
    End Sub

    ''' <summary>
    ''' Reads the newest version number from the address in the settings and tells the user
    ''' whether it is newer than this program.
    ''' </summary>
    Sub ControlloAggiornamenti()
        MsgBox(EsitoAggiornamenti(), MsgBoxStyle.Information)
    End Sub

    Function EsitoAggiornamenti() As String
        Try
            Dim ultima As New Version(New Net.WebClient().DownloadString(My.Settings.UpdateUrl).Trim())
            If ultima > My.Application.Info.Version Then Return "A new version is available: " & ultima.ToString()
            Return "The program is up to date (version " & My.Application.Info.Version.ToString() & ")."
        Catch ex As Exception
            Return "Unable to check for updates: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Invokes code on a control from any thread, as in Bootloader.
    ''' </summary>
    Public Sub InvokeControl(Of T As Control)(Control As T, Action As [Action](Of T))
        ' Called from another thread, the method calls itself again on the control's thread
        ' through Invoke, which waits until the action has run. On that thread, the second call
        ' takes the Else branch.
        If Control.InvokeRequired Then
            Control.Invoke(New Action(Of T, Action(Of T))(AddressOf InvokeControl), Control, Action)
        Else
            Action.Invoke(Control)
        End If
    End Sub

    Private Sub ToolStripMenuItemA_ABOUT_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemA_ABOUT.Click
        ' Ctrl+Shift on the About item writes a desktop shortcut that starts this executable with
        ' -admin instead of opening the About box.
        If My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown Then
            Dim objShell, objLink
            Dim desktop As String
            'Callout WScript.Shell to create an object.
            objShell = CreateObject("WScript.Shell")
            desktop = objShell.SpecialFolders("Desktop")
            'CreateShortcut method creates the shortcut and returns a
            'WshShortcut object. Shortcut should always end with .lnk extendion.
            objLink = objShell.CreateShortcut(desktop + "\Butlers Admin.lnk")
            'TargetPath property tells the location of the file the shortcut 
            '  points to.s
            objLink.TargetPath = System.Reflection.Assembly.GetExecutingAssembly().Location
            'Use Arguments property to add arguments that the program may need
            'in runtime
            objLink.Arguments = "-admin"
            'WindowStyle property activates and displays the windows of the
            'program with window style.
            'Values:
            '1 = Activates and displays a window.
            '2 = Activates the window and displays it as a minimized window.
            '3 = Activates the window and displays it as a maximized window.
            objLink.WindowStyle = 1
            'IconLocation property specifies the location of the icon for
            'the shortcut. If not specified the icon is extracted from the
            'executable file.
            objLink.IconLocation = System.Reflection.Assembly.GetExecutingAssembly().Location + ", 0"
            'Description property sets the shortcut description
            objLink.Description = "Shortcut Script"
            'WorkingDirectory property set the working directory.
            objLink.WorkingDirectory = desktop
            'Save the shortcut
            objLink.Save()
        Else
            AboutBox1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when SELEZIONA_PANNELLO unchecks a button, so each handler acts
    ''' only on Checked = True. This is what stops the buttons from re-triggering one another.
    ''' </summary>
    Private Sub ImageButton1_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton1.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(1)
        End If

    End Sub
    Private Sub ImageButton2_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton2.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(2)
        End If

    End Sub
    Private Sub ImageButton3_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton3.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(3)
        End If

    End Sub
    Private Sub ImageButton4_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton4.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(4)
        End If

    End Sub
    Private Sub ImageButton5_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton5.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(5)
        End If

    End Sub
    Private Sub ImageButton6_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton6.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(6)
        End If

    End Sub
    Private Sub ImageButton7_CheckedChanged(sender As Object, e As EventArgs) Handles ImageButton7.CheckedChanged

        If sender.Checked Then
            SELEZIONA_PANNELLO(7)
        End If

    End Sub

    ''' <summary>
    ''' Undoes DISABILITA_UI. It also shows the main panel and the buttons hidden by the Ctrl+Shift
    ''' start, so after the first load every device control is visible.
    ''' </summary>
    Private Sub ABILITA_UI()
        ImageButton8_Leggi.Visible = True
        ImageButton9_Scrivi.Visible = True
        TabControl1.Enabled = True
        ImageButton8_Leggi.Enabled = True
        ImageButton9_Scrivi.Enabled = True
        PanelPrincipale.Visible = True
        ToolStripMenuItem6_FWUPD.Enabled = True

        ButtonFactory.Visible = True
        labelfactory.Visible = True
        ButtonReset.Visible = True
        labelreset.Visible = True


    End Sub
    ''' <summary>
    ''' Only disables controls and leaves visibility alone. The main panel's visibility is used
    ''' elsewhere as the "settings loaded" state.
    ''' </summary>
    Private Sub DISABILITA_UI()
        TabControl1.Enabled = False
        ImageButton8_Leggi.Enabled = False
        ImageButton9_Scrivi.Enabled = False
        ToolStripMenuItem6_FWUPD.Enabled = False
    End Sub


    ''' <summary>
    ''' Unchecks the other six buttons and shows the tab with the same number. It never checks the
    ''' chosen button, which callers do themselves, and an index outside 1 to 7 changes nothing.
    ''' </summary>
    Public Sub SELEZIONA_PANNELLO(ByVal PanelIndex As Integer)

        Select Case PanelIndex
            Case 1
                ImageButton2.Checked = False
                ImageButton3.Checked = False
                ImageButton4.Checked = False
                ImageButton5.Checked = False
                ImageButton6.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage1
            Case 2
                ImageButton1.Checked = False
                ImageButton3.Checked = False
                ImageButton4.Checked = False
                ImageButton5.Checked = False
                ImageButton6.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage2

            Case 3
                ImageButton1.Checked = False
                ImageButton2.Checked = False
                ImageButton4.Checked = False
                ImageButton5.Checked = False
                ImageButton6.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage3

            Case 4
                ImageButton1.Checked = False
                ImageButton2.Checked = False
                ImageButton3.Checked = False
                ImageButton5.Checked = False
                ImageButton6.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage4

            Case 5
                ImageButton1.Checked = False
                ImageButton2.Checked = False
                ImageButton3.Checked = False
                ImageButton4.Checked = False
                ImageButton6.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage5
            Case 6
                ImageButton1.Checked = False
                ImageButton2.Checked = False
                ImageButton3.Checked = False
                ImageButton4.Checked = False
                ImageButton5.Checked = False
                ImageButton7.Checked = False
                TabControl1.SelectedTab = TabPage6

            Case 7
                ImageButton1.Checked = False
                ImageButton2.Checked = False
                ImageButton3.Checked = False
                ImageButton4.Checked = False
                ImageButton5.Checked = False
                ImageButton6.Checked = False
                TabControl1.SelectedTab = TabPage7
        End Select
    End Sub

    ''' <summary>
    ''' The UI is disabled first, and the event that finishes the read re-enables it. Re-assigning
    ''' the current language re-runs the model-dependent panel setup for the device that just
    ''' attached.
    ''' </summary>
    Private Sub Butler_Attached(ByVal sender As Object, ByRef e As System.EventArgs) Handles Butler.Attached
        DISABILITA_UI()
        Dim dialogo As Bootloader


        Select Case Butler.PID
            Case ButlerLibrary.Butler.DeviceModels.PID_SMSB12T
                setlanguages = CurrentLocalize

                ' A read starts by itself only while the main panel is hidden, which is the state
                ' at a normal start and after Detached. It calls the Read click handler directly.
                If PanelPrincipale.Visible = False Then
                    ImageButton8_Leggi_Click(sender, e)

                End If

            Case ButlerLibrary.Butler.DeviceModels.PID_SMSBM21
                setlanguages = CurrentLocalize
                If PanelPrincipale.Visible = False Then
                    ImageButton8_Leggi_Click(sender, e)

                End If

            ' In bootloader mode, the main window hides and the Bootloader dialog runs modally.
            ' The Finally block disposes the dialog even if showing it throws.
            Case ButlerLibrary.Butler.DeviceModels.PID_Bootloader

                dialogo = New Bootloader
                Try
                    dialogo.isdialog = True
                    Me.Hide()
                    dialogo.ShowDialog(Me)
                Finally
                    If dialogo IsNot Nothing Then
                        dialogo.Dispose()

                    End If

                End Try
        End Select
    End Sub

    Private Sub Butler_DebugReceived(ByVal sender As Object, ByRef e As ButlerLibrary.Butler.DebugReceivedEventArgs) Handles Butler.DebugReceived
        PannelloStato1.AddLinedebug(e.DebugMessage)
    End Sub


    ''' <summary>
    ''' Hiding the main panel is what makes the next Attached start an automatic read, and
    ''' ScriviButler checks it before giving the UI back.
    ''' </summary>
    Private Sub Butler_Detached(ByVal sender As Object, ByRef e As EventArgs) Handles Butler.Detached
        DISABILITA_UI()
        PanelPrincipale.Visible = False
        PannelloStato1.ClearStatus()
    End Sub

    ''' <summary>
    ''' Each event advances the bar by one step, and the maximum is refreshed from Butler first.
    ''' PerformStep stops at Maximum, so extra events leave the bar full.
    ''' </summary>
    Private Sub Butler_ProgressChanged(ByVal sender As Object, ByRef e As EventArgs) Handles Butler.ProgressChanged

        ProgressBar1.Maximum = Butler.ProgressMaximum
        ProgressBar1.Step = 1
        ProgressBar1.PerformStep()



    End Sub

    ''' <summary>
    ''' curr is rebuilt from the panels just filled, not taken from e, so Timer1_Tick compares panel
    ''' against panel. Any change made by the panel round trip, such as the input delay divided and
    ''' multiplied by 10, therefore does not count as an edit.
    ''' </summary>
    Private Sub Butler_SettingsLoaded(ByVal sender As Object, ByRef e As ButlerLibrary.ClassButlerSettings) Handles Butler.SettingsLoaded
        VisualizzaImpostazioni(e)
        curr = ImpostazioniScrittura()
        ABILITA_UI()
    End Sub

    Private Sub Butler_SettingsSaved(ByVal sender As Object, ByRef e As System.EventArgs) Handles Butler.SettingsSaved
        ABILITA_UI()
    End Sub
    ''' <summary>
    ''' English default that the first language assignment replaces.
    ''' </summary>
    Dim savedMessage As String = "Configuration saved!"
    ''' <summary>
    ''' LedCode 0 hides the warning picture and text, and 1 to 6 show the matching localized
    ''' message; for example, 3 shows the String803 text. Any other value leaves the previous
    ''' warning as it was.
    ''' </summary>
    Private Sub Butler_StatusChanged(ByVal sender As Object, ByRef e As ButlerLibrary.ClassButlerStatus) Handles Butler.StatusChanged

        PannelloStato1.Scrivi_Stato(Butler, e, curr)
        PannelloTemperatura1._VISUALIZZA_TEMPERATURA_INTERNA = e.GetProbe.NTCinternal
        PannelloTemperatura1._VISUALIZZA_TEMPERATURA_ESTERNA = e.GetProbe.NTCexternal

        Select Case e.LedCode
            Case 0
                PictureBox1.Visible = False
                Label1.Text = ""
            Case 1
                PictureBox1.Visible = True
                Label1.Text = error1
            Case 2
                PictureBox1.Visible = True
                Label1.Text = error2
            Case 3
                PictureBox1.Visible = True
                Label1.Text = error3
            Case 4
                PictureBox1.Visible = True
                Label1.Text = error4
            Case 5
                PictureBox1.Visible = True
                Label1.Text = error5
            Case 6
                PictureBox1.Visible = True
                Label1.Text = error6
        End Select

    End Sub

    ''' <summary>
    ''' Runs on a worker thread. ReadSettings delivers its result through the SettingsLoaded event,
    ''' then the bar is filled, held for half a second and emptied through InvokeControl.
    ''' </summary>
    Private Sub LeggiButler()
        Butler.ReadSettings(Nothing)
        InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = x.Maximum)
        System.Threading.Thread.Sleep(500)
        InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = 0)
    End Sub


    Private Sub ScriviButler()
        ' After a successful write, the settings are read back, so the panels and curr reflect the
        ' device. The settings are built from the panels on the window's thread.
        If Butler.WriteSettings(Me.Invoke(New Func(Of ButlerLibrary.ClassButlerSettings)(AddressOf ImpostazioniScrittura))) Then
            ' The UI is locked again before the read back, so it stays disabled until
            ' SettingsLoaded calls ABILITA_UI.
            InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = 0)
            InvokeControl(Of Form1)(Me, Sub(xx) xx.DISABILITA_UI())
            LeggiButler()
        Else
            ' A failed write gives back the UI that the Write click disabled, unless the unit left
            ' meanwhile (Detached hides the main panel).
            InvokeControl(Of Form1)(Me, Sub(xx) If xx.PanelPrincipale.Visible Then xx.ABILITA_UI())
        End If


        ' Runs after both outcomes; after a successful write it follows the pulse from
        ' LeggiButler, so the bar fills twice.
        InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = x.Maximum)
        System.Threading.Thread.Sleep(500)
        InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = 0)

    End Sub
    ''' <summary>
    ''' This builds a new settings object from the panels. It also changes the UI: it clears the
    ''' alarm enables when _TMODE is 0, copies modes between panels, and enables ImageButton4 only
    ''' while a sensor is selected. The timer calls it about every 600 ms, and ScriviButler has it run
    ''' on the window's thread, so those UI side effects repeat.
    ''' </summary>
    Private Function ImpostazioniScrittura() As ButlerLibrary.ClassButlerSettings
        ' Each block copies one panel into the settings object. VisualizzaImpostazioni does the
        ' reverse with the same fields.
        Dim settings As New ButlerLibrary.ClassButlerSettings(Nothing)

        With Me.PannelloAmministratori
            settings.Password = .Password
            settings.Administrators = .UtentiAmministratori
        End With

        With PannelloTemperatura1
            settings.FrostFunction = ._FUNZIONE_ANTIGELO
            settings.AutomaticFunction = ._FUNZIONE_AUTOMATICA
            settings.NotifyFunction = ._FUNZIONE_NOTIFICA
            settings.FrostHysteresis = ._ISTERESI_ANTIGELO
            settings.AutomaticHysteresis = ._ISTERESI_AUTOMATICO
            settings.FrostThreshold = ._SOGLIA_ANTIGELO
            settings.AutomaticThreshold = ._SOGLIA_AUTOMATICO
            settings.NTC2Calibration = ._TARATURA_SENSORE_ESTERNO
            settings.NTC1Calibration = ._TARATURA_SENSORE_INTERNO
            settings.NotifyFrostSms = ._TESTO_SMS_NOTIFICA
            settings.ModeTemperature = ._TMODE
            ' ImageButton4 opens the alarm thresholds tab and is enabled only while _TMODE is not 0,
            ' as an alarm needs a sensor.
            InvokeControl(Of ImageButton)(ImageButton4, Sub(x) x.Enabled = (._TMODE <> 0))
        End With

        With PannelloSoglie1
            ' With temperature mode 0, the alarm enables are cleared on the thresholds panel
            ' itself, not only in the settings. Edits to them are therefore undone on the next
            ' timer check.
            If PannelloTemperatura1._TMODE = 0 Then
                ._AbilitaSoglia1 = False
                ._AbilitaSoglia2 = False
                settings.TemperatureAlarm1Enabled = False
                settings.TemperatureAlarm2Enabled = False
            Else
                settings.TemperatureAlarm1Enabled = ._AbilitaSoglia1
                settings.TemperatureAlarm2Enabled = ._AbilitaSoglia2
            End If
            ' Hysteresis, texts and thresholds are copied whatever the mode, so they are kept even
            ' while the alarms are off.
            settings.TemperatureAlarm1Hysteresis = ._IsteresiSmsAlarm1
            settings.TemperatureAlarm2Hysteresis = ._IsteresiSmsAlarm2

            settings.TemperatureAlarm1SmsHigh = ._SmsAlarmT1Max
            settings.TemperatureAlarm1SmsLow = ._SmsAlarmT1Min
            settings.TemperatureAlarm2SmsHigh = ._SmsAlarmT2Max
            settings.TemperatureAlarm2SmsLow = ._SmsAlarmT2Min

            settings.TemperatureAlarm1Threshold = ._SogliaSmsAlarm1
            settings.TemperatureAlarm2Threshold = ._SogliaSmsAlarm2
        End With

        With PannelloRing1
            settings.RingUsers = ._GET_UTENTI_RING
            settings.ModePulseRelay = ._PULSE_DELAY
            settings.ModeRelay = ._RMODE
            settings.ReplyFunction = ._SMS_FEEDBACK
            settings.PulseTextSms = ._SMS_PULSE_TEXT


            ' Each mode is copied into the other panel: the temperature mode into the ring panel,
            ' and the relay mode into the temperature panel.
            ._TMODE = PannelloTemperatura1._TMODE
            InvokeControl(Of PannelloTemperatura)(PannelloTemperatura1, Sub(x) x._RMODE = ._RMODE)

        End With

        With PannelloIngressi1
            ' The panel delay is multiplied by 10 for the device value, so 3 on the panel is
            ' stored as 30. VisualizzaImpostazioni divides by 10 again.
            settings.Input1Trigger = ._INPUT1_SMS_DELAY * 10
            settings.Input1SmsClose = ._INPUT1_TEXT_CLOSE
            settings.Input1SmsOpen = ._INPUT1_TEXT_OPEN
            settings.Input2Trigger = ._INPUT2_SMS_DELAY * 10
            settings.Input2SmsClose = ._INPUT2_TEXT_CLOSE
            settings.Input2SmsOpen = ._INPUT2_TEXT_OPEN

        End With

        With PannelloSim1
            settings.OperatorCode = ._OPERATOR_CODE
            settings.OperatorMode = ._OPERATOR_MODE
            settings.PincodeText = ._PIN_CODE
            settings.PinCodeEnabled = ._PIN_ENABLED
        End With

        With PannelloCredito1
            settings.CreditMode = ._CMODE
            settings.CreditNumberPhone = ._TEXT_NUMBER
            settings.CreditSmsBody = ._TEXT_SMS
        End With

        Return settings

    End Function


    ''' <summary>
    ''' Fills every panel from a settings object; it is called by SettingsLoaded and by a file load.
    ''' Alarm enables are shown as stored even under temperature mode 0, and the next
    ''' ImpostazioniScrittura call clears them. ImageButton4 is not touched here, but the next timer
    ''' check updates it.
    ''' </summary>
    Private Sub VisualizzaImpostazioni(ByVal settings As ButlerLibrary.ClassButlerSettings)

        With Me.PannelloAmministratori
            .Password = settings.Password
            .UtentiAmministratori = settings.Administrators
        End With

        With PannelloTemperatura1

            ._FUNZIONE_ANTIGELO = settings.FrostFunction
            ._FUNZIONE_AUTOMATICA = settings.AutomaticFunction
            ._FUNZIONE_NOTIFICA = settings.NotifyFunction
            ._ISTERESI_ANTIGELO = settings.FrostHysteresis
            ._ISTERESI_AUTOMATICO = settings.AutomaticHysteresis
            ._SOGLIA_ANTIGELO = settings.FrostThreshold
            ._SOGLIA_AUTOMATICO = settings.AutomaticThreshold
            ._TARATURA_SENSORE_ESTERNO = settings.NTC2Calibration
            ._TARATURA_SENSORE_INTERNO = settings.NTC1Calibration
            ._TESTO_SMS_NOTIFICA = settings.NotifyFrostSms
            ._TMODE = settings.ModeTemperature

        End With

        With PannelloSoglie1
            ._AbilitaSoglia1 = settings.TemperatureAlarm1Enabled
            ._AbilitaSoglia2 = settings.TemperatureAlarm2Enabled
            ._IsteresiSmsAlarm1 = settings.TemperatureAlarm1Hysteresis
            ._IsteresiSmsAlarm2 = settings.TemperatureAlarm2Hysteresis

            ._SmsAlarmT1Max = settings.TemperatureAlarm1SmsHigh
            ._SmsAlarmT1Min = settings.TemperatureAlarm1SmsLow
            ._SmsAlarmT2Max = settings.TemperatureAlarm2SmsHigh
            ._SmsAlarmT2Min = settings.TemperatureAlarm2SmsLow

            ._SogliaSmsAlarm1 = settings.TemperatureAlarm1Threshold
            ._SogliaSmsAlarm2 = settings.TemperatureAlarm2Threshold
        End With

        With PannelloRing1
            ._SET_UTENTI_RING(settings.RingUsers)
            ._PULSE_DELAY = settings.ModePulseRelay
            ._RMODE = settings.ModeRelay
            ._SMS_FEEDBACK = settings.ReplyFunction
            ._SMS_PULSE_TEXT = settings.PulseTextSms
        End With

        With PannelloIngressi1
            ' With the / operator, a stored 30 shows as 3, and a value that is not a multiple of
            ' 10 gives a fraction such as 3.5.
            ._INPUT1_SMS_DELAY = settings.Input1Trigger / 10
            ._INPUT1_TEXT_CLOSE = settings.Input1SmsClose
            ._INPUT1_TEXT_OPEN = settings.Input1SmsOpen
            ._INPUT2_SMS_DELAY = settings.Input2Trigger / 10
            ._INPUT2_TEXT_CLOSE = settings.Input2SmsClose
            ._INPUT2_TEXT_OPEN = settings.Input2SmsOpen

            ' This line needs the temperature block above to have run first, so the inputs panel
            ' gets the mode that was just loaded.
            ._TMODE = PannelloTemperatura1._TMODE
        End With

        With PannelloSim1
            ._OPERATOR_CODE = settings.OperatorCode
            ._OPERATOR_MODE = settings.OperatorMode
            ._PIN_CODE = settings.PincodeText

            ._PIN_ENABLED = settings.PinCodeEnabled
        End With

        With PannelloCredito1
            ._CMODE = settings.CreditMode
            ._TEXT_NUMBER = settings.CreditNumberPhone
            ._TEXT_SMS = settings.CreditSmsBody
        End With

    End Sub

    ''' <summary>
    ''' Runs on a worker thread. After a successful factory reset, the UI stays locked and the
    ''' device is reset. In both outcomes the progress bar ends at 0.
    ''' </summary>
    Private Sub datidifabbrica()
        If Butler.FactorySettings Then
            InvokeControl(Of ProgressBar)(Me.ProgressBar1, Sub(x) x.Value = 0)
            InvokeControl(Of Form1)(Me, Sub(xx) xx.DISABILITA_UI())
            Butler.Reset()
        End If
        InvokeControl(Of ProgressBar)(ProgressBar1, Sub(x) x.Value = 0)
    End Sub

    ''' <summary>
    ''' A file load changes only the panels, not the device or curr. The Write button therefore
    ''' starts blinking until the values are written or read again, and a file that cannot be loaded
    ''' is reported in a message box.
    ''' </summary>
    Private Sub ButtonLoad_Click(sender As Object, e As EventArgs) Handles ButtonLoad.Click

        Dim f As New OpenFileDialog
        f.Filter = ".bin|*.bin"
        f.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim settings As New ButlerLibrary.ClassButlerSettings(Nothing)
                settings.Eeprom.LoadFile(f.FileName)
                VisualizzaImpostazioni(settings)
                MsgBox("File loaded")
            Catch ex As Exception
                MsgBox("Error: " & ex.Message)
            End Try

        End If
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click

        Dim f As New SaveFileDialog
        f.Filter = ".bin|*.bin"
        f.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Saves the current panel values, not the last values read from the device.
            If ImpostazioniScrittura.Eeprom.SaveFile(f.FileName) Then
                MsgBox(savedMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
            Else
                MsgBox("Error writing file: ")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts timer ticks between unsaved-change checks.
    ''' </summary>
    Dim timerblink As Integer
    ''' <summary>
    ''' Each tick polls for the device. On the tick after the counter reaches 5, a check runs, so
    ''' with 100 ms ticks the check comes every sixth tick, about every 600 ms.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Reset on every tick, so only the first tick uses the designer interval.
        Timer1.Interval = 100
        Butler.PollingUsbDevice()
        If timerblink = 5 Then
            timerblink = 0
            ' Compares the EEPROM images of the last-read snapshot and of the live panels. If they
            ' are equal, the Write button is plain. If they differ and Write is enabled, each
            ' check swaps white and orange, which gives a blink of about 1.2 seconds. If Write is
            ' disabled, the button stays plain.
            If ButlerLibrary.ByteConversion.ByteArrayCompare(curr.Eeprom.EepromToArray, ImpostazioniScrittura.Eeprom.EepromToArray) Then
                ImageButton9_Scrivi.BackColor = Color.White
                ImageButton9_Scrivi.ForeColor = Color.Black

            Else
                If ImageButton9_Scrivi.Enabled Then
                    If ImageButton9_Scrivi.BackColor = Color.White Then
                        ImageButton9_Scrivi.BackColor = Color.DarkOrange
                        ImageButton9_Scrivi.ForeColor = Color.White

                    Else
                        ImageButton9_Scrivi.BackColor = Color.White
                        ImageButton9_Scrivi.ForeColor = Color.Black
                    End If
                Else
                    ImageButton9_Scrivi.BackColor = Color.White
                    ImageButton9_Scrivi.ForeColor = Color.Black
                End If
            End If

        Else
            timerblink += 1
        End If


    End Sub

    ''' <summary>
    ''' Butler_Attached also calls this handler, passing its own sender and e. The read runs on a
    ''' lowest-priority worker thread through LeggiButler.
    ''' </summary>
    Private Sub ImageButton8_Leggi_Click(sender As Object, e As EventArgs) Handles ImageButton8_Leggi.Click

        DISABILITA_UI()
        ProgressBar1.Maximum = Butler.LoadSaveMaximumProgressValue
        Dim workerThread As New Thread(AddressOf LeggiButler)
        workerThread.Priority = ThreadPriority.Lowest
        workerThread.Start()
    End Sub


    ''' <summary>
    ''' The write runs on a worker thread, and ScriviButler reads the panels back on this thread
    ''' through Invoke.
    ''' </summary>
    Private Sub ImageButton9_Scrivi_Click(sender As Object, e As EventArgs) Handles ImageButton9_Scrivi.Click

        DISABILITA_UI()
        ProgressBar1.Maximum = Butler.LoadSaveMaximumProgressValue
        Dim workerThread As New Thread(AddressOf ScriviButler)
        workerThread.Priority = ThreadPriority.Lowest
        workerThread.Start()
    End Sub


    ''' <summary>
    ''' Opens the first PDF in the program folder whose path contains the model text and then stops.
    ''' If none matches, nothing happens.
    ''' </summary>
    Private Sub SMSB12TToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SMSB12TToolStripMenuItem.Click
        For Each pdfFile As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath, FileIO.SearchOption.SearchTopLevelOnly, "*.pdf")
            If pdfFile.Contains("SMSB12T") Then
                System.Diagnostics.Process.Start(pdfFile)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub SMSBM21TABToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SMSBM21TABToolStripMenuItem.Click
        For Each pdfFile As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath, FileIO.SearchOption.SearchTopLevelOnly, "*.pdf")
            If pdfFile.Contains("M21T") Then
                System.Diagnostics.Process.Start(pdfFile)
                Exit Sub
            End If
        Next
    End Sub
End Class
