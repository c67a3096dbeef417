''' <summary>
''' The library as the program drives it, through Butler, on the simulated unit.
''' </summary>
Public Class ButlerTests

    ''' <summary>
    ''' Returns a Butler already attached to the unit. The unit must be plugged before the call,
    ''' because the assertion expects a single PollingUsbDevice to find it.
    ''' </summary>
    Private Shared Function Attach(ByVal unit As SimulatedUnit) As Butler
        Dim b As New Butler
        b.PollingUsbDevice()
        Assert.True(b.IsAttached)
        Return b
    End Function

    <Fact>
    Public Sub AttachedAndDetachedFollowTheModelFile()
        ' A unit built with no model starts unplugged, so the first poll below raises no Attached.
        Using unit As New SimulatedUnit()
            Dim b As New Butler
            Dim attached, detached As Integer
            AddHandler b.Attached, Sub() attached += 1
            AddHandler b.Detached, Sub() detached += 1

            b.PollingUsbDevice()
            Assert.Equal(0, attached)

            unit.Plug("SMSBM21")
            ' Two polls on the same plugged unit still count one Attached. The event follows the
            ' change of state, not every poll that sees the unit.
            b.PollingUsbDevice()
            b.PollingUsbDevice()
            Assert.Equal(1, attached)
            Assert.Equal("SMSBM21", b.DeviceModel)
            ' The model word read from the unit also sets the matching product id.
            Assert.Equal(Butler.DeviceModels.PID_SMSBM21, b.PID)

            ' One poll after unplugging is enough to raise Detached and clear IsAttached.
            unit.Unplug()
            b.PollingUsbDevice()
            Assert.Equal(1, detached)
            Assert.False(b.IsAttached)
        End Using
    End Sub

    <Fact>
    Public Sub ReadSettingsReturnsTheUnitsEeprom()
        ' These settings are composed in memory, and their EEPROM image becomes the unit's stored
        ' contents, so the read below must give back these same values.
        Dim stored As New ClassButlerSettings
        stored.Password = "4321"
        stored.ModeRelay = 1
        stored.Input1SmsOpen = "door open"
        Dim ring As New ClassButlerSettings.Users
        ring.Add("+39333000299", "gate")
        stored.RingUsers = ring

        Using unit As New SimulatedUnit("SMSB12T", stored.Eeprom)
            Dim b = Attach(unit)
            Dim loaded As ClassButlerSettings = Nothing
            Dim raised As ClassButlerSettings = Nothing
            ' The settings object handed out by SettingsLoaded must carry the same ring user as
            ' the one ReadSettings returns, as the last checks show.
            AddHandler b.SettingsLoaded, Sub(s As Object, ByRef e As ClassButlerSettings) raised = e

            Assert.True(b.ReadSettings(loaded))

            Assert.Equal("4321", loaded.Password)
            Assert.Equal("door open", loaded.Input1SmsOpen)
            Assert.Equal("+39333000299", loaded.RingUsers.Single().Numero)
            Assert.Equal("gate", raised.RingUsers.Single().Nome)
            ' FIRST_OK is awaited rather than checked at once, since it may reach the unit after
            ' ReadSettings has returned.
            Assert.True(SimulatedUnit.WaitUntil(Function() unit.Commands().Contains("FIRST_OK")))
        End Using
    End Sub

    <Fact>
    Public Sub ReadSettingsStopsAfterPage40WhenTheRelayModeIsZero()
        ' ModeRelay stays at 0 here. Page 150 holds text in the unit, yet the loaded image keeps
        ' zero there and the read of that higher address is never sent: with relay mode 0 the read
        ' ends after page 40.
        Dim stored As New ClassButlerSettings
        stored.Eeprom.WritePage(150, "not read")
        Using unit As New SimulatedUnit("SMSB12T", stored.Eeprom)
            Dim b = Attach(unit)
            Dim loaded As ClassButlerSettings = Nothing
            Assert.True(b.ReadSettings(loaded))
            Assert.DoesNotContain("READ_EEPROM 2580", unit.Commands())
            Assert.Equal(0, loaded.Eeprom.ReadPage(150).BYTE_00)
        End Using
    End Sub

    <Fact>
    Public Sub WriteSettingsStoresTheChangesAndApplies()
        ' The unit starts with a blank EEPROM, so everything the assertions decode was put there
        ' by WriteSettings.
        Using unit As New SimulatedUnit("SMSB12T")
            Dim b = Attach(unit)
            Dim settings As New ClassButlerSettings
            settings.Password = "9876"
            settings.ModeRelay = 1
            Dim ring As New ClassButlerSettings.Users
            ' Four ring users, so the readback checks their order as well as that none is dropped.
            For i = 1 To 4
                ring.Add("+3934500000" & i, "t" & i)
            Next
            settings.RingUsers = ring
            Dim saved As Boolean
            AddHandler b.SettingsSaved, Sub() saved = True

            Assert.True(b.WriteSettings(settings))

            ' Decodes the unit's EEPROM after the write, independent of the object that was
            ' written.
            Dim written As New ClassButlerSettings(unit.Eeprom())
            Assert.Equal("9876", written.Password)
            Assert.Equal({"+39345000001", "+39345000002", "+39345000003", "+39345000004"}, written.RingUsers.Select(Function(u) u.Numero).ToArray())
            ' APPLY must be the last command, after every page write, and SettingsSaved must have
            ' fired by then.
            Assert.True(SimulatedUnit.WaitUntil(Function() unit.Commands().Last() = "APPLY"))
            Assert.True(saved)

            ' A unit that acknowledges no page makes the write fail instead of waiting for ever.
            GetType(Butler).GetProperty("IHidDevice", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(b, New SilentDevice)
            ' Running the write on a pool task keeps the test thread free to time it. Wait(15000)
            ' returning True with a False result shows WriteSettings gives up within 15 s.
            Dim unanswered = Threading.Tasks.Task.Run(Function() b.WriteSettings(settings))
            Assert.True(unanswered.Wait(15000))
            Assert.False(unanswered.Result)
        End Using
    End Sub

    ''' <summary>
    ''' A unit that takes every report and answers none.
    ''' </summary>
    Private Class SilentDevice
        Implements HidLibrary.IHidDevice
        ''' <summary>
        ''' Declared only to satisfy the interface; nothing raises it, so no written page is ever
        ''' acknowledged.
        ''' </summary>
        Public Event DataReceived As HidLibrary.DataReceivedEventHandler Implements HidLibrary.IHidDevice.DataReceived
        ''' <summary>
        ''' The identity properties stay at their defaults, 0 and Nothing.
        ''' </summary>
        Public ReadOnly Property VendorID As Integer Implements HidLibrary.IHidDevice.VendorID
        Public ReadOnly Property ProductID As Integer Implements HidLibrary.IHidDevice.ProductID
        Public ReadOnly Property Version As Integer Implements HidLibrary.IHidDevice.Version
        Public ReadOnly Property ProductName As String Implements HidLibrary.IHidDevice.ProductName

        ''' <summary>
        ''' No input thread is started, so no report can come back.
        ''' </summary>
        Public Sub StartInPipeThread() Implements HidLibrary.IHidDevice.StartInPipeThread
        End Sub

        ''' <summary>
        ''' Hands back a blank 65-byte report, so Butler has a report of that size to fill before
        ''' writing.
        ''' </summary>
        Public Function GetEmptyReport(ByVal type As HidLibrary.HidReportType) As HidLibrary.HidReport Implements HidLibrary.IHidDevice.GetEmptyReport
            Return New HidLibrary.HidReport(65)
        End Function

        ''' <summary>
        ''' Takes each report and drops it.
        ''' </summary>
        Public Sub WriteOutPipeReport(ByVal report As HidLibrary.HidReport) Implements HidLibrary.IHidDevice.WriteOutPipeReport
        End Sub
    End Class

    <Fact>
    Public Sub StatusReportsReachStatusChanged()
        ' Unplugged at first, so the status file is in place before the attach.
        Using unit As New SimulatedUnit()
            Dim line1(61) As Byte
            line1(0) = Asc("-") : line1(1) = 5 : line1(2) = 5   ' internal probe -5.5
            line1(6) = 17 : line1(7) = 1                       ' signal 17, service
            ' The IMEI text goes as ASCII from offset 27 of the first status line.
            System.Text.Encoding.ASCII.GetBytes("356938035643809").CopyTo(line1, 27)
            line1(60) = 3                                      ' LED code 3
            Dim line2(61) As Byte
            ' The counter is two bytes, high first: 1 × 256 + 44 = 300.
            line2(0) = 1 : line2(1) = 44                       ' SMS counter 300
            ' The first line keeps spaces between the hex pairs and the second has none, so both
            ' spellings of a status line are read.
            File.WriteAllLines(unit.FilePath("status.txt"), {BitConverter.ToString(line1).Replace("-", " "), BitConverter.ToString(line2).Replace("-", "")})
            unit.Plug("SMSB12T")
            Dim b = Attach(unit)
            Dim status As ClassButlerStatus = Nothing
            AddHandler b.StatusChanged, Sub(s As Object, ByRef e As ClassButlerStatus) status = e

            Assert.True(SimulatedUnit.WaitUntil(Function() status IsNot Nothing))

            ' The probe is built from sign '-', whole part 5 and tenths 5, giving -5.5.
            Assert.Equal(-5.5F, status.GetProbe().NTCinternal)
            Assert.Equal(17, status.Signal)
            Assert.Equal("356938035643809", status.IMEI)
            Assert.Equal(3, status.LedCode)
            Assert.Equal(300, status.SMS_COUNTER)
        End Using
    End Sub

    <Fact>
    Public Sub DebugTextReachesDebugReceived()
        Using unit As New SimulatedUnit("SMSB12T")
            Dim b = Attach(unit)
            ' A concurrent queue, since the handler may run on a thread other than the test's.
            Dim messages As New Concurrent.ConcurrentQueue(Of String)
            AddHandler b.DebugReceived, Sub(s As Object, ByRef e As Butler.DebugReceivedEventArgs) messages.Enqueue(e.DebugMessage)
            File.WriteAllText(unit.FilePath("debug.txt"), "AT+CSQ" & vbLf)

            Assert.True(SimulatedUnit.WaitUntil(Function() messages.Count > 0))
            ' The trailing newline is gone and the text arrives prefixed with "**".
            Assert.Equal("**AT+CSQ", messages.First())
        End Using
    End Sub

    <Fact>
    Public Sub ResetAndBootModeReachTheUnit()
        Using unit As New SimulatedUnit("SMSBM21")
            Dim b = Attach(unit)
            b.Reset()
            Assert.True(SimulatedUnit.WaitUntil(Function() unit.Commands().Contains("RESET_DEVICE")))

            b.BootMode()
            Assert.True(SimulatedUnit.WaitUntil(Function() File.ReadAllText(unit.FilePath("model")) = "BOOTLOADER"))
            Assert.Equal("SMSBM21", File.ReadAllText(unit.FilePath("model.before")))
        End Using
    End Sub
End Class
