' Finds one of three USB HID products with a fixed vendor ID, tracks whether it is attached, and
' reads and writes its EEPROM in pages addressed as page*64 that carry 60 data bytes each. Each
' call to PollingUsbDevice checks whether a device is present and raises Attached or Detached only
' when that changes. Opening a device starts its input pipe, so IHidDevice_DataReceived decodes
' each incoming 65-byte report. The handler publishes the last page read, the last write
' acknowledged, status pairs and debug text in shared fields that ReadEEprom and WriteEEprom poll.
' The public settings, factory-reset and command methods build on those two transfer loops, which
' wait for BusyFlag to clear before starting.
Imports HidLibrary

Public Class Butler
    ''' <summary>
    ''' Vendor ID that every product ID in DeviceModels is matched against.
    ''' </summary>
    Private Const VID As Integer = &H4D8
    Private HidControl As HidLibrary.HidControl = HidLibrary.HidControl.GetInstance()
    Private WithEvents IHidDevice As HidLibrary.IHidDevice

    Event Attached(ByVal sender As Object, ByRef e As System.EventArgs)
    Event Detached(ByVal sender As Object, ByRef e As System.EventArgs)
    Event ProgressChanged(ByVal sender As Object, ByRef e As System.EventArgs)
    Event SettingsLoaded(ByVal sender As Object, ByRef e As ClassButlerSettings)
    Event SettingsSaved(ByVal sender As Object, ByRef e As System.EventArgs)
    Event StatusChanged(ByVal sender As Object, ByRef e As ClassButlerStatus)
    Event DebugReceived(ByVal sender As Object, ByRef e As DebugReceivedEventArgs)

    ''' <summary>
    ''' These values also serve as the USB product IDs checked by the predicates below; PID reports
    ''' which one the last poll matched.
    ''' </summary>
    Enum DeviceModels
        PID_SMSB12T = &HFB2A
        PID_SMSBM21 = &HFA2D
        PID_Bootloader = &H3C
    End Enum


    Class DebugReceivedEventArgs
        Private destr As String
        Sub New(ByVal data As String)
            destr = data
        End Sub

        ReadOnly Property DebugMessage As String
            Get
                Return destr
            End Get
        End Property
    End Class


    Class ProgressChangedEventArgs
        Inherits EventArgs
        Private _max As Integer
        Sub New(Optional ByVal range As Integer = 0)
            _max = range
        End Sub
        ReadOnly Property MaximumProgress
            Get
                Return _max
            End Get
        End Property
    End Class


    ''' <summary>
    ''' True from a poll that found a device until a later poll finds none or fails; it decides
    ''' whether Attached or Detached is raised.
    ''' </summary>
    Private AttachedState As Boolean

    ReadOnly Property PID As DeviceModels
        Get
            Return curr_pid
        End Get
    End Property
    ReadOnly Property IsAttached As Boolean
        Get
            Return AttachedState
        End Get
    End Property

    Private PollingThread As Threading.Thread
    ''' <summary>
    ''' Searches in a fixed order: first model, second model, then bootloader, so the first match in
    ''' that order wins. curr_pid is set after each search, so when nothing is found it is left at
    ''' PID_Bootloader. The input pipe is opened only on the change to attached; a device found
    ''' while already attached is stored in device but not reopened.
    ''' </summary>
    Sub PollingUsbDevice()
        Try

            device = HidControl.GetDeviceByPredicate(Function(a) IsSMSB12T(a))
            curr_pid = DeviceModels.PID_SMSB12T

            If device Is Nothing Then
                device = HidControl.GetDeviceByPredicate(Function(a) IsSMSBM21T(a))
                curr_pid = DeviceModels.PID_SMSBM21
            End If

            If device Is Nothing Then
                device = HidControl.GetDeviceByPredicate(Function(a) IsBootloader(a))
                curr_pid = DeviceModels.PID_Bootloader
            End If

            If Not device Is Nothing Then ' se un dispositivo è disponibile 
                If Not AttachedState Then ' se non è già comparso in precedenza
                    ' flag di attached = VERO
                    Me.IHidDevice = device
                    IHidDevice.StartInPipeThread()

                    AttachedState = True
                    _DeviceModel = IHidDevice.ProductName
                    Raise(AttachedEvent, New Object() {Me, New System.EventArgs()})
                End If

            Else ' se nessun dispositivo è connesso
                ' On detach the IHidDevice reference is kept; only the exception path sets it to
                ' Nothing.
                If AttachedState Then ' se era collegato prima
                    ' flag attached = FALSE
                    AttachedState = False
                    Raise(DetachedEvent, New Object() {Me, New System.EventArgs()})
                End If
            End If
        Catch ex As Exception ' se si verifica qualche errore
            ' Any failure, including one from a predicate or from starting the pipe, clears the
            ' device and raises Detached even if it was already detached.
            IHidDevice = Nothing
            AttachedState = False
            Raise(DetachedEvent, New Object() {Me, New System.EventArgs()})
        End Try
    End Sub

    ''' <summary>
    ''' Predicate for GetDeviceByPredicate that needs both vendor and product ID to match; the two
    ''' below follow the same pattern for the other IDs.
    ''' </summary>
    Private Function IsSMSB12T(ByVal device As HidLibrary.IHidDevice) As Boolean
        If device.VendorID = VID AndAlso device.ProductID = DeviceModels.PID_SMSB12T Then
            Return True
        End If
        Return False
    End Function

    Private Function IsSMSBM21T(ByVal device As HidLibrary.IHidDevice) As Boolean
        If device.VendorID = VID AndAlso device.ProductID = DeviceModels.PID_SMSBM21 Then
            Return True
        End If
        Return False
    End Function

    Private Function IsBootloader(ByVal device As HidLibrary.IHidDevice) As Boolean
        If device.VendorID = VID AndAlso device.ProductID = DeviceModels.PID_Bootloader Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' UsbDeviceRequest treats a count of exactly 65 here as a complete reply.
    ''' </summary>
    Private DataReceived As New List(Of Byte)
    Private ReadEepromBuffer As New ArrayList

    Private _DeviceModel As String
    ReadOnly Property DeviceModel As String
        Get
            Return _DeviceModel
        End Get
    End Property

    ReadOnly Property HwVersion As String
        Get
            ' The version is read as hex digits and scaled. For example, Version &H123 gives
            ' "123", then 1.23, which formats as "1.2". The Replace keeps a dot where the locale
            ' uses a comma as decimal separator.
            Return Format(Hex(IHidDevice.Version) / 100, "0.0").Replace(",", ".")
        End Get
    End Property

    ''' <summary>
    ''' Drops report byte 0 and copies bytes 1 to 60 into positions 0 to 59, leaving positions 60 to
    ''' 63 zero. For a page read these are the page data; for debug text they are the characters.
    ''' </summary>
    Function ReportToBytes64(ByVal hid As HidLibrary.HidDataReceivedEventArgs) As Byte()
        Dim i As Integer
        Dim arr(63) As Byte
        For i = 0 To 59
            arr(i) = hid(i + 1)
        Next
        Return arr
    End Function

    ''' <summary>
    ''' Copies the whole 65-byte report, byte 0 included, so status arrays keep the device's byte
    ''' positions.
    ''' </summary>
    Function ReportToBytes(ByVal hid As HidLibrary.HidDataReceivedEventArgs) As Byte()
        Dim arr(64) As Byte
        For i As Integer = 0 To 64
            arr(i) = hid(i)
        Next
        Return arr
    End Function

    ''' <summary>
    ''' These hold page numbers, not byte addresses, of the last page read and the last write
    ''' acknowledged; ReadEEprom and WriteEEprom spin on them while this handler updates them.
    ''' </summary>
    Private PageReadedAddress As Integer
    Private PageWritedAddress As Integer
    Private PageReaded As ClassEeprom.Page
    Private Sub IHidDevice_DataReceived(ByVal sender As Object, ByVal e As HidLibrary.HidDataReceivedEventArgs) Handles IHidDevice.DataReceived

        ' Only 65-byte reports are decoded. The checks below are independent Ifs, so one report
        ' can match more than one of them.
        If e Is Nothing Or e.Length <> 65 Then Exit Sub
        ' Trailing bytes 12,13 mark a page-read reply. The address in bytes 61 and 62 is divided
        ' by 64 to match the page*64 addresses sent, so a byte address of 2560 gives page 40.
        If e(63) = 12 And e(64) = 13 Then
            ' È UNA LETTURA
            ' The page is kept before its address is published, as ReadEEprom takes it on the address.
            PageReaded = New ClassEeprom.Page(ReportToBytes64(e))
            PageReadedAddress = ByteConversion.BytesToWord(e(61), e(62)) / 64
        End If
        If e(1) = HidRequests.ACK And Not (e(63) = 172 And e(64) = 173) Then
            ' È UNA SCRITTURA ... ACK (status report 2 carries the SMS counter's high byte here)
            PageWritedAddress = ByteConversion.BytesToWord(e(2), e(3)) / 64
        End If
        ' Status arrives as two reports. The first is kept until the second arrives, and only the
        ' second raises StatusChanged with both.
        If e(63) = 170 And e(64) = 171 Then
            Status1temp = ReportToBytes(e)
        End If
        If e(63) = 172 And e(64) = 173 Then
            Status2temp = ReportToBytes(e)
            Raise(StatusChangedEvent, New Object() {Me, New ClassButlerStatus(Status1temp, Status2temp)})
        End If
        ' Two leading 42 bytes mark debug text. The 60 payload bytes, markers included, are read
        ' as ASCII; NUL padding is trimmed, LF is dropped and CR becomes a space.
        If e(1) = 42 And e(2) = 42 Then
            Dim textmessage As String
            textmessage = System.Text.Encoding.ASCII.GetString(ReportToBytes64(e)).Trim(Chr(0))
            textmessage = textmessage.Replace(Chr(10), "")
            textmessage = textmessage.Replace(Chr(13), " ")
            Raise(DebugReceivedEvent, New Object() {Me, New DebugReceivedEventArgs(textmessage)})
        End If

    End Sub

    Private Status1temp As Byte()
    Private Status2temp As Byte()
    Private statustimer As Integer

    ''' <summary>
    ''' Set while ReadEEprom or WriteEEprom is transferring. Each waits for it to clear before
    ''' starting and clears it on both success and failure.
    ''' </summary>
    Private BusyFlag As Boolean
    Private device As HidLibrary.IHidDevice = Nothing
    Private curr_pid As DeviceModels

    ''' <summary>
    ''' Evaluated once at construction as the length of ReadEepromPages, 224. That matches the
    ''' ProgressChanged count of a full read; a read cut short at page 40 raises only 24.
    ''' </summary>
    Private _progressMax As Integer = ReadEepromPages.Length
    ReadOnly Property ProgressMaximum As Integer
        Get
            Return _progressMax
        End Get
    End Property

    ''' <summary>
    ''' Returns False instead of throwing. Page contents come from eeprom through ReadPage.
    ''' </summary>
    Private Function WriteEEprom(ByVal pages As Integer(), ByVal eeprom As ClassEeprom) As Boolean
        Try
            Do While BusyFlag
                Threading.Thread.Sleep(1)
            Loop
            BusyFlag = True
            Threading.Thread.Sleep(100)

            ' &HFFFF matches no page in any list here, so an acknowledgement left from an earlier
            ' transfer cannot satisfy the first page.
            PageWritedAddress = &HFFFF

            For Each page As Integer In pages

                Raise(ProgressChangedEvent, New Object() {Me, New System.EventArgs()})

                ' The byte address is written as four hex digits split into high and low bytes.
                ' For example, page 40 is 2560 = 0A00, giving 0A and 00; page 299 gives 4A and C0.
                Dim sAddress As String = String.Format("{0:X4}", page * 64)
                Dim bReport(64) As Byte

                bReport(0) = 0
                ' Byte 64 carries &H12.
                bReport(1) = HidRequests.WRITE_EEPROM
                bReport(2) = Integer.Parse(sAddress.Substring(0, 2), System.Globalization.NumberStyles.HexNumber)
                bReport(3) = Integer.Parse(sAddress.Substring(2, 2), System.Globalization.NumberStyles.HexNumber)
                ' Report bytes 4 to 63 carry the page's first 60 bytes.
                For i As Integer = 4 To 63
                    bReport(i) = eeprom.ReadPage(page).TOARRAY(i - 4)
                Next
                bReport(64) = &H12


                Dim r As HidLibrary.HidReport = IHidDevice.GetEmptyReport(HidLibrary.HidReportType.Output)
                r.Bytes = bReport

                ' A page whose acknowledgement does not come within about 100 ms is sent again; after
                ' 10 tries the write fails.
                Dim safecounter As Integer = 0
                ' The same report object is resent on each try. The exception ends the whole
                ' transfer, so later pages are not sent.
                Do While PageWritedAddress <> page
                    If safecounter = 10 Then Throw New Exception("troppi tentativi")
                    IHidDevice.WriteOutPipeReport(r)
                    safecounter += 1
                    For waited As Integer = 1 To 100
                        If PageWritedAddress = page Then Exit For
                        Threading.Thread.Sleep(1)
                    Next
                Loop

            Next
            BusyFlag = False
            Return True
        Catch ex As Exception
            BusyFlag = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' On success eeprom receives a new ClassEeprom holding only the pages read; on failure it is
    ''' left as passed in. Unlike WriteEEprom, each request is sent once and awaited for up to 10
    ''' seconds.
    ''' </summary>
    Private Function ReadEEprom(ByVal pages As Integer(), Optional ByRef eeprom As ClassEeprom = Nothing) As Boolean
        Do While BusyFlag
            Threading.Thread.Sleep(1)
        Loop
        BusyFlag = True
        Threading.Thread.Sleep(100)

        Try

            Dim ToRetEeprom As New ClassEeprom

            Dim startcounter As Boolean

            For Each page As Integer In pages

                Dim sAddress As String = String.Format("{0:X4}", page * 64)

                Dim bReport(64) As Byte

                bReport(0) = 0
                bReport(1) = HidRequests.READ_EEPROM
                bReport(2) = Integer.Parse(sAddress.Substring(0, 2), System.Globalization.NumberStyles.HexNumber)
                bReport(3) = Integer.Parse(sAddress.Substring(2, 2), System.Globalization.NumberStyles.HexNumber)
                bReport(4) = &H11

                Dim r As HidLibrary.HidReport = IHidDevice.GetEmptyReport(HidLibrary.HidReportType.Output)
                r.Bytes = bReport

                Raise(ProgressChangedEvent, New Object() {Me, New System.EventArgs()})
                IHidDevice.WriteOutPipeReport(r)
                Dim firsttime As Date = Now
                Do While PageReadedAddress <> page
                    Threading.Thread.Sleep(1) '1ms
                    If Now > firsttime.AddSeconds(10) Then Throw New Exception("Timeout exceed!!")
                Loop
                ToRetEeprom.WritePage(page, PageReaded)

                ' If byte 5 of page 0 is zero, the read stops after page 40. With ReadEepromPages
                ' this skips pages 100 and up and reads 24 pages, the same cut-off as the shorter
                ' list in WriteEepromPages.
                If page = 0 Then
                    If PageReaded.BYTE_05 = &H0 Then
                        startcounter = True
                    End If
                End If
                If page = 40 Then
                    If startcounter = True Then
                        Exit For
                    End If
                End If


            Next

            eeprom = ToRetEeprom

            BusyFlag = False

            Return True
        Catch ex As Exception
            BusyFlag = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Request codes travel in report byte 1. ACK is also the code the device returns in byte 1 of
    ''' a write acknowledgement.
    ''' </summary>
    Private Enum HidRequests As Integer
        ACK = &H1
        QUERY_DEVICE = &H2
        RESET_DEVICE = &H3
        READ_EEPROM = &H4
        WRITE_EEPROM = &H5
        DEV_STATUS = &H6
        APPLY = &H7
        TOGGLEOUT = &H8
        SYSTAT = &H9
        SYSTAT2 = &HA
        USB_RESET = &H10
        BOOT_MODE = &H11
        DEBUG_TEXT = &H12
    End Enum

    ''' <summary>
    ''' Codes sent by SendCommand. FIRST_OK shares &amp;HA with SYSTAT2 in HidRequests.
    ''' </summary>
    Enum ButlerCommand As Integer
        ACK = &H1
        RESET_DEVICE = &H3
        APPLY = &H7
        TOGGLEOUT = &H8
        BOOT_MODE = &H11
        DEBUG_TEXT = &H12
        FIRST_OK = &HA
    End Enum

    ''' <summary>
    ''' Sends a bare request code, then polls DataReceived once per millisecond for about timeout
    ''' milliseconds and copies it to databytes when it holds exactly 65 bytes. The timeout
    ''' exception is caught by its own handler, so a timeout and any other error both give False and
    ''' leave databytes unchanged.
    ''' </summary>
    Private Function UsbDeviceRequest(ByVal request As HidRequests, Optional ByRef databytes As Byte() = Nothing, Optional ByVal timeout As Integer = 100) As Boolean

        Try
            Dim Reportbuffer(64) As Byte
            Reportbuffer(0) = 0
            Reportbuffer(1) = request

            Dim r As HidLibrary.HidReport
            r = IHidDevice.GetEmptyReport(HidLibrary.HidReportType.Output)
            r.Bytes = Reportbuffer

            IHidDevice.WriteOutPipeReport(r)
            IHidDevice.StartInPipeThread()

            For i As Integer = 0 To timeout - 1
                If DataReceived.Count = 65 Then
                    ' ok ho ricevuto tutti i byte
                    databytes = DataReceived.ToArray
                    Return True
                End If
                Threading.Thread.Sleep(1)
            Next

            Throw New Exception("Read timeout elapsed")
        Catch ex As Exception
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Pages fetched by ReadSettings, 224 in all. Pages 8 and 39 are read but appear in neither
    ''' write list.
    ''' </summary>
    Private Function ReadEepromPages() As Integer()
        ' 0.5kbyte
        Return {0, 6, 8, 10, 11, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 38, 39, 40, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, _
            130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 165, 166, 167, 168, 169, 170, 171, 172, 173, 174, 175, 176, 177, 178, 179, 180, 181, _
            182, 183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209, 210, 211, 212, 213, 214, 215, 216, 217, 218, 219, 220, 221, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, 236, _
            237, 238, 239, 240, 241, 242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 255, 256, 257, 258, 259, 260, 261, 262, 263, 264, 265, 266, 267, 268, 269, 270, 271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 286, 287, 288, 289, 290, 291, 292, 293, 294, 295, 296, 297, 298, 299}
    End Function

    ''' <summary>
    ''' Relay mode 0 writes 22 pages ending at page 40; any other value adds pages 100 to 299, for
    ''' 222 in all.
    ''' </summary>
    Private Function WriteEepromPages(ByVal Settings As ClassButlerSettings) As Integer()
        ' PAGINE DA SCRIVERE 
        ' 0.25kbyte
        If Settings.ModeRelay = 0 Then
            Return {0, 6, 10, 11, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 38, 40}
        Else ' 1.7kbyte
            Return {0, 6, 10, 11, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 38, 40, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131, _
            132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 165, 166, 167, 168, 169, 170, 171, 172, 173, 174, 175, 176, 177, 178, 179, 180, 181, 182, 183, _
            184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209, 210, 211, 212, 213, 214, 215, 216, 217, 218, 219, 220, 221, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, _
            236, 237, 238, 239, 240, 241, 242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 255, 256, 257, 258, 259, 260, 261, 262, 263, 264, 265, 266, 267, 268, 269, 270, 271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 286, 287, _
            288, 289, 290, 291, 292, 293, 294, 295, 296, 297, 298, 299}
        End If
    End Function

    ''' <summary>
    ''' Lists every page from 0 to 511 for a full rewrite. Without admin, index 8 is removed, which
    ''' is page 8 because the list is built in order, leaving 511 pages.
    ''' </summary>
    Private Function ReadWriteFullPage() As Integer()
        Dim ToRet As New List(Of Integer)
        ' da tutto il primo kb
        For i As Integer = 0 To 511
            ToRet.Add(i)
        Next
        If _admin = False Then ' se non siamo nella modalita andmin togliamo la password!
            ToRet.RemoveAt(8)
        End If
        Return ToRet.ToArray
    End Function

    ''' <summary>
    ''' Affects only ReadWriteFullPage, and so FactorySettings and LoadSaveMaximumProgressValue;
    ''' there is no getter.
    ''' </summary>
    WriteOnly Property admin As Boolean
        Set(ByVal value As Boolean)
            _admin = value
        End Set
    End Property
    Private _admin As Boolean

    ''' <summary>
    ''' Only byte 1 is set, byte 0 stays 0, and no reply is awaited. It does not wait on BusyFlag.
    ''' </summary>
    Private Sub SendCommand(ByVal command As ButlerCommand)
        Dim r As HidLibrary.HidReport
        r = IHidDevice.GetEmptyReport(HidLibrary.HidReportType.Output)
        Dim arr(64) As Byte
        arr(1) = command
        r.Bytes = arr
        IHidDevice.WriteOutPipeReport(r)
    End Sub

    Public ReadOnly Property LoadSaveMaximumProgressValue() As Integer
        Get
            ' 512 with admin and 511 without, which is the page count FactorySettings writes.
            Return ReadWriteFullPage.Length
        End Get
    End Property

    ''' <summary>
    ''' Makes up to three full read attempts. After success the device gets FIRST_OK, and
    ''' SettingsLoaded and the settings argument receive two separately built settings objects from
    ''' the same EEPROM.
    ''' </summary>
    Public Function ReadSettings(Optional ByRef settings As ClassButlerSettings = Nothing) As Boolean
        Dim EEPROM As ClassEeprom
        For i = 1 To 3 ' provo 3 volte
            EEPROM = Nothing
            If ReadEEprom(ReadEepromPages, EEPROM) = True Then

                FirstReadOK()

                Raise(SettingsLoadedEvent, New Object() {Me, New ClassButlerSettings(EEPROM)})
                settings = New ClassButlerSettings(EEPROM)
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Each retry rewrites the whole page list from its first page. APPLY is sent only after every
    ''' page is acknowledged.
    ''' </summary>
    Public Function WriteSettings(ByVal settings As ClassButlerSettings) As Boolean
        For i = 1 To 3 ' provo 3 volte
            If WriteEEprom(WriteEepromPages(settings), settings.Eeprom) Then
                SendCommand(ButlerCommand.APPLY)
                Raise(SettingsSavedEvent, New Object() {Me, New System.EventArgs()})
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub BootMode()
        SendCommand(ButlerCommand.BOOT_MODE)
    End Sub

    Public Sub Reset()
        SendCommand(ButlerCommand.RESET_DEVICE)
    End Sub

    Public Sub Apply()
        SendCommand(ButlerCommand.APPLY)
    End Sub

    Public Sub FirstReadOK()
        SendCommand(ButlerCommand.FIRST_OK)
    End Sub

    ''' <summary>
    ''' Picks the default image file by the model found at the last poll; the bootloader and any
    ''' other model return False. A load or write failure falls through to False without a retry.
    ''' </summary>
    Public Function FactorySettings() As Boolean

        Dim ToWrite As New ClassEeprom

        Select Case PID

            Case DeviceModels.PID_SMSBM21
                ' loading file in ToWrite
                If ToWrite.LoadFile(My.Application.Info.DirectoryPath & "\factorydefault1.eep") Then
                    ' scrivo la eeprom
                    If WriteEEprom(ReadWriteFullPage, ToWrite) Then
                        ' faccio il reset 
                        SendCommand(ButlerCommand.APPLY)
                        Raise(SettingsSavedEvent, New Object() {Me, New System.EventArgs()})
                        Return True
                    End If
                End If

            Case DeviceModels.PID_SMSB12T
                ' loading file in ToWrite
                If ToWrite.LoadFile(My.Application.Info.DirectoryPath & "\factorydefault0.eep") Then
                    ' scrivo la eeprom
                    If WriteEEprom(ReadWriteFullPage, ToWrite) Then
                        ' faccio il reset 
                        SendCommand(ButlerCommand.APPLY)
                        Raise(SettingsSavedEvent, New Object() {Me, New System.EventArgs()})
                        Return True
                    End If
                End If

            Case Else
                Return False

        End Select

        Return False

    End Function

End Class
