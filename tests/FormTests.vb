
''' <summary>
''' The program's jobs through Form1, created as the program creates it, on the simulated unit.
''' The form lives on UiThread; the test reads and acts through UiThread.Run.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Invokes a Form1 method by name on the UI thread, public or not, and returns its result as
    ''' Object. This lets the tests run click handlers and private helpers the way the window itself
    ''' would.
    ''' </summary>
    Private Shared Function Call_(ByVal form As Form1, ByVal name As String, ParamArray args() As Object) As Object
        Return UiThread.Run(Function() GetType(Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(form, args))
    End Function

    ''' <summary>
    ''' Creates and shows the form on UiThread, so its controls belong to that thread. Every later
    ''' read or change of them must go through UiThread.Run.
    ''' </summary>
    Private Shared Function Open() As Form1
        Return UiThread.Run(Function()
                                Dim form As New Form1
                                form.Show()
                                Return form
                            End Function)
    End Function

    Private Shared Sub Close(ByVal form As Form1)
        ' Disposed on the same thread that created it.
        UiThread.Run(Sub() form.Dispose())
    End Sub

    ''' <summary>
    ''' Opens the window and waits for the automatic read that follows the unit's attach.
    ''' </summary>
    Friend Shared Function OpenWithUnit() As Form1
        ' The unit must already be plugged, otherwise the attach read never comes and the wait
        ' fails.
        Dim form = Open()
        ' Together these three conditions mark the automatic read as finished: the main panel is
        ' shown, the write button is enabled again and the progress bar is back at zero.
        Assert.True(UiThread.WaitUntil(Function() form.PanelPrincipale.Visible AndAlso form.ImageButton9_Scrivi.Enabled AndAlso form.ProgressBar1.Value = 0))
        Return form
    End Function

    Private Shared Function StoredSettings() As ClassButlerSettings
        ' One value for each panel, so the attach test can see every panel filled from the unit.
        Dim s As New ClassButlerSettings
        s.Password = "1234"
        Dim admins As New ClassButlerSettings.Users
        ' An administrator with an empty name; only the number is checked.
        admins.Add("+39111222", "")
        s.Administrators = admins
        s.ModeRelay = 2
        s.ModePulseRelay = 7
        Dim ring As New ClassButlerSettings.Users
        ring.Add("+39333444", "gate")
        s.RingUsers = ring
        s.ModeTemperature = 1
        s.AutomaticThreshold = 22
        s.Input1SmsOpen = "door open"
        s.PinCodeEnabled = True
        s.PincodeText = "4321"
        s.CreditMode = 3
        s.CreditNumberPhone = "4916"
        s.CreditSmsBody = "SALDO"
        Return s
    End Function

    <Fact>
    Public Sub AttachReadsTheUnitIntoThePanelsAndDetachDisablesThem()
        ' The unit holds these settings before the window opens, so the read after the attach
        ' brings them into the panels.
        Using unit As New SimulatedUnit("SMSB12T", StoredSettings().Eeprom)
            Dim form = OpenWithUnit()
            ' Each value is checked through its panel's own property, which shows the read reached
            ' every panel.
            UiThread.Run(Sub()
                             Assert.Equal("1234", form.PannelloAmministratori.Password)
                             Assert.Equal("+39111222", form.PannelloAmministratori.UtentiAmministratori.Single().Numero)
                             Assert.Equal(2, form.PannelloRing1._RMODE)
                             Assert.Equal(7, form.PannelloRing1._PULSE_DELAY)
                             Assert.Equal("gate", form.PannelloRing1._GET_UTENTI_RING.Single().Nome)
                             Assert.Equal(1, form.PannelloTemperatura1._TMODE)
                             Assert.Equal(22, form.PannelloTemperatura1._SOGLIA_AUTOMATICO)
                             Assert.Equal("door open", form.PannelloIngressi1._INPUT1_TEXT_OPEN)
                             Assert.True(form.PannelloSim1._PIN_ENABLED)
                             Assert.Equal("4321", form.PannelloSim1._PIN_CODE)
                             Assert.Equal(3, form.PannelloCredito1._CMODE)
                             Assert.Equal("SALDO", form.PannelloCredito1._TEXT_SMS)
                         End Sub)

            ' Unplugging hides the main panel and disables both the tabs and the read button.
            unit.Unplug()
            Assert.True(UiThread.WaitUntil(Function() Not form.PanelPrincipale.Visible))
            UiThread.Run(Sub()
                             Assert.False(form.TabControl1.Enabled)
                             Assert.False(form.ImageButton8_Leggi.Enabled)
                         End Sub)
            Close(form)
        End Using
    End Sub

    <Fact>
    Public Sub EveryPanelReachesTheUnitOnWriteAndWriteBlinksUntilThen()
        Using unit As New SimulatedUnit("SMSB12T")
            Dim form = OpenWithUnit()
            ' The changes go in two batches, and each batch is followed by waiting for the orange
            ' blink of the write button.
            UiThread.Run(Sub()
                             form.PannelloAmministratori.Password = "5678"
                             Dim admins As New ClassButlerSettings.Users
                             admins.Add("+39000111", "")
                             form.PannelloAmministratori.UtentiAmministratori = admins
                             form.PannelloTemperatura1._TMODE = 1
                             form.PannelloTemperatura1._SOGLIA_AUTOMATICO = 25
                         End Sub)
            ' Once the panels are read again (the blink), a selected sensor lets the alarms tab open.
            Assert.True(UiThread.WaitUntil(Function() form.ImageButton9_Scrivi.BackColor = Drawing.Color.DarkOrange))
            UiThread.Run(Sub()
                             Assert.True(form.ImageButton4.Enabled)
                             ' Checking the button is what switches TabControl1 to TabPage4, where
                             ' the alarm fields are set.
                             form.ImageButton4.Checked = True
                             Assert.Same(form.TabPage4, form.TabControl1.SelectedTab)
                             form.PannelloSoglie1._AbilitaSoglia1 = True
                             form.PannelloSoglie1._SogliaSmsAlarm1 = 30
                             form.PannelloSoglie1._SmsAlarmT1Max = "too hot"
                             Dim ring As New ClassButlerSettings.Users
                             ring.Add("+39333555", "relay")
                             form.PannelloRing1._SET_UTENTI_RING(ring)
                             form.PannelloRing1._RMODE = 3
                             form.PannelloIngressi1._INPUT1_TEXT_OPEN = "open"
                             form.PannelloIngressi1._INPUT1_SMS_DELAY = 3
                             form.PannelloSim1._PIN_ENABLED = True
                             form.PannelloSim1._PIN_CODE = "9999"
                             form.PannelloCredito1._CMODE = 2
                             form.PannelloCredito1._TEXT_NUMBER = "4916"
                         End Sub)

            ' Waits for the blink again after the second batch, so the write picks up every
            ' change.
            Assert.True(UiThread.WaitUntil(Function() form.ImageButton9_Scrivi.BackColor = Drawing.Color.DarkOrange))
            ' Runs the write click handler as a click would, with the form as sender.
            Call_(form, "ImageButton9_Scrivi_Click", form, EventArgs.Empty)
            Assert.False(UiThread.Run(Function() form.ImageButton9_Scrivi.Enabled))     ' no second write meanwhile
            ' The attach read sent one FIRST_OK. A second one, together with the write button
            ' enabled again, marks the write job as finished.
            Assert.True(UiThread.WaitUntil(Function() unit.Commands().Count(Function(c) c = "FIRST_OK") = 2 AndAlso form.ImageButton9_Scrivi.Enabled))

            ' Decodes the unit's EEPROM after the write, so each panel's value is checked where it
            ' landed.
            Dim written As New ClassButlerSettings(unit.Eeprom())
            Assert.Equal("5678", written.Password)
            Assert.Equal("+39000111", written.Administrators.Single().Numero)
            Assert.Equal(1, written.ModeTemperature)
            Assert.Equal(25, written.AutomaticThreshold)
            Assert.True(written.TemperatureAlarm1Enabled)
            Assert.Equal(30, written.TemperatureAlarm1Threshold)
            Assert.Equal("too hot", written.TemperatureAlarm1SmsHigh)
            Assert.Equal(3, written.ModeRelay)
            Assert.Equal("relay", written.RingUsers.Single().Nome)
            Assert.Equal("open", written.Input1SmsOpen)
            ' The panel's SMS delay of 3 is written as Input1Trigger 30, ten times the value
            ' shown.
            Assert.Equal(30, written.Input1Trigger)
            Assert.True(written.PinCodeEnabled)
            Assert.Equal("9999", written.PincodeText)
            Assert.Equal(2, written.CreditMode)
            Assert.Equal("4916", written.CreditNumberPhone)
            ' APPLY has already been sent by the time the job ends.
            Assert.Contains("APPLY", unit.Commands())
            ' After the write the button goes back to white.
            Assert.True(UiThread.WaitUntil(Function() form.ImageButton9_Scrivi.BackColor = Drawing.Color.White, 3))
            Close(form)
        End Using
    End Sub

    <Fact>
    Public Sub OtherSettingsShowTheOperatorReadAndLeaveTheDirtyCheckEqual()
        ' Two images are tried: one with a manual operator set, and the factory default image.
        Dim manual As New ClassButlerSettings
        manual.OperatorMode = 1
        manual.OperatorCode = "22210"                  ' not the first Italy row in name order
        Dim factory As New ClassEeprom
        ' The factory image is looked for in the folder of the test binaries.
        Assert.True(factory.LoadFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "factorydefault0.eep")))
        For Each eeprom In {manual.Eeprom, factory}
            Using unit As New SimulatedUnit("SMSB12T", eeprom)
                Dim form = OpenWithUnit()
                ' Checking ImageButton7 shows the other settings page, where the operator read
                ' from the unit is displayed.
                UiThread.Run(Sub() form.ImageButton7.Checked = True)
                ' curr is the form's private copy of the settings last read from the unit.
                Dim curr As ClassButlerSettings = UiThread.Run(Function() GetType(Form1).GetField("curr", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
                ' ImpostazioniScrittura collects what the panels show into settings. Equal bytes
                ' mean that showing the settings and collecting them again changes nothing, so
                ' nothing counts as changed.
                Dim panels As ClassButlerSettings = Call_(form, "ImpostazioniScrittura")
                Assert.Equal(curr.Eeprom.EepromToArray, panels.Eeprom.EepromToArray)
                ' The manual operator code must survive the trip through the panel's operator
                ' list.
                If eeprom Is manual.Eeprom Then Assert.Equal("22210", panels.OperatorCode)
                Close(form)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub StatusAndDebugReportsShowInTheWindow()
        Dim settings As New ClassButlerSettings
        ' Temperature mode 1, so the internal probe label is filled.
        settings.ModeTemperature = 1
        Using unit As New SimulatedUnit("SMSB12T", settings.Eeprom)
            Dim form = OpenWithUnit()
            ' The window's thread is captured to compare with the thread on which Label1 changes.
            Dim windowThread = UiThread.Run(Function() Threading.Thread.CurrentThread)
            Dim labelChangedOn As Threading.Thread = Nothing
            UiThread.Run(Sub() AddHandler form.Label1.TextChanged, Sub() labelChangedOn = Threading.Thread.CurrentThread)
            Dim line1(61) As Byte
            ' The probe is built from sign '+', whole part 21 and tenths 5, giving 21.5.
            line1(0) = Asc("+") : line1(1) = 21 : line1(2) = 5  ' internal probe 21.5
            line1(6) = 17 : line1(7) = 1
            System.Text.Encoding.ASCII.GetBytes("356938035643809").CopyTo(line1, 27)
            line1(60) = 2                                      ' LED code 2
            Dim line2(61) As Byte
            ' The purchase date goes as ASCII from offset 2 of the second status line.
            System.Text.Encoding.ASCII.GetBytes("24/05/17").CopyTo(line2, 2)   ' purchase date
            ' Both lines are packed hex without spaces.
            File.WriteAllLines(unit.FilePath("status.txt"), {BitConverter.ToString(line1).Replace("-", ""), BitConverter.ToString(line2).Replace("-", "")})
            File.WriteAllText(unit.FilePath("debug.txt"), "+CREG: 1" & vbLf)

            Assert.True(UiThread.WaitUntil(Function() form.PannelloStato1.LabelImeiValue.Text = "356938035643809"))
            ' The expected text is built with the current culture's decimal separator, formatted
            ' "0.0" and followed by °C.
            Assert.True(UiThread.WaitUntil(Function() form.PannelloTemperatura1.Controls.Find("LabelG_sens_int", True)(0).Text = (21.5F).ToString("0.0") & "°C"))
            ' The debug line shows in the list with the "**" prefix.
            Assert.True(UiThread.WaitUntil(Function() form.PannelloStato1.ListBoxDebug.Items.Contains("**+CREG: 1")))
            ' error2 is a private text of the form. With LED code 2 in the report, Label1 shows it
            ' and PictureBox1 becomes visible.
            Dim error2 = GetType(Form1).GetField("error2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
            Assert.True(UiThread.WaitUntil(Function() form.Label1.Text = error2 AndAlso form.PictureBox1.Visible))
            ' The report comes in on the USB input thread; Butler hands it to Form1 on the window's thread.
            Assert.Same(windowThread, labelChangedOn)
            UiThread.Run(Sub()
                             Assert.Equal("17", form.PannelloStato1.LabelSignalValue.Text)
                             ' The model shown is the unit's model word.
                             Assert.Equal("SMSB12T", form.PannelloStato1.LabelModelValue.Text)
                             Assert.Equal("24/05/17", form.PannelloStato1.LabelPurchaseDateValue.Text)
                         End Sub)
            Close(form)
        End Using
    End Sub

    <Fact>
    Public Sub TheLanguageMenuSetsTheTextsAndTheStoredChoice()
        ' No unit is plugged; the language change needs no device.
        Using unit As New SimulatedUnit()
            Dim form = Open()
            ' German texts are read from the Butlers.de resources of the program's own assembly,
            ' to compare them with the menu and panel labels.
            Dim de As New Resources.ResourceManager("Butlers.de", GetType(Form1).Assembly)
            UiThread.Run(Sub() form.PannelloTemperatura1._TMODE = 1)
            Call_(form, "DeToolStripMenuItem_Click", form, EventArgs.Empty)
            UiThread.Run(Sub()
                             Assert.Equal(1, form.PannelloTemperatura1._TMODE)     ' the thermostat shown stays
                             Assert.Equal(de.GetString("String001"), form.ToolStripMenuItem1_FILE.Text)
                             Assert.Equal(de.GetString("String601"), form.PannelloRing1.LabelMain.Text)
                             Assert.True(form.ToolStripMenuItemDe.Checked)
                         End Sub)
            ' The choice is stored in My.Settings.Localized. Switching back to Italian stores
            ' "/it" and unchecks German.
            Assert.Equal("/de", Butlers.My.Settings.Localized)

            Call_(form, "ItToolStripMenuItem_Click", form, EventArgs.Empty)
            UiThread.Run(Sub() Assert.False(form.ToolStripMenuItemDe.Checked))
            Assert.Equal("/it", Butlers.My.Settings.Localized)
            Close(form)
        End Using
    End Sub

    <Fact>
    Public Sub ABinFileSavedFromThePanelsLoadsBackIntoThem()
        ' No unit is plugged, so the window is opened with Open, since no read is awaited.
        Using unit As New SimulatedUnit()
            Dim form = Open()
            Dim file = Path.Combine(unit.Folder, "config.bin")
            UiThread.Run(Sub()
                             form.PannelloAmministratori.Password = "2468"
                             form.PannelloIngressi1._INPUT2_TEXT_CLOSE = "closed"
                         End Sub)
            ' The panel values are collected into settings and saved as a bin file.
            Dim saved As ClassButlerSettings = Call_(form, "ImpostazioniScrittura")
            Assert.True(saved.Eeprom.SaveFile(file))

            ' The panels are overwritten, so the reload has something to restore.
            UiThread.Run(Sub()
                             form.PannelloAmministratori.Password = "0000"
                             form.PannelloIngressi1._INPUT2_TEXT_CLOSE = ""
                         End Sub)
            ' Built with Nothing, it still provides an Eeprom to load the file into.
            Dim loaded As New ClassButlerSettings(Nothing)
            loaded.Eeprom.LoadFile(file)
            ' VisualizzaImpostazioni puts the loaded settings back into the panels.
            Call_(form, "VisualizzaImpostazioni", loaded)

            UiThread.Run(Sub()
                             Assert.Equal("2468", form.PannelloAmministratori.Password)
                             Assert.Equal("closed", form.PannelloIngressi1._INPUT2_TEXT_CLOSE)
                         End Sub)
            Close(form)
        End Using
    End Sub
End Class
