''' <summary>
''' Memory image of 32768 bytes, addressed as 512 pages of 64 bytes each.
''' </summary>
Public Class ClassEeprom
    
    ''' <summary>
    ''' The whole memory image, which every page method reads and writes at an offset of page index
    ''' times 64. LoadFile and the EepromToArray setter replace it with a different array rather
    ''' than copying into it, so an array a caller got earlier from the getter stops being the image
    ''' after that.
    ''' </summary>
    Private e2prom As Byte()

    ''' <summary>
    ''' ReDim fills the new array with zeros, so before any load or write every page reads back as
    ''' 64 zero bytes and ReadPageToString gives 64 NUL characters.
    ''' </summary>
    Sub New()

        ' Upper bound 32767 gives 32768 bytes, which is 512 pages of 64.
        ReDim e2prom(32767)
    End Sub
    ''' <summary>
    ''' This is the image array itself, not a copy, so changes through it act on the image directly.
    ''' The setter accepts an array of any length, and page indexes must then stay below its length
    ''' divided by 64.
    ''' </summary>
    Public Property EepromToArray() As Byte()

        Get
            Return e2prom
        End Get
        Set(value() As Byte)
            ' Nothing is accepted here without a check. Every later page read or write then throws
            ' NullReferenceException at its first element access.
            e2prom = value
        End Set
    End Property
    ''' <summary>
    ''' One 64-byte page, held in its own array and independent of any image.
    ''' </summary>
    Public Class Page
        ''' <summary>
        ''' Declared with fixed bounds 0 To 63 and never reassigned, since neither the constructor
        ''' nor the TOARRAY setter replaces it. Its length therefore stays 64 for the life of the
        ''' page, and WritePage's length test depends on this.
        ''' </summary>
        Dim eep_page(0 To 63) As Byte
        ''' <summary>
        ''' Input of up to 64 bytes fills the page from offset 0 and the rest stays zero. Input that
        ''' is Nothing or longer than 64 bytes is ignored without error, leaving all 64 bytes zero.
        ''' </summary>
        Sub New(Optional ByVal databytes() As Byte = Nothing)
            'controllo dimensione dell'oggetto passato
            If (Not databytes Is Nothing) AndAlso (databytes.Length <= eep_page.Length) Then
                ' An empty input array passes the guard and the loop runs zero times, so the page
                ' stays all zero. A 10-byte input fills offsets 0 to 9 and leaves 10 to 63 at
                ' zero.
                For i As Integer = 0 To databytes.Length - 1 Step 1
                    eep_page(i) = databytes(i)
                Next
            End If
        End Sub
        ''' <summary>
        ''' BYTE_00 to BYTE_3F name hex offsets 0x00 to 0x3F within the page, e.g. BYTE_1A is index
        ''' 26.
        ''' </summary>
        Public Property BYTE_00 As Byte
            Get
                ' Each getter reads and each setter writes the page's private array directly. A
                ' value set here therefore appears in TOARRAY at the same index, and WritePage
                ' copies it to image byte page index × 64 plus this offset.
                Return eep_page(0)
            End Get
            Set(ByVal value As Byte)
                eep_page(0) = value
            End Set
        End Property
        Public Property BYTE_01 As Byte
            Get
                Return eep_page(1)
            End Get
            Set(ByVal value As Byte)
                eep_page(1) = value
            End Set
        End Property
        Public Property BYTE_02 As Byte
            Get
                Return eep_page(2)
            End Get
            Set(ByVal value As Byte)
                eep_page(2) = value
            End Set
        End Property
        Public Property BYTE_03 As Byte
            Get
                Return eep_page(3)
            End Get
            Set(ByVal value As Byte)
                eep_page(3) = value
            End Set
        End Property
        Public Property BYTE_04 As Byte
            Get
                Return eep_page(4)
            End Get
            Set(ByVal value As Byte)
                eep_page(4) = value
            End Set
        End Property
        Public Property BYTE_05 As Byte
            Get
                Return eep_page(5)
            End Get
            Set(ByVal value As Byte)
                eep_page(5) = value
            End Set
        End Property
        Public Property BYTE_06 As Byte
            Get
                Return eep_page(6)
            End Get
            Set(ByVal value As Byte)
                eep_page(6) = value
            End Set
        End Property
        Public Property BYTE_07 As Byte
            Get
                Return eep_page(7)
            End Get
            Set(ByVal value As Byte)
                eep_page(7) = value
            End Set
        End Property
        Public Property BYTE_08 As Byte
            Get
                Return eep_page(8)
            End Get
            Set(ByVal value As Byte)
                eep_page(8) = value
            End Set
        End Property
        Public Property BYTE_09 As Byte
            Get
                Return eep_page(9)
            End Get
            Set(ByVal value As Byte)
                eep_page(9) = value
            End Set
        End Property
        Public Property BYTE_0A As Byte
            Get
                Return eep_page(10)
            End Get
            Set(ByVal value As Byte)
                eep_page(10) = value
            End Set
        End Property
        Public Property BYTE_0B As Byte
            Get
                Return eep_page(11)
            End Get
            Set(ByVal value As Byte)
                eep_page(11) = value
            End Set
        End Property
        Public Property BYTE_0C As Byte
            Get
                Return eep_page(12)
            End Get
            Set(ByVal value As Byte)
                eep_page(12) = value
            End Set
        End Property
        Public Property BYTE_0D As Byte
            Get
                Return eep_page(13)
            End Get
            Set(ByVal value As Byte)
                eep_page(13) = value
            End Set
        End Property
        Public Property BYTE_0E As Byte
            Get
                Return eep_page(14)
            End Get
            Set(ByVal value As Byte)
                eep_page(14) = value
            End Set
        End Property
        Public Property BYTE_0F As Byte
            Get
                Return eep_page(15)
            End Get
            Set(ByVal value As Byte)
                eep_page(15) = value
            End Set
        End Property
        Public Property BYTE_10 As Byte
            Get
                Return eep_page(16)
            End Get
            Set(ByVal value As Byte)
                eep_page(16) = value
            End Set
        End Property
        Public Property BYTE_11 As Byte
            Get
                Return eep_page(17)
            End Get
            Set(ByVal value As Byte)
                eep_page(17) = value
            End Set
        End Property
        Public Property BYTE_12 As Byte
            Get
                Return eep_page(18)
            End Get
            Set(ByVal value As Byte)
                eep_page(18) = value
            End Set
        End Property
        Public Property BYTE_13 As Byte
            Get
                Return eep_page(19)
            End Get
            Set(ByVal value As Byte)
                eep_page(19) = value
            End Set
        End Property
        Public Property BYTE_14 As Byte
            Get
                Return eep_page(20)
            End Get
            Set(ByVal value As Byte)
                eep_page(20) = value
            End Set
        End Property
        Public Property BYTE_15 As Byte
            Get
                Return eep_page(21)
            End Get
            Set(ByVal value As Byte)
                eep_page(21) = value
            End Set
        End Property
        Public Property BYTE_16 As Byte
            Get
                Return eep_page(22)
            End Get
            Set(ByVal value As Byte)
                eep_page(22) = value
            End Set
        End Property
        Public Property BYTE_17 As Byte
            Get
                Return eep_page(23)
            End Get
            Set(ByVal value As Byte)
                eep_page(23) = value
            End Set
        End Property
        Public Property BYTE_18 As Byte
            Get
                Return eep_page(24)
            End Get
            Set(ByVal value As Byte)
                eep_page(24) = value
            End Set
        End Property
        Public Property BYTE_19 As Byte
            Get
                Return eep_page(25)
            End Get
            Set(ByVal value As Byte)
                eep_page(25) = value
            End Set
        End Property
        Public Property BYTE_1A As Byte
            Get
                Return eep_page(26)
            End Get
            Set(ByVal value As Byte)
                eep_page(26) = value
            End Set
        End Property
        Public Property BYTE_1B As Byte
            Get
                Return eep_page(27)
            End Get
            Set(ByVal value As Byte)
                eep_page(27) = value
            End Set
        End Property
        Public Property BYTE_1C As Byte
            Get
                Return eep_page(28)
            End Get
            Set(ByVal value As Byte)
                eep_page(28) = value
            End Set
        End Property
        Public Property BYTE_1D As Byte
            Get
                Return eep_page(29)
            End Get
            Set(ByVal value As Byte)
                eep_page(29) = value
            End Set
        End Property
        Public Property BYTE_1E As Byte
            Get
                Return eep_page(30)
            End Get
            Set(ByVal value As Byte)
                eep_page(30) = value
            End Set
        End Property
        Public Property BYTE_1F As Byte
            Get
                Return eep_page(31)
            End Get
            Set(ByVal value As Byte)
                eep_page(31) = value
            End Set
        End Property
        Public Property BYTE_20 As Byte
            Get
                Return eep_page(32)
            End Get
            Set(ByVal value As Byte)
                eep_page(32) = value
            End Set
        End Property
        Public Property BYTE_21 As Byte
            Get
                Return eep_page(33)
            End Get
            Set(ByVal value As Byte)
                eep_page(33) = value
            End Set
        End Property
        Public Property BYTE_22 As Byte
            Get
                Return eep_page(34)
            End Get
            Set(ByVal value As Byte)
                eep_page(34) = value
            End Set
        End Property
        Public Property BYTE_23 As Byte
            Get
                Return eep_page(35)
            End Get
            Set(ByVal value As Byte)
                eep_page(35) = value
            End Set
        End Property
        Public Property BYTE_24 As Byte
            Get
                Return eep_page(36)
            End Get
            Set(ByVal value As Byte)
                eep_page(36) = value
            End Set
        End Property
        Public Property BYTE_25 As Byte
            Get
                Return eep_page(37)
            End Get
            Set(ByVal value As Byte)
                eep_page(37) = value
            End Set
        End Property
        Public Property BYTE_26 As Byte
            Get
                Return eep_page(38)
            End Get
            Set(ByVal value As Byte)
                eep_page(38) = value
            End Set
        End Property
        Public Property BYTE_27 As Byte
            Get
                Return eep_page(39)
            End Get
            Set(ByVal value As Byte)
                eep_page(39) = value
            End Set
        End Property
        Public Property BYTE_28 As Byte
            Get
                Return eep_page(40)
            End Get
            Set(ByVal value As Byte)
                eep_page(40) = value
            End Set
        End Property
        Public Property BYTE_29 As Byte
            Get
                Return eep_page(41)
            End Get
            Set(ByVal value As Byte)
                eep_page(41) = value
            End Set
        End Property
        Public Property BYTE_2A As Byte
            Get
                Return eep_page(42)
            End Get
            Set(ByVal value As Byte)
                eep_page(42) = value
            End Set
        End Property
        Public Property BYTE_2B As Byte
            Get
                Return eep_page(43)
            End Get
            Set(ByVal value As Byte)
                eep_page(43) = value
            End Set
        End Property
        Public Property BYTE_2C As Byte
            Get
                Return eep_page(44)
            End Get
            Set(ByVal value As Byte)
                eep_page(44) = value
            End Set
        End Property
        Public Property BYTE_2D As Byte
            Get
                Return eep_page(45)
            End Get
            Set(ByVal value As Byte)
                eep_page(45) = value
            End Set
        End Property
        Public Property BYTE_2E As Byte
            Get
                Return eep_page(46)
            End Get
            Set(ByVal value As Byte)
                eep_page(46) = value
            End Set
        End Property
        Public Property BYTE_2F As Byte
            Get
                Return eep_page(47)
            End Get
            Set(ByVal value As Byte)
                eep_page(47) = value
            End Set
        End Property
        Public Property BYTE_30 As Byte
            Get
                Return eep_page(48)
            End Get
            Set(ByVal value As Byte)
                eep_page(48) = value
            End Set
        End Property
        Public Property BYTE_31 As Byte
            Get
                Return eep_page(49)
            End Get
            Set(ByVal value As Byte)
                eep_page(49) = value
            End Set
        End Property
        Public Property BYTE_32 As Byte
            Get
                Return eep_page(50)
            End Get
            Set(ByVal value As Byte)
                eep_page(50) = value
            End Set
        End Property
        Public Property BYTE_33 As Byte
            Get
                Return eep_page(51)
            End Get
            Set(ByVal value As Byte)
                eep_page(51) = value
            End Set
        End Property
        Public Property BYTE_34 As Byte
            Get
                Return eep_page(52)
            End Get
            Set(ByVal value As Byte)
                eep_page(52) = value
            End Set
        End Property
        Public Property BYTE_35 As Byte
            Get
                Return eep_page(53)
            End Get
            Set(ByVal value As Byte)
                eep_page(53) = value
            End Set
        End Property
        Public Property BYTE_36 As Byte
            Get
                Return eep_page(54)
            End Get
            Set(ByVal value As Byte)
                eep_page(54) = value
            End Set
        End Property
        Public Property BYTE_37 As Byte
            Get
                Return eep_page(55)
            End Get
            Set(ByVal value As Byte)
                eep_page(55) = value
            End Set
        End Property
        Public Property BYTE_38 As Byte
            Get
                Return eep_page(56)
            End Get
            Set(ByVal value As Byte)
                eep_page(56) = value
            End Set
        End Property
        Public Property BYTE_39 As Byte
            Get
                Return eep_page(57)
            End Get
            Set(ByVal value As Byte)
                eep_page(57) = value
            End Set
        End Property
        Public Property BYTE_3A As Byte
            Get
                Return eep_page(58)
            End Get
            Set(ByVal value As Byte)
                eep_page(58) = value
            End Set
        End Property
        Public Property BYTE_3B As Byte
            Get
                Return eep_page(59)
            End Get
            Set(ByVal value As Byte)
                eep_page(59) = value
            End Set
        End Property
        Public Property BYTE_3C As Byte
            Get
                Return eep_page(60)
            End Get
            Set(ByVal value As Byte)
                eep_page(60) = value
            End Set
        End Property
        Public Property BYTE_3D As Byte
            Get
                Return eep_page(61)
            End Get
            Set(ByVal value As Byte)
                eep_page(61) = value
            End Set
        End Property
        Public Property BYTE_3E As Byte
            Get
                Return eep_page(62)
            End Get
            Set(ByVal value As Byte)
                eep_page(62) = value
            End Set
        End Property
        ''' <summary>
        ''' Offset 63 is the last byte of the page; for page 3 it lands at image byte 3 × 64 + 63 =
        ''' 255.
        ''' </summary>
        Public Property BYTE_3F As Byte
            Get
                Return eep_page(63)
            End Get
            Set(ByVal value As Byte)
                eep_page(63) = value
            End Set
        End Property
        ''' <summary>
        ''' The getter returns the page's own array, so writes through it change the page. The
        ''' setter copies the way the constructor does, but bytes past a shorter value keep their
        ''' old contents rather than being zeroed.
        ''' </summary>
        Public Property TOARRAY() As Byte()
            Get
                ' Returning the field itself means WritePage's repeated TOARRAY(i) reads index the
                ' page's array without building a new one each time, and a caller who writes into
                ' the returned array changes the page.
                Return eep_page
            End Get
            Set(value() As Byte)
                ' Same guard as the constructor: Nothing, or an array longer than 64 bytes, is
                ' dropped with no exception, and the page keeps every old byte.
                If (Not value Is Nothing) AndAlso (value.Length <= eep_page.Length) Then
                    ' A 10-byte value overwrites offsets 0 to 9 only, and offsets 10 to 63 keep
                    ' what they held. Clearing a page through this setter takes a full 64-byte
                    ' array.
                    For i As Integer = 0 To value.Length - 1 Step 1
                        eep_page(i) = value(i)
                    Next
                End If
            End Set
        End Property


    End Class

    ''' <summary>
    ''' The page index times 64 is the byte offset, e.g. page 3 covers bytes 192 to 255. With the
    ''' default image, pages 0 to 511 are valid; any other index throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub WritePage(pageindex As Integer, page As Page)
        ' Count here is the LINQ extension on the array, and for any Page it is 64 because the
        ' page's array is never replaced. A page that is Nothing throws NullReferenceException
        ' here, before any byte is written.
        If page.TOARRAY.Count = 64 Then
            ' The parameter is reused as the byte offset of the page's first byte, e.g. page 10
            ' starts at 640.
            pageindex = pageindex * 64
            For i As Integer = 0 To 63 Step 1
                ' Bytes are copied one at a time in order, so an overrun throws at the first
                ' out-of-range byte. With an image of 100 bytes, WritePage(1, p) stores page
                ' offsets 0 to 35 into image bytes 64 to 99 and then throws, leaving a partial
                ' page.
                e2prom(pageindex + i) = page.TOARRAY(i)
            Next
        Else

            ' Nothing is written in this branch and no exception is raised; the message box is the
            ' only sign.
            MsgBox("errore 64")

        End If

    End Sub
    ''' <summary>
    ''' Writes exactly 64 characters. Shorter text is padded with Chr(0) and only the first 64
    ''' characters of longer text are stored. Text that is Nothing throws at text.Length.
    ''' </summary>
    Public Sub WritePage(pageindex As Integer, text As String)
        ' Converted to the byte offset of the page, as in the other overload.
        pageindex = pageindex * 64
        ' PadRight runs only for shorter text. Longer text is not trimmed; the loop simply stops
        ' after character 63. For example, "AB" is stored as 65, 66 followed by 62 zero bytes.
        If text.Length < 64 Then text = text.PadRight(64, Chr(0))

        ' Each character is cut out as a one-character string, and AscW reads its code. With
        ' Visual Basic's default overflow checking, a code above 255 throws OverflowException at
        ' that character after the earlier characters are already stored.
        For i As Integer = 0 To 63 Step 1

            ' AscW gives the UTF-16 code of the character. Only codes 0 to 255 fit in the byte
            ' stored here.
            e2prom(i + pageindex) = AscW(New String(text.ToCharArray(i, 1)))
        Next
    End Sub

    ''' <summary>
    ''' Returns a copy: the bytes are copied into a new Page, so changes to the result reach the
    ''' image only when it is passed back to WritePage.
    ''' </summary>
    Public Function ReadPage(pageindex As Integer) As Page
        ' Same offset rule as WritePage; page 511 reads bytes 32704 to 32767 of the default image.
        pageindex = pageindex * 64
        ' ris is a fresh 64-byte buffer. The Page constructor then copies it again into the page's
        ' own array, so the result shares no array with the image.
        Dim ris(63) As Byte
        For i As Integer = 0 To 63 Step 1
            ' An index past the image throws IndexOutOfRangeException here, and no page is
            ' returned.
            ris(i) = e2prom(pageindex + i)
        Next
        ' Because ris is exactly 64 bytes, the constructor's length guard always passes and every
        ' byte is copied.
        Return New ClassEeprom.Page(ris)
    End Function

    ''' <summary>
    ''' The ASCII decoder turns bytes above 127 into "?" and keeps zero bytes as NUL characters, so
    ''' padding from WritePage(text) stays in the result.
    ''' </summary>
    Public Function ReadPageToString(index As Integer) As String
        ' The string has one character per byte, always 64 of them. Text "AB" written by
        ' WritePage(text) reads back as "AB" followed by 62 NUL characters, so trimming is left to
        ' the caller.
        Return System.Text.ASCIIEncoding.ASCII.GetString(ReadPage(index).TOARRAY)
    End Function
    ''' <summary>
    ''' Overwrites the file with the whole image. Any exception gives False and its details are
    ''' lost.
    ''' </summary>
    Public Function SaveFile(FilePath As String) As Boolean
        ' Only a failure inside WriteAllBytes reaches the Catch, and the image itself is not
        ' touched in either case.
        Try
            ' The third argument False makes WriteAllBytes replace an existing file instead of
            ' appending to it. The file length therefore equals the image length: 32768 bytes for
            ' the default image, or whatever length LoadFile last set.
            My.Computer.FileSystem.WriteAllBytes(FilePath, EepromToArray, False)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The file replaces the image whatever its length. If reading fails, the image is left as it
    ''' was and the result is False.
    ''' </summary>
    Public Function LoadFile(FilePath As String) As Boolean
        ' ReadAllBytes finishes before the assignment, so a missing or unreadable file throws
        ' before EepromToArray changes.
        Try
            ' An empty file gives a zero-length image, and every ReadPage and WritePage then
            ' throws IndexOutOfRangeException. A 100-byte file leaves page 0 readable, while
            ' ReadPage(1) reads bytes 64 to 99 and throws at byte 100.
            EepromToArray = My.Computer.FileSystem.ReadAllBytes(FilePath)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reading gives a copy, so setting a single byte on the result, as in eeprom(3).BYTE_04 = x,
    ''' leaves the image unchanged; assign the whole page back instead.
    ''' </summary>
    Default Public Property ItemPage(index As Integer) As Page

        Get
            ' Each read builds a fresh Page, so two reads of the same index give two separate
            ' objects.
            Return ReadPage(index)
        End Get
        Set(value As Page)
            ' Goes through the Page overload of WritePage, so all 64 bytes are written; assigning
            ' Nothing throws NullReferenceException.
            WritePage(index, value)
        End Set
    End Property
End Class
