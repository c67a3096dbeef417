' Stand-in for the USB HID library that Butler.vb and bootloader.vb call, with a simulated unit,
' so the program runs and is tested on a machine with no unit plugged in. It holds only the
' members those two files use.
'
' The unit is the folder named by the environment variable BUTLER_DEVICE_DIR:
'   model         SMSB12T, SMSBM21 or BOOTLOADER; no file = nothing plugged in (read on every poll)
'   model.before  while in BOOTLOADER, the model the unit had before BOOT_MODE
'   eeprom.bin    the unit's 32768-byte EEPROM (zeros when absent)
'   status.txt    two lines of up to 62 hex bytes: report bytes 1-62 of the two status reports
'   debug.txt     each new line is sent once as a debug report
'   commands.log  the unit appends each command it receives; after RESET_DEVICE it is gone
'                 from the bus for a second, as a unit that restarts
Namespace HidLibrary

    Public Enum HidReportType
        Input
        Output
        Feature
    End Enum

    Public Class HidReport
        Public Property Bytes As Byte()

        Public Sub New(ByVal length As Integer)
            Bytes = New Byte(length - 1) {}
        End Sub
    End Class

    Public Class HidDataReceivedEventArgs
        Inherits EventArgs
        Private ReadOnly data As Byte()

        Public Sub New(ByVal report As Byte())
            data = report
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Byte
            Get
                Return data(index)
            End Get
        End Property

        Public ReadOnly Property Length As Integer
            Get
                Return data.Length
            End Get
        End Property
    End Class

    Public Delegate Sub DataReceivedEventHandler(ByVal sender As Object, ByVal e As HidDataReceivedEventArgs)

    Public Interface IHidDevice
        Event DataReceived As DataReceivedEventHandler
        ReadOnly Property VendorID As Integer
        ReadOnly Property ProductID As Integer
        ReadOnly Property Version As Integer
        ReadOnly Property ProductName As String
        Sub StartInPipeThread()
        Function GetEmptyReport(ByVal type As HidReportType) As HidReport
        Sub WriteOutPipeReport(ByVal report As HidReport)
    End Interface

    ''' <summary>
    ''' Finds the simulated unit. One device object stands for the unit while its model file
    ''' keeps the same word; a new one is made when the unit is plugged in again.
    ''' </summary>
    Public Class HidControl
        Private Shared ReadOnly instance As New HidControl
        Private current As HidDevice

        Public Shared Function GetInstance() As HidControl
            Return instance
        End Function

        Public Function GetDeviceByPredicate(ByVal predicate As Func(Of IHidDevice, Boolean)) As IHidDevice
            Return Devices().FirstOrDefault(Function(d) predicate(d))
        End Function

        Friend Function Devices() As IEnumerable(Of HidDevice)
            SyncLock Me
                Dim word As String = HidDevice.ReadModel()
                If current IsNot Nothing AndAlso current.ProductName <> word Then
                    current.Unplug()
                    current = Nothing
                End If
                If current Is Nothing AndAlso HidDevice.ProductIdOf(word) <> 0 Then current = New HidDevice(word)
                If current Is Nothing Then Return New HidDevice() {}
                Return New HidDevice() {current}
            End SyncLock
        End Function
    End Class

    Public Class HidDevices
        Public Shared Function Enumerate(ByVal vendorId As Integer, ByVal productId As Integer) As IEnumerable(Of HidDevice)
            Return HidControl.GetInstance().Devices().Where(Function(d) d.VendorID = vendorId AndAlso d.ProductID = productId).ToList()
        End Function
    End Class

    Public Class HidDevice
        Implements IHidDevice

        Public Enum DeviceMode
            NonOverlapped
            Overlapped
        End Enum

        Private Const ReportLength As Integer = 65
        Private Const EepromSize As Integer = 32768
        Private ReadOnly word As String
        Private ReadOnly outQueue As New Queue(Of Byte())
        Private inPipeThread As Thread
        Private monitorThread As Thread
        Private openedOn As SynchronizationContext
        Private plugged As Boolean = True
        Private Shared ReadOnly debugLinesSent As New Dictionary(Of String, Integer)

        Public Event DataReceived As DataReceivedEventHandler Implements IHidDevice.DataReceived
        Public Event Inserted As EventHandler
        Public Event Removed As EventHandler

        Friend Sub New(ByVal model As String)
            word = model
        End Sub

        Friend Shared ReadOnly Property Folder As String
            Get
                Return Environment.GetEnvironmentVariable("BUTLER_DEVICE_DIR")
            End Get
        End Property

        ' After RESET_DEVICE the unit (by folder) restarts: it is gone from the bus until this time.
        Private Shared ReadOnly restartUntil As New Dictionary(Of String, Date)

        Friend Shared Function ReadModel() As String
            Try
                If String.IsNullOrEmpty(Folder) Then Return ""
                SyncLock restartUntil
                    Dim restart As Date
                    If restartUntil.TryGetValue(Folder, restart) AndAlso Date.Now < restart Then Return ""
                End SyncLock
                Dim path As String = IO.Path.Combine(Folder, "model")
                If Not File.Exists(path) Then Return ""
                Return String.Concat(ReadShared(path)).Trim().ToUpperInvariant()
            Catch ex As IOException
                Return ""
            End Try
        End Function

        ' The files are shared with whoever feeds the unit, so none is locked while it is read.
        Friend Shared Function ReadShared(ByVal path As String) As String()
            Dim lines As New List(Of String)
            Using reader As New StreamReader(New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete))
                Do While reader.Peek() >= 0
                    lines.Add(reader.ReadLine())
                Loop
            End Using
            Return lines.ToArray()
        End Function

        Friend Shared Function ProductIdOf(ByVal model As String) As Integer
            Select Case model
                Case "SMSB12T" : Return &HFB2A
                Case "SMSBM21" : Return &HFA2D
                Case "BOOTLOADER" : Return &H3C
            End Select
            Return 0
        End Function

        Public ReadOnly Property VendorID As Integer Implements IHidDevice.VendorID
            Get
                Return &H4D8
            End Get
        End Property

        Public ReadOnly Property ProductID As Integer Implements IHidDevice.ProductID
            Get
                Return ProductIdOf(word)
            End Get
        End Property

        Public ReadOnly Property Version As Integer Implements IHidDevice.Version
            Get
                Return &H100
            End Get
        End Property

        Public ReadOnly Property ProductName As String Implements IHidDevice.ProductName
            Get
                Return word
            End Get
        End Property

        Public Function GetEmptyReport(ByVal type As HidReportType) As HidReport Implements IHidDevice.GetEmptyReport
            Return New HidReport(ReportLength)
        End Function

        Public Sub WriteOutPipeReport(ByVal report As HidReport) Implements IHidDevice.WriteOutPipeReport
            If Not plugged Then Throw New IOException("The device is not connected.")
            SyncLock outQueue
                outQueue.Enqueue(CType(report.Bytes.Clone(), Byte()))
            End SyncLock
        End Sub

        ''' <summary>
        ''' Starts the thread that answers the commands and sends the status and debug reports.
        ''' Calling it again while it runs does nothing.
        ''' </summary>
        Public Sub StartInPipeThread() Implements IHidDevice.StartInPipeThread
            SyncLock outQueue
                If inPipeThread IsNot Nothing OrElse Not plugged Then Exit Sub
                inPipeThread = New Thread(AddressOf InPipe) With {.IsBackground = True, .Name = "HID in-pipe"}
            End SyncLock
            inPipeThread.Start()
        End Sub

        Public Sub Open(ByVal readMode As DeviceMode, ByVal writeMode As DeviceMode)
            If monitorThread IsNot Nothing Then Exit Sub
            openedOn = SynchronizationContext.Current
            monitorThread = New Thread(AddressOf Watch) With {.IsBackground = True, .Name = "HID monitor"}
            monitorThread.Start()
        End Sub

        Friend Sub Unplug()
            plugged = False
        End Sub

        ' Raises Inserted at once, then Removed and Inserted as the model file leaves and returns,
        ' posted to the thread that opened the device when it has a message loop.
        Private Sub Watch()
            Dim present As Boolean = False
            Do
                Dim now As Boolean = ReadModel() = word
                If now <> present Then
                    Dim raise As SendOrPostCallback = Sub(state)
                                                          If CBool(state) Then RaiseEvent Inserted(Me, EventArgs.Empty) Else RaiseEvent Removed(Me, EventArgs.Empty)
                                                      End Sub
                    If openedOn Is Nothing Then raise(now) Else openedOn.Post(raise, now)
                End If
                present = now
                Thread.Sleep(200)
            Loop
        End Sub

        Private Sub InPipe()
            Dim nextStatus As Date = Date.Now
            Dim nextDebug As Date = Date.Now
            Do While plugged
                Dim request As Byte() = Nothing
                SyncLock outQueue
                    If outQueue.Count > 0 Then request = outQueue.Dequeue()
                End SyncLock
                If request IsNot Nothing Then
                    Answer(request)
                ElseIf Date.Now >= nextStatus Then
                    SendStatus()
                    nextStatus = Date.Now.AddSeconds(1)
                ElseIf Date.Now >= nextDebug Then
                    SendDebug()
                    nextDebug = Date.Now.AddMilliseconds(200)
                Else
                    Thread.Sleep(1)
                End If
            Loop
        End Sub

        Private Sub Send(ByVal report As Byte())
            RaiseEvent DataReceived(Me, New HidDataReceivedEventArgs(report))
        End Sub

        Private Function UnitFile(ByVal name As String) As String
            Return IO.Path.Combine(Folder, name)
        End Function

        Private Sub Answer(ByVal request As Byte())
            Dim address As Integer = request(2) * 256 + request(3)
            Dim answer(ReportLength - 1) As Byte
            Select Case request(1)
                Case 4 ' READ_EEPROM: page bytes 0-59, the address, then 12 and 13
                    Log(String.Format("READ_EEPROM {0:X4}", address))
                    Array.Copy(ReadEeprom(), address, answer, 1, 60)
                    answer(61) = request(2)
                    answer(62) = request(3)
                    answer(63) = 12
                    answer(64) = 13
                    Send(answer)
                Case 5 ' WRITE_EEPROM: stores bytes 4-63, acknowledges with 1 and the address
                    Log(String.Format("WRITE_EEPROM {0:X4}", address))
                    Dim eeprom As Byte() = ReadEeprom()
                    Array.Copy(request, 4, eeprom, address, 60)
                    File.WriteAllBytes(UnitFile("eeprom.bin"), eeprom)
                    answer(1) = 1
                    answer(2) = request(2)
                    answer(3) = request(3)
                    Send(answer)
                Case &H11 ' BOOT_MODE
                    Log("BOOT_MODE")
                    File.WriteAllText(UnitFile("model.before"), word)
                    File.WriteAllText(UnitFile("model"), "BOOTLOADER")
                Case 3
                    Log("RESET_DEVICE")
                    SyncLock restartUntil
                        restartUntil(Folder) = Date.Now.AddSeconds(1)
                    End SyncLock
                Case 7 : Log("APPLY")
                Case 8 : Log("TOGGLEOUT")
                Case &HA : Log("FIRST_OK")
                Case Else : Log("COMMAND " & request(1))
            End Select
        End Sub

        Private Sub Log(ByVal line As String)
            Using writer As New StreamWriter(New FileStream(UnitFile("commands.log"), FileMode.Append, FileAccess.Write, FileShare.ReadWrite))
                writer.WriteLine(line)
            End Using
        End Sub

        Private Function ReadEeprom() As Byte()
            Dim eeprom(EepromSize - 1) As Byte
            If File.Exists(UnitFile("eeprom.bin")) Then
                Dim stored As Byte() = File.ReadAllBytes(UnitFile("eeprom.bin"))
                Array.Copy(stored, eeprom, Math.Min(stored.Length, EepromSize))
            End If
            Return eeprom
        End Function

        ' Two reports marked 170,171 and 172,173 in bytes 63-64.
        Private Sub SendStatus()
            If Not File.Exists(UnitFile("status.txt")) Then Exit Sub
            Dim lines As String() = ReadShared(UnitFile("status.txt"))
            For part As Integer = 0 To 1
                Dim report(ReportLength - 1) As Byte
                If part < lines.Length Then
                    Dim hex As String = String.Concat(lines(part).Where(Function(c) Not Char.IsWhiteSpace(c)))
                    For i As Integer = 0 To Math.Min(hex.Length \ 2, 62) - 1
                        report(i + 1) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
                    Next
                End If
                report(63) = CByte(170 + part * 2)
                report(64) = CByte(171 + part * 2)
                Send(report)
            Next
        End Sub

        ' Lines of debug.txt not sent yet by this program, each as 42,42 then its text.
        Private Sub SendDebug()
            Dim path As String = UnitFile("debug.txt")
            If Not File.Exists(path) Then Exit Sub
            Dim lines As String() = ReadShared(path)
            Dim sent As Integer
            debugLinesSent.TryGetValue(path, sent)
            For i As Integer = sent To lines.Length - 1
                Dim report(ReportLength - 1) As Byte
                report(1) = 42
                report(2) = 42
                Dim ascii As Byte() = System.Text.Encoding.ASCII.GetBytes(lines(i))
                Array.Copy(ascii, 0, report, 3, Math.Min(ascii.Length, 58))
                Send(report)
            Next
            debugLinesSent(path) = lines.Length
        End Sub
    End Class

End Namespace
