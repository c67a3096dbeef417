''' <summary>
''' The rules the jobs rest on: where ClassButlerSettings puts each value in the EEPROM image,
''' how ClassEeprom pages and files behave, the byte helpers and the status report layout.
''' </summary>
Public Class LibraryRulesTests

    <Fact>
    Public Sub SettingsPutTheirValuesInTheirPages()
        Dim s As New ClassButlerSettings
        s.Password = "12345"                        ' not 4 characters: ignored
        ' Bytes 0 to 3 of page 0 hold the four password characters as ASCII, and byte 5 holds the
        ' relay mode.
        s.Password = "abcd"
        s.ModeRelay = 2
        s.TemperatureAlarm1Threshold = -5
        s.TemperatureAlarm2Threshold = -50             ' -5.0 °C
        s.TemperatureAlarm2Enabled = True
        s.PincodeText = "0042"
        s.OperatorCode = "22210"
        s.CreditMode = 3
        s.CreditNumberPhone = "4916"
        s.CreditSmsBody = "SALDO"
        s.Input2SmsClose = New String("x"c, 70) & "y"
        s.PulseTextSms = New String("p"c, 65)

        Dim page0 = s.Eeprom.ReadPage(0).TOARRAY
        Assert.Equal(System.Text.Encoding.ASCII.GetBytes("abcd"), page0.Take(4).ToArray())
        Assert.Equal(2, page0(5))
        ' Thresholds are 16-bit two's complement, high byte first. -5 becomes FFFB at &H13–&H14;
        ' -50 becomes FFCE (65536 − 50 = 65486) at &H17–&H18, with alarm 2's enable flag at &H16.
        ' Both read back signed.
        Assert.Equal({&HFF, &HFB}, {page0(&H13), page0(&H14)})
        Assert.Equal(-5, s.TemperatureAlarm1Threshold)
        Assert.Equal({&HFF, &HCE}, {page0(&H17), page0(&H18)})
        Assert.Equal(-50, s.TemperatureAlarm2Threshold)
        Assert.Equal(1, page0(&H16))
        ' The pin code is kept as text, so its leading zeros survive.
        Assert.Equal("0042", s.PincodeText)
        ' The operator code is five ASCII digits from &H20, followed by a 0.
        Assert.Equal({Asc("2"), Asc("2"), Asc("2"), Asc("1"), Asc("0"), 0}, page0.Skip(&H20).Take(6).Select(Function(b) CInt(b)).ToArray())
        Assert.Equal("22210", s.OperatorCode)

        Dim page6 = s.Eeprom.ReadPage(6).TOARRAY
        ' Page 6 starts with the credit mode, and the SMS body begins at byte 21.
        Assert.Equal(3, page6(0))
        Assert.Equal("4916", s.CreditNumberPhone)
        Assert.Equal("SALDO", s.CreditSmsBody)
        Assert.Equal(Asc("S"), page6(21))

        ' Page &H1A holds only the first 60 characters of the 71-character text, yet the getter
        ' returns all 71. The 65-character pulse text, by contrast, is cut to 60.
        Assert.Equal(New String("x"c, 60), s.Eeprom.ReadPageToString(&H1A).TrimEnd(Chr(0)))
        Assert.Equal(New String("x"c, 70) & "y", s.Input2SmsClose)
        Assert.Equal(New String("p"c, 60), s.PulseTextSms)
    End Sub

    <Fact>
    Public Sub AdministratorsTakeSixSlotsAndClearTheRest()
        ' Seven administrators are given and six kept; the fourth starts page &HB.
        Dim s As New ClassButlerSettings
        Dim many As New ClassButlerSettings.Users
        For i = 1 To 7
            many.Add("+3900" & i, "")
        Next
        s.Administrators = many
        Assert.Equal(6, s.Administrators.Count)
        Assert.Equal("+39004", s.Eeprom.ReadPageToString(&HB).Substring(0, 6))

        Dim two As New ClassButlerSettings.Users
        two.Add("+111", "")
        two.Add("+222", "")
        ' Setting two clears the later slots, leaving page &HB all zeros.
        s.Administrators = two
        Assert.Equal({"+111", "+222"}, s.Administrators.Select(Function(u) u.Numero).ToArray())
        Assert.Equal(New String(Chr(0), 64), s.Eeprom.ReadPageToString(&HB))
    End Sub

    <Fact>
    Public Sub RingUsersPairNumbersWithTextsAHundredPagesLater()
        Dim s As New ClassButlerSettings
        Dim users As New ClassButlerSettings.Users
        users.Add("+391", "one")
        users.Add("", "blank")
        users.Add("+393", "three")
        users.Add("+394", "four")
        s.RingUsers = users

        ' The first user starts page &H64 and the fourth starts &H65. The fourth user's text sits
        ' 100 pages later, at &HC9 (101 + 100 = 201).
        Assert.Equal("+391", s.Eeprom.ReadPageToString(&H64).Substring(0, 4))
        Assert.Equal("+394", s.Eeprom.ReadPageToString(&H65).Substring(0, 4))
        Assert.Equal("four", s.Eeprom.ReadPageToString(&HC9).Substring(0, 4))
        Dim back = s.RingUsers
        ' The entry with an empty number is dropped when reading back.
        Assert.Equal({"+391", "+393", "+394"}, back.Select(Function(u) u.Numero).ToArray())
        Assert.Equal({"one", "three", "four"}, back.Select(Function(u) u.Nome).ToArray())

        ' A shorter list clears the users taken off it.
        Dim one As New ClassButlerSettings.Users
        one.Add("+391", "one")
        s.RingUsers = one
        Assert.Equal({"+391"}, s.RingUsers.Select(Function(u) u.Numero).ToArray())
    End Sub

    <Fact>
    Public Sub PurchaseDateNeedsEightCharacters()
        Dim s As New ClassButlerSettings
        ' With page 8 empty the date is an empty string.
        Assert.Equal("", s.PurchaseDate)
        Dim sep = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DateSeparator
        ' Byte 0 of page 8 is skipped, and the date follows as year, month, day with the culture's
        ' separator, eight characters in all. It reads back as 15 March 2024 in CStr form.
        s.Eeprom.WritePage(8, Chr(0) & "24" & sep & "03" & sep & "15")
        Assert.Equal(CStr(New Date(2024, 3, 15)), s.PurchaseDate)
    End Sub

    <Fact>
    Public Sub EepromPagesAreCopiesAndFilesRoundTrip()
        Dim e As New ClassEeprom
        ' Page 3 starts at byte 3 × 64 = 192, and the rest of the page is zero.
        e.WritePage(3, "AB")
        Assert.Equal(Asc("A"), e.EepromToArray(192))
        Assert.Equal(0, e.EepromToArray(194))

        ' The indexer hands out a copy: changing it leaves the page as it was until the copy is
        ' assigned back.
        Dim copy = e(3)
        copy.BYTE_00 = 9
        Assert.Equal(Asc("A"), e.ReadPage(3).BYTE_00)
        ' The assignment runs on another thread with a 5 s join, so a setter that blocked would
        ' fail here.
        Dim assign As New Threading.Thread(Sub() e(3) = copy) With {.IsBackground = True}
        assign.Start()
        Assert.True(assign.Join(5000))
        Assert.Equal(9, e.ReadPage(3).BYTE_00)

        ' A short array is padded to 64 bytes. A 65-byte array of fives gives 0 in BYTE_00.
        Dim shortPage As New ClassEeprom.Page({1, 2})
        Assert.Equal(64, shortPage.TOARRAY.Length)
        Assert.Equal(0, New ClassEeprom.Page(Enumerable.Repeat(CByte(5), 65).ToArray()).BYTE_00)

        Dim file = Path.GetTempFileName()
        Assert.True(e.SaveFile(file))
        Dim loaded As New ClassEeprom
        Assert.True(loaded.LoadFile(file))
        Assert.Equal(e.EepromToArray, loaded.EepromToArray)
        ' A missing file returns False and leaves the image at 32768 bytes, 512 pages of 64.
        Assert.False(loaded.LoadFile(file & ".missing"))
        Assert.Equal(32768, loaded.EepromToArray.Length)
    End Sub

    <Fact>
    Public Sub ByteConversionSplitsWordsAndSignedBytes()
        ' 1 × 256 + 44 = 300. HighByte of -1 is &HFF, 200 as a signed byte is 200 − 256 = −56, and
        ' arrays of different length compare unequal.
        Assert.Equal(300, ByteConversion.BytesToWord(1, 44))
        Assert.Equal(1, ByteConversion.HighByte(300))
        Assert.Equal(44, ByteConversion.LowByte(300))
        Assert.Equal(&HFF, ByteConversion.HighByte(-1))
        Assert.Equal(255, ByteConversion.SbyteToByte(-1))
        Assert.Equal(CSByte(-56), ByteConversion.ByteToSByte(200))
        Assert.True(ByteConversion.ByteArrayCompare({1, 2}, {1, 2}))
        Assert.False(ByteConversion.ByteArrayCompare({1, 2}, {1, 3}))
        Assert.False(ByteConversion.ByteArrayCompare({1, 2}, {1, 2, 3}))
    End Sub

    <Fact>
    Public Sub StatusReadsItsFieldsAndMarksMissingValues()
        ' r1 is indexed one above the status.txt lines in the other tests: the probe sign is at 1
        ' and the signal at 7.
        Dim r1(64) As Byte
        r1(7) = 20 : r1(8) = 0                      ' no service: signal -1
        r1(17) = 1                                  ' no SIM
        r1(26) = 255 : r1(27) = 50                  ' credit past 255: -1
        r1(1) = Asc("+") : r1(2) = 21 : r1(3) = 5
        ' With no second report the SMS counter reads 0.
        Dim s As New ClassButlerStatus(r1, Nothing)
        Assert.Equal(-1, s.Signal)
        Assert.False(s.SimPresent)
        Assert.Equal(-1.0F, s.Credit)
        Assert.Equal(21.5F, s.GetProbe().NTCinternal)
        Assert.Equal(0, s.SMS_COUNTER)

        ' A Nothing first report and a zeroed 11-byte second report give input status 0 and an
        ' empty operator.
        Dim empty As New ClassButlerStatus(Nothing, New Byte(10) {})
        Assert.Equal(0, empty.Input1status)
        Assert.Equal("", empty.Curr_Operator)
    End Sub
End Class
