''' <summary>
''' Holds two 64-byte status frames and reads typed values from fixed byte offsets within them. The
''' constructor stores both arrays, but swaps in a zeroed 64-byte array when one is missing or
''' shorter than 64 bytes. As a result, every offset read later stays in range. The first frame
''' supplies the probe readings, the line flags, battery, credit and several ASCII text fields. The
''' second frame supplies a counter and three more text fields. The class never writes to the frames
''' after construction, so each property reinterprets the stored bytes each time it is read.
''' </summary>
Public Class ClassButlerStatus
    Private databytes1 As Byte()
    Private databytes2 As Byte()
    ''' <summary>
    ''' Each temperature is kept as a sign character, an integer part and a tenths value, and the
    ''' properties recombine them: sign "-", integer 21 and tenths 5 give -21.5.
    ''' </summary>
    Public Structure NtcSensors
        Friend NTC1_int As Integer
        Friend NTC1_dec As Integer
        Friend NTC1_sym As Char '((+= piu; -= meno 0 = errore
        Friend NTC2_int As Integer
        Friend NTC2_dec As Integer
        Friend NTC2_sym As Char '((+= piu; -= meno; 0 = errore

        Public ReadOnly Property NTCinternal() As Single

            Get
                Dim num As Single = NTC1_dec / 10.0F
                num += Me.NTC1_int

                ' Any sign other than "-", including the zero character from a blank frame, leaves
                ' the value positive.
                If NTC1_sym = "-" Then
                    num *= -1
                End If
                Return num
            End Get
        End Property
        Public ReadOnly Property NTCexternal() As Single

            Get
                Dim num As Single = NTC2_dec / 10.0F
                num += NTC2_int

                If NTC2_sym = "-" Then
                    num *= -1
                End If
                Return num
            End Get
        End Property

    End Structure
    ''' <summary>
    ''' Bytes 1-3 fill the internal probe and bytes 4-6 the external one. Any exception is
    ''' swallowed, and the structure is returned with whatever fields were already set.
    ''' </summary>
    Public Function GetProbe() As NtcSensors
        Dim ris As New NtcSensors
        Try
            ris.NTC1_sym = Chr(databytes1(1))
            ris.NTC1_int = databytes1(2)
            ris.NTC1_dec = databytes1(3)

            ris.NTC2_sym = Chr(databytes1(4))
            ris.NTC2_int = databytes1(5)
            ris.NTC2_dec = databytes1(6)


        Catch ex As Exception

        End Try

        Return ris
    End Function

    Public Sub New(status1 As Byte(), Status2 As Byte())
        Try
            ' A null or short buffer becomes 64 zero bytes, so later reads return zeros instead of
            ' failing on an index.
            If status1 Is Nothing OrElse status1.Length < 64 Then
                Dim def(63) As Byte


                databytes1 = def
            Else
                databytes1 = status1
            End If
            If Status2 Is Nothing OrElse Status2.Length < 64 Then
                Dim def2(63) As Byte
                databytes2 = def2

            Else
                databytes2 = Status2

            End If
        Catch ex As Exception

        End Try

    End Sub
    ReadOnly Property Signal As Integer
        Get
            ' Byte 7 is returned only when byte 8 is exactly 1; any other value in byte 8 yields
            ' -1.
            If databytes1(8) = 1 Then
                Return databytes1(7)

            Else
                Return -1
            End If

        End Get
    End Property

    ReadOnly Property ServiceAvailable As Integer
        Get
            Return databytes1(8)
        End Get
    End Property
    ReadOnly Property isMessaging As Integer
        Get
            Return databytes1(9)
        End Get
    End Property
    ReadOnly Property isCalling As Integer
        Get
            Return databytes1(10)
        End Get
    End Property
    ReadOnly Property IsRoaming As Boolean
        Get
            ' The byte is converted to Boolean, so any nonzero value reads as True.
            Return databytes1(11)
        End Get
    End Property
    ReadOnly Property ButtonPressed As Boolean
        Get
            If databytes1(13) = 1 Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property
    ReadOnly Property Input1status As Integer
        Get
            If databytes1.Length >= 15 Then
                Return databytes1(14)
            Else
                Return 0
            End If

        End Get
    End Property
    ReadOnly Property Input2status As Integer
        Get
            Return databytes1(15)
        End Get
    End Property

    ReadOnly Property Outputstatus As Integer
        Get
            Return databytes1(16)
        End Get
    End Property

    ReadOnly Property SimPresent As Boolean
        Get
            ' A nonzero byte 17 gives False and zero gives True, so a zeroed default frame reports
            ' True.
            If databytes1(17) Then Return False
            Return True
        End Get
    End Property

    ReadOnly Property ModemReady As Integer
        Get
            Return databytes1(18)
        End Get
    End Property
    ReadOnly Property RI As Integer
        Get
            Return databytes1(19)
        End Get
    End Property
    ReadOnly Property RTS As Integer
        Get
            Return databytes1(20)
        End Get
    End Property
    ReadOnly Property CTS As Integer
        Get
            Return databytes1(21)
        End Get
    End Property
    ReadOnly Property DSR As Integer
        Get
            Return databytes1(22)
        End Get
    End Property
    ReadOnly Property DCD As Integer
        Get
            Return databytes1(23)
        End Get
    End Property
    ReadOnly Property DTR As Integer
        Get
            Return databytes1(24)
        End Get
    End Property
    ReadOnly Property Battery As Integer
        Get
            Return databytes1(25)
        End Get
    End Property
    ReadOnly Property Credit As Single
        Get
            ' Byte 26 is the whole part and byte 27 counts hundredths, so 5 and 30 give 5.30. Only
            ' a byte 26 of 255 with a nonzero byte 27 can exceed 255 (for example 255.01), and
            ' that case returns -1.
            Dim res As Single = (databytes1(27) / 100)
            res += databytes1(26)
            If res > 255 Then
                Return -1.0
            Else
                Return res
            End If
        End Get
    End Property
    ReadOnly Property IMEI As String
        Get
            ' The whole frame is decoded first, so byte offsets equal character offsets. Bytes
            ' above 127 come out as "?", and characters 28-42 are taken.
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(28, 15)
        End Get
    End Property
    ReadOnly Property VERSION As String
        Get
            Try
                ' Unlike the other text fields, a failure here yields an empty string.
                Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(43, 11)
            Catch ex As Exception

            End Try
            Return ""
        End Get
    End Property

    ReadOnly Property AutoUpdate As Byte
        Get
            Return databytes1(54)
        End Get
    End Property
    ReadOnly Property Curr_Operator As String
        Get
            ' Six characters are taken from offset 55, and null padding is trimmed from both ends.
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(55, 6).Trim(vbNullChar)
        End Get
    End Property
    ReadOnly Property LedCode() As Byte
        Get
            Return databytes1(61)
        End Get
    End Property
    ReadOnly Property SMS_COUNTER As Integer
        Get
            ' The value combines bytes 1 and 2 of the second frame through the shared conversion
            ' helper.
            Return ByteConversion.BytesToWord(databytes2(1), databytes2(2))
        End Get
    End Property
    ReadOnly Property PURCHASE_DATE As String
        Get
            ' The second frame's text fields sit back to back at characters 3-10, 11-30 and 31-45.
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes2).Substring(3, 8)
        End Get
    End Property
    ReadOnly Property SMS_CENTER As String
        Get
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes2).Substring(11, 20)
        End Get
    End Property
    ReadOnly Property IMSI As String
        Get
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes2).Substring(31, 15)
        End Get
    End Property

End Class
