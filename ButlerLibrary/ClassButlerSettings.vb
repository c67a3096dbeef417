''' <summary>
''' Exposes device settings as properties mapped onto fixed offsets of pages in a ClassEeprom, which
''' is either passed in or created new. Most setters fetch a page by index, change its bytes and
''' hand it back to WritePage, so neighbouring fields keep their values. The administrator, message
''' and ring-user setters instead write whole page strings. Page 0 holds single settings, page 6
''' credit data, page 8 the counter and purchase date, and pages 0x0A-0x0B administrators. Message
''' texts start at page 0x14, and ring users use pages from 0x64 and 0xC8. Text is fixed-width,
''' padded with Chr(0) on write and stripped of it on read.
''' </summary>
Public Class ClassButlerSettings
#Region "Variables"
    ''' <summary>
    ''' Backing page store; every property reads and writes through it, and the Eeprom property can
    ''' replace it.
    ''' </summary>
    Private myEEPROM As ClassEeprom
#End Region

#Region "Get/Set"


    ''' <summary>
    ''' With no argument a new ClassEeprom is created, so the settings start from whatever that
    ''' object holds.
    ''' </summary>
    Public Sub New(Optional ByVal CompiledEeprom As ClassEeprom = Nothing)
        If CompiledEeprom IsNot Nothing Then
            myEEPROM = CompiledEeprom
        Else
            myEEPROM = New ClassEeprom
        End If

    End Sub

    Public Property Password() As String
        Get
            ' Page 0 bytes 0x00-0x03 hold four characters, each byte turned into a character by
            ' Chr with no trimming, so zero bytes come back as Chr(0) characters.
            Dim oPage = (Me.myEEPROM(0))
            Dim Risultato As String
            With oPage
                Risultato = Chr(.BYTE_00)
                Risultato += Chr(.BYTE_01)
                Risultato += Chr(.BYTE_02)
                Risultato += Chr(.BYTE_03)
            End With
            Return Risultato
        End Get
        Set(ByVal value As String)
            ' A value that is not exactly four characters long is ignored without error and
            ' nothing is written.
            If value.Length = 4 Then
                Dim oPage = (Me.myEEPROM(0))
                With oPage
                    .BYTE_00 = Asc(value(0))
                    .BYTE_01 = Asc(value(1))
                    .BYTE_02 = Asc(value(2))
                    .BYTE_03 = Asc(value(3))
                End With
                Me.myEEPROM.WritePage(0, oPage)
            End If
        End Set
    End Property

    Public Property ModeLedOut() As Byte
        Get
            ' Page 0 offsets 0x04 to 0x11 hold one setting per byte, in the order the properties
            ' are declared; the byte properties pass values through unchecked.
            Return Me.myEEPROM(0).BYTE_04
        End Get
        Set(ByVal value As Byte)
            ' Writing back page 0 as a whole keeps the neighbouring settings that were read with
            ' it.
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_04 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property

    Public Property ModeRelay() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_05
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_05 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property ModePulseRelay() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_06
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_06 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property ModeTemperature() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_07
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_07 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property NTC1Calibration() As SByte
        Get
            ' Calibration is stored as a two's-complement byte: 254 reads as -2, and writing -2
            ' stores 254.
            Return ByteToSByte(Me.myEEPROM(0).BYTE_08)
        End Get
        Set(ByVal value As SByte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_08 = SbyteToByte(value)
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property NTC2Calibration() As SByte
        Get
            Return ByteToSByte(Me.myEEPROM(0).BYTE_09)
        End Get
        Set(ByVal value As SByte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_09 = SbyteToByte(value)
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property AutomaticThreshold() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0A
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0A = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property AutomaticHysteresis() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0B
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0B = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property FrostThreshold() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0C
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0C = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property FrostHysteresis() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0D
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0D = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property AutomaticFunction() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0E
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0E = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property FrostFunction() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_0F
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_0F = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property NotifyFunction() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_10
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_10 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property ReplyFunction() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_11
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_11 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property TemperatureAlarm1Enabled() As Boolean
        Get
            ' Only 0x01 counts as enabled; 0x00 and any other stored value read as disabled, while
            ' the setter writes only 0x01 or 0x00.
            Select Case Me.myEEPROM(0).BYTE_12
                Case &H0
                    Return False
                Case &H1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            Dim oPage = Me.myEEPROM(0)
            If value = True Then
                oPage.BYTE_12 = &H1
            Else
                oPage.BYTE_12 = &H0
            End If
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    ''' <summary>
    ''' Big-endian word, with the high byte at 0x13 and the low byte at 0x14. Reads are signed.
    ''' Writes must fit a Short, so -5 is stored as FF FB and reads back as -5.
    ''' </summary>
    Public Property TemperatureAlarm1Threshold() As Integer
        Get
            Dim oPage = Me.myEEPROM(0)
            Return (ByteConversion.BytesToWord(oPage.BYTE_13, oPage.BYTE_14) << 16) >> 16 ' signed word
        End Get
        Set(ByVal value As Integer)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_13 = ByteConversion.HighByte(value)
            oPage.BYTE_14 = ByteConversion.LowByte(value)
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property TemperatureAlarm1Hysteresis() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_15
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_15 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property TemperatureAlarm2Enabled() As Boolean
        Get
            Select Case Me.myEEPROM(0).BYTE_16
                Case &H0
                    Return False
                Case &H1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            Dim oPage = Me.myEEPROM(0)
            If value = True Then
                oPage.BYTE_16 = &H1
            Else
                oPage.BYTE_16 = &H0
            End If
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property TemperatureAlarm2Threshold() As Integer
        Get
            Dim oPage = Me.myEEPROM(0)
            ' Same signed layout as alarm 1, at 0x17/0x18. Bytes 00 19 give 25; bytes FF 9C give
            ' 65436, which the shift pair turns into -100.
            Return (ByteConversion.BytesToWord(oPage.BYTE_17, oPage.BYTE_18) << 16) >> 16 ' signed word
        End Get
        Set(ByVal value As Integer)
            Dim oPage = Me.myEEPROM(0)
            ' The Integer is narrowed to Short for HighByte and LowByte, so a value outside
            ' -32768..32767 fails before the page is written.
            oPage.BYTE_17 = ByteConversion.HighByte(value)
            oPage.BYTE_18 = ByteConversion.LowByte(value)
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property TemperatureAlarm2Hysteresis() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_19
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_19 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property PinCodeEnabled() As Boolean
        Get
            ' Same 0x01-only rule as the alarm flags.
            Select Case Me.myEEPROM(0).BYTE_1A
                Case &H0
                    Return False
                Case &H1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
        Set(ByVal value As Boolean)
            Dim oPage = Me.myEEPROM(0)
            If value = True Then
                oPage.BYTE_1A = &H1
            Else
                oPage.BYTE_1A = &H0
            End If
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property PincodeText() As String
        Get
            Dim oPage = (Me.myEEPROM(0))
            Dim Risultato As String
            With oPage
                ' The PIN uses the four-character layout of Password at bytes 0x1B-0x1E, and its
                ' setter likewise ignores any other length.
                Risultato = Chr(.BYTE_1B)
                Risultato += Chr(.BYTE_1C)
                Risultato += Chr(.BYTE_1D)
                Risultato += Chr(.BYTE_1E)
            End With
            Return Risultato
        End Get
        Set(ByVal value As String)
            If value.Length = 4 Then
                Dim oPage = (Me.myEEPROM(0))
                With oPage
                    .BYTE_1B = Asc(value(0))
                    .BYTE_1C = Asc(value(1))
                    .BYTE_1D = Asc(value(2))
                    .BYTE_1E = Asc(value(3))
                End With
                Me.myEEPROM.WritePage(0, oPage)
            End If
        End Set
    End Property
    Public Property OperatorMode() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_1F
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_1F = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property OperatorCode() As String
        Get
            Dim oPage = Me.myEEPROM(0)
            Dim Risultato As String
            With oPage
                Risultato = Chr(.BYTE_20)
                Risultato += Chr(.BYTE_21)
                Risultato += Chr(.BYTE_22)
                Risultato += Chr(.BYTE_23)
                Risultato += Chr(.BYTE_24)
                Risultato += Chr(.BYTE_25)
            End With
            ' Trim removes Chr(0) from both ends, so a code shorter than six characters reads back
            ' without its padding.
            Return Risultato.Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            ' Nothing is written as six zero bytes. A longer value has only its first six
            ' characters stored, and "ABC" becomes A, B, C followed by three zeros.
            Dim NewString As String = ""
            If value Is Nothing Then
                NewString = NewString.PadRight(6, Chr(0))
            Else
                NewString = value.PadRight(6, Chr(0))
            End If
            Dim oPage = Me.myEEPROM(0)
            With oPage
                .BYTE_20 = Asc(NewString(0))
                .BYTE_21 = Asc(NewString(1))
                .BYTE_22 = Asc(NewString(2))
                .BYTE_23 = Asc(NewString(3))
                .BYTE_24 = Asc(NewString(4))
                .BYTE_25 = Asc(NewString(5))
            End With
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property Input1Trigger() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_26
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_26 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property Input2Trigger() As Byte
        Get
            Return Me.myEEPROM(0).BYTE_27
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(0)
            oPage.BYTE_27 = value
            Me.myEEPROM.WritePage(0, oPage)
        End Set
    End Property
    Public Property CreditMode() As Byte
        Get
            ' CreditMode uses byte 0 of page 6, the byte the phone number and SMS body setters
            ' carry over unchanged in position.
            Return Me.myEEPROM(6).BYTE_00
        End Get
        Set(ByVal value As Byte)
            Dim oPage = Me.myEEPROM(6)
            oPage.BYTE_00 = value
            Me.myEEPROM.WritePage(6, oPage)
        End Set
    End Property
    Public Property CreditNumberPhone() As String
        Get
            ' ASCII decoding maps each byte to one character, so string offsets equal byte offsets
            ' and bytes above 0x7F come back as '?'. Byte 0 is CreditMode, so the number occupies
            ' bytes 1 to 20.
            Dim PageString As String = System.Text.Encoding.ASCII.GetString(Me.myEEPROM(6).TOARRAY)
            Return PageString.Substring(1, 20).TrimEnd(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(20, Chr(0))
            ' The page is taken as bytes and only positions 1-20 are overwritten; the rest is
            ' written back with it. Text past 20 characters is dropped.
            Dim oPage = Me.myEEPROM(6).TOARRAY
            For I = 1 To 20
                oPage(I) = Asc(value(I - 1))
            Next
            Me.myEEPROM.WritePage(6, System.Text.Encoding.ASCII.GetString(oPage))
        End Set
    End Property
    Public Property CreditSmsBody() As String
        Get
            Dim PageString As String = System.Text.Encoding.ASCII.GetString(Me.myEEPROM(6).TOARRAY)
            ' The SMS body follows the number, at bytes 21 to 40 of page 6.
            Return PageString.Substring(21, 20).TrimEnd(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(20, Chr(0))
            Dim oPage = Me.myEEPROM(6).TOARRAY
            For I = 1 To 20
                oPage(I + 20) = Asc(value(I - 1))
            Next
            Me.myEEPROM.WritePage(6, System.Text.Encoding.ASCII.GetString(oPage))
        End Set
    End Property
    Public Property SmsCounter() As Integer
        Get
            Dim oPage = Me.myEEPROM(8)
            ' Read as an unsigned big-endian word, 0..65535, from bytes 0-1 of page 8; unlike the
            ' alarm thresholds, no sign extension is applied.
            Return ByteConversion.BytesToWord(oPage.BYTE_00, oPage.BYTE_01)
        End Get
        Set(ByVal value As Integer)
            Dim oPage = Me.myEEPROM(8)
            ' The Integer is narrowed to Short for the split, so 1000 is stored as 03 E8.
            oPage.BYTE_00 = ByteConversion.HighByte(value)
            oPage.BYTE_01 = ByteConversion.LowByte(value)
            Me.myEEPROM.WritePage(8, oPage)
        End Set
    End Property
    Public ReadOnly Property PurchaseDate() As String
        Get
            Try
                ' Bytes 1-8 of page 8 are taken as text with Chr(0) stripped from both ends, so a
                ' partly blank date fails the length check.
                Dim PurchaseDateString As String = System.Text.Encoding.ASCII.GetString(Me.myEEPROM(8).TOARRAY).Substring(1, 8).Trim(Chr(0))
                If PurchaseDateString.Length = 8 Then
                    ' The '/' in the pattern matches the current culture's date separator, and the
                    ' parsed Date is returned as a String under that culture. Any parse or read
                    ' failure falls through to an empty string.
                    Dim d = Date.ParseExact(PurchaseDateString, "yy/MM/dd", System.Globalization.CultureInfo.CurrentCulture)
                    Return d
                End If
            Catch ex As Exception

            End Try
            Return ""
        End Get
    End Property
    Public Property Administrators() As Users
        Get
            Dim TmpUsers As New Users
            ' Administrators occupy pages 0x0A and 0x0B, three 20-character numbers per page, so
            ' at most six are read.
            Dim IniIndex As Integer = &HA
            Do
                Dim TmpString = System.Text.Encoding.ASCII.GetString(Me.myEEPROM(IniIndex).TOARRAY)
                Dim TmpPhoneNumber1 As String = TmpString.Substring(0, 20).Trim(Chr(0))
                Dim TmpPhoneNumber2 As String = TmpString.Substring(20, 20).Trim(Chr(0))
                Dim TmpPhoneNumber3 As String = TmpString.Substring(40, 20).Trim(Chr(0))
                ' Empty slots are skipped and Nome is left empty. A gap in the middle moves later
                ' numbers up one place when the list is written back.
                If TmpPhoneNumber1.Length > 0 Then TmpUsers.Add(TmpPhoneNumber1, "")
                If TmpPhoneNumber2.Length > 0 Then TmpUsers.Add(TmpPhoneNumber2, "")
                If TmpPhoneNumber3.Length > 0 Then TmpUsers.Add(TmpPhoneNumber3, "")


                IniIndex += 1
            Loop Until IniIndex > &HB
            Return TmpUsers
        End Get
        Set(ByVal value As Users)
            Dim TmpString11 As String = ""
            Dim TmpString12 As String = ""

            ' The first three users fill page 0x0A and the next three page 0x0B, in slot order;
            ' users past the sixth are ignored.
            For I = 0 To value.Count - 1
                If I = 0 Then TmpString11 = value(0).Numero.PadRight(20, Chr(0))
                If I = 1 Then TmpString11 += value(1).Numero.PadRight(20, Chr(0))
                If I = 2 Then TmpString11 += value(2).Numero.PadRight(20, Chr(0))
                If I = 3 Then TmpString12 = value(3).Numero.PadRight(20, Chr(0))
                If I = 4 Then TmpString12 += value(4).Numero.PadRight(20, Chr(0))
                If I = 5 Then TmpString12 += value(5).Numero.PadRight(20, Chr(0))
            Next
            ' Padding to 64 with Chr(0) clears any slots not supplied, so an empty list wipes both
            ' pages.
            TmpString11 = TmpString11.PadRight(64, Chr(0))
            TmpString12 = TmpString12.PadRight(64, Chr(0))
            Me.myEEPROM.WritePage(&HA, TmpString11)
            Me.myEEPROM.WritePage(&HB, TmpString12)

        End Set
    End Property
#Region "Messaggi"
    Public Property Input1SmsOpen() As String
        Get
            ' Each message spans two pages of 60 characters; each half is stripped of Chr(0)
            ' separately and then joined.
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H14).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H15).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            ' Text is padded to 120 and split at 60, so anything past 120 characters is dropped.
            ' 70 characters put 60 on the first page, and 10 plus 50 zeros on the second.
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H14, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H15, value.Substring(60, 60))
        End Set
    End Property
    Public Property Input1SmsClose() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H16).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H17).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H16, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H17, value.Substring(60, 60))
        End Set
    End Property
    Public Property Input2SmsOpen() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H18).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H19).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H18, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H19, value.Substring(60, 60))
        End Set
    End Property
    Public Property Input2SmsClose() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1A).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1B).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H1A, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H1B, value.Substring(60, 60))
        End Set
    End Property
    Public Property TemperatureAlarm1SmsHigh() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1C).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1D).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H1C, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H1D, value.Substring(60, 60))
        End Set
    End Property
    Public Property TemperatureAlarm1SmsLow() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1E).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H1F).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H1E, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H1F, value.Substring(60, 60))
        End Set
    End Property
    Public Property TemperatureAlarm2SmsHigh() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H20).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H21).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H20, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H21, value.Substring(60, 60))
        End Set
    End Property
    Public Property TemperatureAlarm2SmsLow() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H22).TOARRAY).Trim(Chr(0)) & System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H23).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H22, value.Substring(0, 60))
            Me.myEEPROM.WritePage(&H23, value.Substring(60, 60))
        End Set
    End Property
    Public Property PulseTextSms() As String
        Get
            ' Single-page messages keep only the first 60 characters, even though the text is
            ' padded to 120.
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H26).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H26, value.Substring(0, 60))
        End Set
    End Property
    Public Property NotifyFrostSms() As String
        Get
            Return System.Text.Encoding.ASCII.GetString(Me.myEEPROM(&H28).TOARRAY).Trim(Chr(0))
        End Get
        Set(ByVal value As String)
            value = value.PadRight(120, Chr(0))
            Me.myEEPROM.WritePage(&H28, value.Substring(0, 60))
        End Set
    End Property

#End Region
    Public Property RingUsers() As Users
        Get
            Dim RitornoCompleto As New Users
            ' Numbers come from pages 0x64-0xC7 and each text from the page 100 further on
            ' (0xC8-0x12B). With three 20-character slots per page, this gives 300 candidate
            ' entries.
            Dim IniIndex As Integer = &H64
            Do
                Dim RitornoNumeri = System.Text.Encoding.ASCII.GetString(Me.myEEPROM.ReadPage(IniIndex).TOARRAY)
                Dim RitornoSMS = System.Text.Encoding.ASCII.GetString(Me.myEEPROM.ReadPage(IniIndex + 100).TOARRAY)

                RitornoCompleto.Add(RitornoNumeri.Substring(0, 20).Trim(Chr(0)), RitornoSMS.Substring(0, 20).Trim(Chr(0)))
                RitornoCompleto.Add(RitornoNumeri.Substring(20, 20).Trim(Chr(0)), RitornoSMS.Substring(20, 20).Trim(Chr(0)))
                RitornoCompleto.Add(RitornoNumeri.Substring(40, 20).Trim(Chr(0)), RitornoSMS.Substring(40, 20).Trim(Chr(0)))
                IniIndex += 1
            Loop Until IniIndex > &HC7
            Dim RitornoUnico As New Users
            ' Entries with an empty number are collected first and removed afterwards, which keeps
            ' the index loop valid. Such an entry is dropped even when its text slot holds data.
            For i = 0 To RitornoCompleto.Count - 1
                If RitornoCompleto(i).Numero = "" Then RitornoUnico.Add(RitornoCompleto(i))
            Next

            For Each v In RitornoUnico
                ' List.Remove uses default equality, which for User is reference identity, so
                ' exactly the collected objects are removed.
                RitornoCompleto.Remove(v)
            Next

            Return RitornoCompleto
        End Get
        Set(ByVal value As Users)
            Try

                Dim TmpList As New List(Of String)
                Dim TmpListSMS As New List(Of String)
                ' Users are grouped three per page in list order, and a user's number and text
                ' share the same slot position on their two pages. For example, four users fill
                ' one full page and a second page holding one user followed by zeros.
                For I = 0 To value.Count - 1 Step 3
                    Dim TmpString As String = value(I).Numero.PadRight(20, Chr(0))
                    Dim TmpStringSMS As String = value(I).Nome.PadRight(20, Chr(0))
                    If value.Count > I + 1 Then
                        TmpString += value(I + 1).Numero.PadRight(20, Chr(0))
                        TmpStringSMS += value(I + 1).Nome.PadRight(20, Chr(0))
                        If value.Count > I + 2 Then
                            TmpString += value(I + 2).Numero.PadRight(20, Chr(0))
                            TmpStringSMS += value(I + 2).Nome.PadRight(20, Chr(0))
                        End If
                    End If
                    TmpString = TmpString.PadRight(64, Chr(0))
                    TmpStringSMS = TmpStringSMS.PadRight(64, Chr(0))
                    TmpListSMS.Add(TmpStringSMS)
                    TmpList.Add(TmpString)
                Next
                ' The pages after the last group are written empty, so users taken off the list are
                ' cleared. Numbers are written before texts, so a failure part way leaves some
                ' pages updated.
                Do While TmpList.Count < 100
                    TmpList.Add(New String(Chr(0), 64))
                    TmpListSMS.Add(New String(Chr(0), 64))
                Loop
                Dim IniIndex As Integer = &H64 'Inizio dell'indirizzo dei numeri telefonici autorizzati alle chiamate delle uscite
                For Each s In TmpList
                    Me.myEEPROM.WritePage(IniIndex, s)
                    IniIndex += 1
                Next
                ' Texts start at 0xC8, exactly 100 pages after the numbers, matching the offset
                ' the getter reads with.
                IniIndex = &HC8
                For Each s In TmpListSMS
                    Me.myEEPROM.WritePage(IniIndex, s)
                    IniIndex += 1
                Next
            Catch ex As Exception
                ' Any exception is shown in a message box and swallowed; the caller receives no
                ' error.
                MsgBox(ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Replacing the store points every property at the new pages; only the reference is assigned.
    ''' </summary>
    Public Property Eeprom() As ClassEeprom
        Get
            Return myEEPROM
        End Get
        Set(ByVal value As ClassEeprom)
            myEEPROM = value
        End Set
    End Property

#End Region


#Region "Subclasses"
    ''' <summary>
    ''' List of User with an extra Add that builds the User from a number and a text.
    ''' </summary>
    Public Class Users
        Inherits List(Of User)
        Public Overloads Sub Add(ByVal Numero As String, ByVal Testo As String)
            MyBase.Add(New User(Numero, Testo))
        End Sub
        ''' <summary>
        ''' Numero holds a phone number; Nome holds the SMS text for ring users and stays empty for
        ''' administrators.
        ''' </summary>
        Public Class User
            Property Numero As String
            Property Nome As String
            Public Sub New(Optional ByVal number As String = "", Optional ByVal name As String = "")
                Me.Numero = number
                Me.Nome = name
            End Sub
        End Class
    End Class


#End Region


End Class
