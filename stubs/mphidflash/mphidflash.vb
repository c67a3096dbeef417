' Stand-in for the USB HID bootloader flasher that Butlers runs as boot.exe
' (bootloader.vb: "boot.exe -w fw.hex -r -d 0"), for running the program on Linux/Mono.
' The unit is simulated by the folder named in the environment variable BUTLER_DEVICE_DIR:
'   model         the unit's model word (SMSB12T, SMSBM21 or BOOTLOADER); missing = unplugged
'   model.before  while in BOOTLOADER, the model word the unit had before boot mode
'   firmware.hex  written here by -w

Module Program

    Private Const DotsWanted As Integer = 60

    Function Main(args As String()) As Integer
        Dim writeFile As String = Nothing
        Dim resetAfter As Boolean = False

        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "-w"
                    If i + 1 >= args.Length Then Return Fail("-w needs a file name")
                    writeFile = args(i + 1)
                    i += 1
                Case "-r"
                    resetAfter = True
                Case "-d"
                    ' device index: accepted and ignored (there is only one simulated unit)
                    If i + 1 < args.Length Then i += 1
                Case Else
                    Return Fail("unknown option " & args(i))
            End Select
            i += 1
        End While

        Dim deviceDir As String = Environment.GetEnvironmentVariable("BUTLER_DEVICE_DIR")
        Dim modelFile As String = Nothing
        Dim model As String = ""
        If Not String.IsNullOrEmpty(deviceDir) Then
            modelFile = Path.Combine(deviceDir, "model")
            If File.Exists(modelFile) Then model = File.ReadAllText(modelFile).Trim()
        End If
        If Not String.Equals(model, "BOOTLOADER", StringComparison.OrdinalIgnoreCase) Then
            Return Fail("no device in bootloader mode")
        End If

        ' Text lines carry no '.': the caller counts every '.' it reads as one step of its progress bar.
        Console.WriteLine("USB HID bootloader device found")

        If writeFile IsNot Nothing Then
            If Not File.Exists(writeFile) Then Return Fail("cannot open file " & writeFile)
            Dim lines As String() = File.ReadAllLines(writeFile)

            ' validate every record before "writing" anything
            Dim records As Integer = 0
            For n As Integer = 0 To lines.Length - 1
                Dim line As String = lines(n).Trim()
                If line.Length = 0 Then Continue For
                Dim problem As String = CheckRecord(line)
                If problem IsNot Nothing Then
                    Return Fail("bad hex record at line " & (n + 1).ToString() & ": " & problem)
                End If
                records += 1
            Next
            If records = 0 Then Return Fail("hex file " & writeFile & " holds no records")

            Dim perDot As Integer = Math.Max(1, records \ DotsWanted)
            Console.WriteLine("Writing " & records.ToString() & " hex records:")
            Console.Out.Flush()
            For r As Integer = 1 To records
                If r Mod perDot = 0 Then
                    Console.Write(".")
                    Console.Out.Flush()
                    Thread.Sleep(2)
                End If
            Next
            Console.WriteLine()

            File.Copy(writeFile, Path.Combine(deviceDir, "firmware.hex"), True)

            Console.WriteLine("Verifying:")
            Console.WriteLine("Verify OK")
            Console.Out.Flush()
        End If

        If resetAfter Then
            Console.WriteLine("Resetting device")
            Dim beforeFile As String = Path.Combine(deviceDir, "model.before")
            Dim before As String = "SMSB12T"
            If File.Exists(beforeFile) Then
                Dim w As String = File.ReadAllText(beforeFile).Trim()
                If w.Length > 0 Then before = w
            End If
            File.WriteAllText(modelFile, before)
            If File.Exists(beforeFile) Then File.Delete(beforeFile)
        End If

        Console.Out.Flush()
        Return 0
    End Function

    Private Function Fail(message As String) As Integer
        Console.WriteLine("Error: " & message)
        Console.Out.Flush()
        Return 1
    End Function

    ' Checks one Intel HEX record; returns Nothing when good, otherwise what is wrong.
    Private Function CheckRecord(line As String) As String
        If Not line.StartsWith(":") Then Return "does not start with ':'"
        Dim hex As String = line.Substring(1)
        If hex.Length < 10 Then Return "record too short"
        If hex.Length Mod 2 <> 0 Then Return "odd number of hex digits"
        Dim bytes As New List(Of Byte)
        For p As Integer = 0 To hex.Length - 1 Step 2
            Dim b As Byte
            If Not Byte.TryParse(hex.Substring(p, 2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, b) Then
                Return "not hexadecimal"
            End If
            bytes.Add(b)
        Next
        Dim count As Integer = bytes(0)
        ' count + address(2) + type + data + checksum
        If bytes.Count <> count + 5 Then Return "byte count does not match"
        If bytes(3) > 5 Then Return "unknown record type"
        Dim sum As Integer = 0
        For Each b As Byte In bytes
            sum += b
        Next
        If (sum And &HFF) <> 0 Then Return "checksum error"
        Return Nothing
    End Function

End Module
