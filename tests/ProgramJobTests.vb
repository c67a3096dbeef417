
''' <summary>
''' The jobs that leave the main window: factory settings, firmware update, check for updates.
''' </summary>
Public Class ProgramJobTests

    <Fact>
    Public Sub FactorySettingsWriteTheModelsFileToTheUnitThenReset()
        ' The image deliberately carries a password and an input 1 text, so the test can see them
        ' replaced by the factory file.
        Dim junk As New ClassButlerSettings
        junk.Password = "9999"
        junk.Input1SmsOpen = "no input 1 on this model"
        Using unit As New SimulatedUnit("SMSBM21", junk.Eeprom)
            Dim form = FormTests.OpenWithUnit()
            ' The model is SMSBM21, and the form opened on it shows the input 1 open text as empty
            ' even though the image holds one.
            Assert.Equal("", UiThread.Run(Function() form.PannelloIngressi1._INPUT1_TEXT_OPEN))
            ' The private click handler is invoked by reflection on the loop thread, with the form
            ' as sender.
            UiThread.Run(Sub() GetType(Form1).GetMethod("ButtonFactory_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty}))
            ' The command log is polled from the test thread until the unit has been told
            ' RESET_DEVICE.
            Assert.True(SimulatedUnit.WaitUntil(Function() unit.Commands().Contains("RESET_DEVICE")))

            Dim factory As New ClassEeprom
            ' The reference image is read from the test's base directory, and its pages 0 and 511
            ' must match what the unit now holds.
            Assert.True(factory.LoadFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "factorydefault1.eep")))
            Dim written = unit.Eeprom()
            Assert.Equal(factory.ReadPage(0).TOARRAY, written.ReadPage(0).TOARRAY)
            Assert.Equal(factory.ReadPage(511).TOARRAY, written.ReadPage(511).TOARRAY)
            Assert.DoesNotContain("WRITE_EEPROM 0200", unit.Commands())     ' page 8 only in admin mode
            Assert.Contains("APPLY", unit.Commands())
            ' The job is finished only once the unit has logged FIRST_OK twice and the tab control
            ' is enabled again. Both are read on the loop thread on every poll.
            Assert.True(UiThread.WaitUntil(Function() unit.Commands().Count(Function(c) c = "FIRST_OK") = 2 AndAlso form.TabControl1.Enabled))
            UiThread.Run(Sub() form.Dispose())
        End Using
    End Sub

    <Fact>
    Public Sub AFirmwareFileLoadsAndTheFlasherReachesTheUnit()
        ' A two-record Intel HEX text, with CRLF line endings, plays the firmware.
        Dim hex = ":100000000C9434000C9446000C9446000C9446006A" & vbCrLf & ":00000001FF" & vbCrLf
        Dim work = Path.Combine(Path.GetTempPath(), "butler-fw-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(work)
        ' An empty, executable boot.exe stands in for the flasher. It is found through the current
        ' directory, which is switched to this folder around each update call.
        File.WriteAllText(Path.Combine(work, "boot.exe"), "")
        Process.Start("chmod", "+x " & Path.Combine(work, "boot.exe")).WaitForExit()
        Dim keep = Environment.CurrentDirectory
        Using unit As New SimulatedUnit("BOOTLOADER")
            ' The unit is plugged as BOOTLOADER. After flashing, its model file must hold what
            ' this file holds.
            File.WriteAllText(unit.FilePath("model.before"), "SMSB12T")
            Dim dialog = UiThread.Run(Function() New Bootloader)
            Dim fields = GetType(Bootloader)
            ' The dialog's private key is read so the firmware can be encrypted the way the dialog
            ' expects.
            Dim key As String = fields.GetField("key", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
            ' The firmware file format is "version;Base64 ciphertext".
            Dim firmware = "2.1;" & Convert.ToBase64String(Crypto.Encrypt(hex, key))

            ' What Load Firmware does with the chosen file
            Dim version = Split(firmware, ";")(0)
            ' The decrypted text is placed in the dialog's field directly, in place of choosing a
            ' file.
            fields.GetField("decryptedfile", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(dialog, Crypto.Decrypt(Split(firmware, ";")(1), key))
            Assert.Equal("2.1", version)

            ' Finally restores the process-wide current directory even if the update throws, so
            ' later tests do not run in the temp folder.
            Try
                Environment.CurrentDirectory = work
                dialog.FirmwareUpdate()
            Finally
                Environment.CurrentDirectory = keep
            End Try

            ' The unit must receive exactly the plaintext HEX, including its CRLF line breaks.
            Assert.Equal(hex, File.ReadAllText(unit.FilePath("firmware.hex")))
            Assert.Equal("SMSB12T", File.ReadAllText(unit.FilePath("model")).Trim())
            ' The dialog's log box must eventually mention "Reset". It is read on the loop thread
            ' on every poll.
            Assert.True(UiThread.WaitUntil(Function() dialog.Controls.Find("TextBox1", True)(0).Text.Contains("Reset")))

            ' The unit has left boot mode, so the flasher fails now, and the dialog says so.
            Dim again As New Threading.Thread(Sub() dialog.FirmwareUpdate()) With {.IsBackground = True}
            ' The second run blocks until its error box is closed, so it runs on its own
            ' background thread while the test thread looks for the box by title among the open
            ' forms.
            Dim errorBox = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Error Program")
            Try
                Environment.CurrentDirectory = work
                again.Start()
                Assert.True(SimulatedUnit.WaitUntil(Function() errorBox() IsNot Nothing))
            Finally
                Environment.CurrentDirectory = keep
            End Try
            ' The box is closed through Invoke on the thread that owns it, which lets the blocked
            ' update call return.
            errorBox().Invoke(Sub() errorBox().Close())
            ' The update thread must finish within 5000 ms once the box is gone.
            Assert.True(again.Join(5000))
            UiThread.Run(Sub() dialog.Dispose())
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdateCheckTellsANewerAndTheSameVersionApart()
        Dim served As String = ""
        Using listener As New Net.HttpListener
            ' The listener takes the scheme, host and port of the configured update address, so
            ' the form's check reaches this server.
            listener.Prefixes.Add(New Uri(Butlers.My.Settings.UpdateUrl).GetLeftPart(UriPartial.Authority) & "/")
            listener.Start()
            Dim server As New Threading.Thread(Sub()
                                                   Try
                                                       ' Every request is answered with whatever "served"
                                                       ' holds at that moment. Stopping the listener makes
                                                       ' GetContext throw, which ends the loop through the
                                                       ' empty Catch.
                                                       Do
                                                           Dim context = listener.GetContext()
                                                           Dim body = Text.Encoding.ASCII.GetBytes(served)
                                                           context.Response.OutputStream.Write(body, 0, body.Length)
                                                           context.Response.Close()
                                                       Loop
                                                   Catch ex As Exception
                                                   End Try
                                               End Sub) With {.IsBackground = True}
            server.Start()
            Dim form = UiThread.Run(Function() New Form1)
            ' Each call runs the check once on the loop thread and returns its message text.
            Dim check = Function() CStr(UiThread.Run(Function() form.EsitoAggiornamenti()))

            ' A version higher than the assembly's must be reported by number.
            served = "99.0.0.0"
            Assert.Contains("99.0.0.0", check())
            ' Serving the assembly's own version must give the "up to date" message.
            served = GetType(Form1).Assembly.GetName().Version.ToString()
            Assert.Contains("up to date", check())
            listener.Stop()
            ' With the listener stopped, the request fails and the message starts with "Unable".
            Assert.StartsWith("Unable", check())
            UiThread.Run(Sub() form.Dispose())
        End Using
    End Sub
End Class
