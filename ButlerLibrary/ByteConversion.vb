' Converts between bytes, signed bytes and 16-bit big-endian words for the settings code. Signed
' values are stored as two's-complement bytes, and words are split into high and low bytes through
' their four-digit hex text.
Imports System.Globalization

Public Module ByteConversion

    Public Function BytesToWord(ByVal HByte As Byte, ByVal LByte As Byte) As Integer
        BytesToWord = HByte * 256 + LByte
    End Function

    Function HighByte(ByVal value As Short) As Byte
        ' X4 formats a negative Short as its two's-complement bits, so -5 gives "FFFB" and the
        ' high byte is FF. 300 gives "012C" and the high byte is 01.
        Dim hexString As String = String.Format("{0:X4}", value)
        Return Byte.Parse(hexString.Substring(0, 2), NumberStyles.HexNumber)
    End Function

    Function LowByte(ByVal value As Short) As Byte
        Dim hexString As String = String.Format("{0:X4}", value)
        Return Byte.Parse(hexString.Substring(2, 2), NumberStyles.HexNumber)

    End Function

    Public Function SbyteToByte(ByVal SignedByte As SByte) As Byte
        If SignedByte >= 0 Then
            Return SignedByte
        Else
            ' Negative inputs map to 128..255: -3 gives 253, and ByteToSByte turns 253 back into 0
            ' - 3.
            Dim iByte As Integer = 256 + SignedByte
            If iByte = 256 Then Return 0
            Return iByte
        End If
    End Function

    Public Function ByteToSByte(ByVal iByte As Byte) As SByte
        If iByte <= 127 Then
            Return iByte
        Else
            Return 0 - (256 - iByte)
        End If
    End Function

    Public Function ByteArrayCompare(ByVal bytes1 As Byte(), ByVal bytes2 As Byte()) As Boolean
        ' Arrays of different length are unequal at once; otherwise every position is compared and
        ' the first mismatch returns False.
        If bytes1.Length <> bytes2.Length Then
            Return False
        Else
            For I As Integer = 0 To bytes1.Length - 1
                If bytes1(I) <> bytes2(I) Then
                    Return False
                End If
            Next
            Return True
        End If
    End Function

End Module
