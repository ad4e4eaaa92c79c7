' Converts between text typed in a chosen format and byte arrays, in both directions. On write,
' ConvertToBytes passes the text to GetTheBytes. For numeric and date formats, GetTheBytes
' produces space-separated two-digit hex with the most significant byte first on a little-endian
' host. ConvertToBytes then splits that text into pieces and turns each through HexToDecimal into
' one byte, while string formats are sized to registerNumber characters and encoded by character
' code. On read, the shared ConstructReadData picks a Process helper by format code, and
' FormatVariantToHex renders raw bytes as hex or decimal text, cutting a fixed header and trailer
' for reads. The class keeps only constants, so calls need no order; conversion routines rethrow
' failures as ApplicationException, while HexToDecimal returns 0 instead.
Option Explicit On
Option Strict On

Friend Class DataFormatter
    Private Const ErrorConstant As String = "Error: "
    Private Const SectionSpacer As String = "-"
    ''' <summary>
    ''' Separates hex byte pairs in formatted text and pads string input up to its register length.
    ''' </summary>
    Private Const SingleSpace As String = " "
    ''' <summary>
    ''' Prepended to one-digit hex so every byte prints as two characters, e.g. Hex(10) gives "A",
    ''' which becomes "0A".
    ''' </summary>
    Private Const HexNull As String = "0"

    ''' <summary>
    ''' These codes choose how GetTheBytes parses a value on write and which Process helper
    ''' ConstructReadData uses on read; ConstructReadData receives the code as a plain Integer and
    ''' matches it against these numeric values.
    ''' </summary>
    Public Enum ReadWriteFormats As Integer
        FormatIsHex = 0
        FormatIsByte = 1
        FormatIsInt8 = 2
        FormatIsInt16 = 3
        FormatIsInt32 = 4
        FormatIsInt64 = 5
        FormatIsUInt8 = 6
        FormatIsUInt16 = 7
        FormatIsUInt32 = 8
        FormatIsUInt64 = 9
        FormatIsSingle = 10
        FormatIsDouble = 11
        FormatIsDate = 12
        FormatIsString = 13
    End Enum


    ''' <summary>
    ''' For non-string formats the result is one byte per hex piece, e.g. FormatIsInt16 with "258"
    ''' becomes "01 02" from GetTheBytes and then bytes {1, 2}. FormatIsHex and FormatIsByte pass
    ''' through GetTheBytes unchanged, so their text is read as hex pairs. For FormatIsString the
    ''' result is exactly registerNumber bytes, one character code per character. Any failure,
    ''' including a piece too large for a byte, is rethrown as ApplicationException.
    ''' </summary>
    Public Function ConvertToBytes(ByVal registerNumber As Integer, ByVal writeData As String, _
                                   ByVal inputType As ReadWriteFormats) As Byte()

        'Takes the entered, formatted data, and changes it to a byte array for output
        'first get rid of empty spaces, strings are longer that they visually look
        Dim tmpPiece As String = String.Empty
        Dim pieceString As String = String.Empty
        Dim counter As Integer = 0
        Dim tmpBytes() As String = Nothing
        Dim outputData() As String
        Dim byteOut() As Byte
        Try
            Dim originalSize As Integer = registerNumber * 2
            Dim workingString As String = writeData
            ' The returned text is already trimmed, so leading and trailing spaces of a string
            ' input are gone before padding.
            workingString = GetTheBytes(workingString, inputType)
            If inputType = ReadWriteFormats.FormatIsString Then
                ' Strings are forced to exactly registerNumber characters: with registerNumber 4,
                ' "ABCDEF" becomes "ABCD" and "AB" becomes "AB" followed by two spaces.
                If workingString.Length > registerNumber Then
                    workingString = Mid(workingString, 1, registerNumber)
                ElseIf workingString.Length < registerNumber Then
                    For count As Integer = workingString.Length + 1 To registerNumber
                        workingString &= SingleSpace
                    Next count
                End If
            Else
                workingString = Trim(LTrim(workingString))
            End If
            'separate data...if the data has spaces between bytes, then separate on those spaces, if not, separate on \s
            If InStr(workingString, SingleSpace) <> 0 Then
                If inputType = ReadWriteFormats.FormatIsString Then
                    ' One slot per register character; the loop peels one character per pass from
                    ' the front and stores it at counter.
                    ReDim tmpBytes(registerNumber - 1)
                    pieceString = workingString
                    counter = 0

                    Do
                        If pieceString.Length > 1 Then
                            tmpPiece = Mid(pieceString, 1, 1)
                            pieceString = Mid(pieceString, 2)
                        Else
                            tmpPiece = pieceString
                            pieceString = String.Empty
                        End If
                        tmpBytes(counter) = tmpPiece
                        counter += 1
                    Loop Until pieceString.Length = 0
                    ' Any slot past the last stored character gets NUL, which Asc later turns into
                    ' byte 0.
                    For count As Integer = counter To registerNumber - 1
                        tmpBytes(count) = ControlChars.NullChar
                    Next count
                Else
                    ' Splitting keeps the typed order, e.g. "0A 1B" gives {"0A", "1B"}; two spaces
                    ' in a row leave an empty piece, which HexToDecimal turns into byte 0.
                    tmpBytes = workingString.Split(CChar(SingleSpace))
                End If
            Else
                pieceString = workingString
                counter = 0
                If inputType = ReadWriteFormats.FormatIsString Then
                    ' Same per-character split, taken when the sized string has no spaces; with
                    ' registerNumber 0 the array is empty, so the first store fails and the error
                    ' comes back as ApplicationException.
                    ReDim tmpBytes(registerNumber - 1)
                    Do
                        If pieceString.Length > 1 Then
                            tmpPiece = Mid(pieceString, 1, 1)
                            pieceString = Mid(pieceString, 2)
                        Else
                            tmpPiece = pieceString
                            pieceString = String.Empty
                        End If
                        tmpBytes(counter) = tmpPiece
                        counter += 1
                    Loop Until pieceString.Length = 0
                    For count As Integer = counter To registerNumber - 1
                        tmpBytes(count) = ControlChars.NullChar
                    Next count
                Else
                    ' Pairs are taken from the right end: "ABCDE" gives "DE", then "BC", then "A",
                    ' so the bytes come out as {222, 188, 10}. Empty hex text still makes one
                    ' empty piece, giving a single zero byte.
                    pieceString = pieceString.Replace(SingleSpace, String.Empty)
                    Do
                        If pieceString.Length > 2 Then
                            tmpPiece = Mid(pieceString, pieceString.Length - 1)
                            pieceString = Mid(pieceString, 1, pieceString.Length - 2)
                        Else
                            tmpPiece = pieceString
                            pieceString = String.Empty
                        End If
                        ' The array grows by one slot per piece, so its final length equals the
                        ' number of pieces.
                        ReDim Preserve tmpBytes(counter)
                        tmpBytes(counter) = tmpPiece
                        counter += 1
                    Loop Until pieceString.Length = 0
                End If

            End If


            ' outputData mirrors tmpBytes piece for piece and fixes the length of the byte array
            ' built below.
            ReDim outputData(tmpBytes.GetUpperBound(0))
            If inputType = ReadWriteFormats.FormatIsHex Or inputType = ReadWriteFormats.FormatIsString Then
                For count As Integer = tmpBytes.GetLowerBound(0) To tmpBytes.GetUpperBound(0)
                    outputData(count) = tmpBytes(count)
                Next count
            Else
                For count As Integer = tmpBytes.GetLowerBound(0) To tmpBytes.GetUpperBound(0)
                    outputData(count) = tmpBytes(count)
                Next count
            End If
            ReDim byteOut(outputData.GetUpperBound(0))

            If inputType <> ReadWriteFormats.FormatIsString Then
                For twoCount As Integer = outputData.GetLowerBound(0) To outputData.GetUpperBound(0)
                    ' Each piece is read as hex; a piece above FF, such as "100" (256), overflows
                    ' CByte and the overflow is rethrown as ApplicationException.
                    byteOut(twoCount) = CByte(HexToDecimal(outputData(twoCount)))
                Next twoCount
            Else
                For twoCount As Integer = outputData.GetLowerBound(0) To outputData.GetUpperBound(0)
                    ' Each one-character piece becomes its character code, e.g. "A" gives 65 and a
                    ' padding space gives 32.
                    byteOut(twoCount) = CByte(Asc(outputData(twoCount)))
                Next twoCount
            End If

            Return byteOut
        Catch ex As Exception
            ' The new exception carries ex.Message and ex.InnerException rather than ex itself, so
            ' the original exception's type and stack trace are not kept.
            Throw New ApplicationException(ex.Message, ex.InnerException)
        End Try

    End Function

    ''' <summary>
    ''' Takes hex text directly, with no format conversion: "01 02" gives {1, 2} in typed order,
    ''' while "0102" is cut from the right and gives {2, 1}. Only the unbroken path trims the text,
    ''' so a leading space before spaced text yields an empty first piece and a leading zero byte.
    ''' Empty input yields one zero byte, and a piece above FF is rethrown as ApplicationException.
    ''' </summary>
    Public Function ConvertToBytesSingle(ByVal registerNumber As Integer, _
               ByVal writeData As String) As Byte()

        'Takes the entered, formatted data, and changes it to a byte array for output
        'first get rid of empty spaces, strings are longer that they visually look
        Dim tmpPiece As String = String.Empty
        Dim pieceString As String = String.Empty
        Dim counter As Integer = 0
        Dim tmpBytes() As String = Nothing
        Dim byteOut() As Byte
        Try
            Dim originalSize As Integer = registerNumber * 2
            Dim workingString As String = writeData
            'separate data...if the data has spaces between bytes, then separate on those spaces, if not, separate on \s
            If InStr(workingString, SingleSpace) <> 0 Then
                tmpBytes = workingString.Split(CChar(SingleSpace))

            Else
                pieceString = Trim(LTrim(workingString))
                pieceString = pieceString.Replace(SingleSpace, String.Empty)
                counter = 0
                ' Removes two characters from the right each pass; an odd-length string leaves a
                ' single leading digit as the last piece, e.g. "123" gives "23" then "1".
                Do
                    If pieceString.Length > 2 Then
                        tmpPiece = Mid(pieceString, pieceString.Length - 1)
                        pieceString = Mid(pieceString, 1, pieceString.Length - 2)
                    Else
                        tmpPiece = pieceString
                        pieceString = String.Empty
                    End If
                    ReDim Preserve tmpBytes(counter)
                    tmpBytes(counter) = tmpPiece
                    counter += 1
                Loop Until pieceString.Length = 0


            End If

            ReDim byteOut(tmpBytes.GetUpperBound(0))


            For twoCount As Integer = tmpBytes.GetLowerBound(0) To tmpBytes.GetUpperBound(0)
                byteOut(twoCount) = CByte(HexToDecimal(tmpBytes(twoCount)))
            Next twoCount




            Return byteOut
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        End Try

    End Function

    ''' <summary>
    ''' Sums each character's digit value times 16 raised to its distance from the right end, e.g.
    ''' "1F" is 1×16 + 15 = 31. Digits come from IsNumeric and CInt; any other character counts as
    ''' its character code minus 55, so only uppercase A–F map to 10–15 and lowercase "f" counts as
    ''' 47. An empty string gives 0, and any exception in the loop also returns 0 instead of
    ''' propagating.
    ''' </summary>
    Public Function HexToDecimal(ByVal hexString As String) As Double
        Dim tmpVar As String = String.Empty
        Dim index As Integer = 0
        Dim nVal As Integer = 0
        Dim nRes As Double = 0

        Try
            For index = 1 To Len(hexString)
                tmpVar = Mid$(hexString, index, 1)
                If IsNumeric(tmpVar) Then
                    nVal = CInt(tmpVar)
                Else
                    nVal = Asc(tmpVar) - 55
                End If
                nRes = nRes + (nVal * (16 ^ (Len(hexString) - index)))
            Next index
            Return nRes


        Catch argumentExceptionErr As ArgumentException
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Renders each byte as two-digit uppercase hex or as decimal, each followed by a space, and
    ''' stores the trimmed whole text in fullString. When isRead is False the return value is that
    ''' same rendering, still ending in a space. When isRead is True only a middle slice is
    ''' returned. A Nothing array ends as an ApplicationException carrying only the message.
    ''' </summary>
    Public Function FormatVariantToHex(ByVal variantBytes() As Byte, ByVal hexRequired As Boolean, _
                                       ByVal isRead As Boolean, ByRef fullString As String) As String
        'takes a variant and returns the string in Hex or Bytes()

        Dim returnString As String = String.Empty
        Dim aPiece As String = String.Empty


        Try
            If variantBytes Is Nothing Then
                Throw New ArgumentNullException
            End If

            For count As Integer = variantBytes.GetLowerBound(0) To variantBytes.GetUpperBound(0)

                If hexRequired Then
                    ' Padding keeps every hex group exactly three characters wide with its space,
                    ' which the isRead offsets below rely on.
                    aPiece = Hex(variantBytes(count))
                    If aPiece.Length = 1 Then
                        aPiece = HexNull & aPiece
                    End If
                    aPiece = aPiece & SingleSpace
                    returnString &= aPiece
                Else
                    ' Decimal groups vary in width, e.g. "5 " versus "200 ", so the isRead offsets
                    ' do not line up with byte boundaries in this mode.
                    returnString &= CStr(variantBytes(count)) & SingleSpace

                End If

            Next count


            fullString = Trim(LTrim(returnString))
            If isRead Then
                ' In hex mode this reads the third byte's pair into returnCode, and starting at
                ' character 12 skips the first four bytes: "01 02 03 04 05 06 07 " leaves "05 06
                ' 07" after trimming.
                Dim returnCode As Integer = CInt(HexToDecimal(Mid(returnString, 7, 2)))
                returnString = Mid(returnString, 12)
                returnString = Trim(LTrim(returnString))

                ' Dropping the last six characters removes the final two bytes, so "05 06 07"
                ' becomes "05". A payload of five characters or fewer, meaning two bytes or fewer
                ' after the header, returns the "NoDataReturned" prompt instead.
                If returnString.Length > 5 Then
                    returnString = Mid(returnString, 1, returnString.Length - 6)
                Else
                    returnString = CommonFunctions.GetAPrompt("NoDataReturned")
                End If

            End If

            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Turns bytes read back into display text by format code; for a write it returns "OK". Codes
    ''' outside the listed cases leave the result empty, and the fixed-size helpers return an empty
    ''' string when the array length differs from what they expect. Every tab is stripped before
    ''' returning, so the tab placed before "OK" never reaches the caller.
    ''' </summary>
    Public Shared Function ConstructReadData(ByVal readBytes() As Byte, _
                                             ByVal isWrite As Boolean, _
                                             ByVal readType As Integer) As String
        Dim returnString As String = String.Empty
        Try

            If isWrite Then
                'The format is OK
                returnString = vbTab & "OK"
            Else

                Select Case readType
                    Case ReadWriteFormats.FormatIsHex
                        returnString = ProcessHex(readBytes)
                    Case ReadWriteFormats.FormatIsByte
                        returnString = ProcessByte(readBytes)

                    Case ReadWriteFormats.FormatIsString
                        returnString = ProcessString(readBytes)
                    Case ReadWriteFormats.FormatIsInt8
                        returnString = ProcessEight(readBytes)
                    Case ReadWriteFormats.FormatIsUInt8
                        returnString = ProcessUnsignedEight(readBytes)

                    Case ReadWriteFormats.FormatIsInt16
                        returnString = ProcessSixteen(readBytes) 'two
                    Case ReadWriteFormats.FormatIsUInt16
                        returnString = ProcessUnsignedSixteen(readBytes) 'two

                    Case ReadWriteFormats.FormatIsInt32
                        returnString = ProcessThirtyTwo(readBytes) 'four
                    Case ReadWriteFormats.FormatIsUInt32
                        returnString = ProcessUnsignedThirtyTwo(readBytes) 'four

                    Case ReadWriteFormats.FormatIsInt64
                        returnString = ProcessSixtyFour(readBytes) 'eight
                    Case ReadWriteFormats.FormatIsUInt64
                        returnString = ProcessUnsignedSixtyFour(readBytes) 'eight

                    Case ReadWriteFormats.FormatIsSingle
                        returnString = ProcessSingle(readBytes) 'four
                    Case ReadWriteFormats.FormatIsDouble
                        returnString = ProcessDouble(readBytes) 'eight
                    Case ReadWriteFormats.FormatIsDate
                        returnString = ProcessDate(readBytes) 'four

                End Select
            End If

            'Remove tabs
            returnString = returnString.Replace(ControlChars.Tab, String.Empty)
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        End Try
        Return returnString
    End Function

    ''' <summary>
    ''' Parses the text with the Visual Basic conversion functions, which follow the current
    ''' culture, then lays out the BitConverter bytes from highest index to lowest as two-digit hex
    ''' separated by spaces. On a little-endian host that puts the most significant byte first, e.g.
    ''' Int32 256 gives "00 00 01 00". String, hex, byte and unlisted formats come back only
    ''' trimmed. A value that fails to parse or overflows its type is rethrown as
    ''' ApplicationException.
    ''' </summary>
    Private Function GetTheBytes(ByVal originalFormat As String, _
                                 ByVal inputType As ReadWriteFormats) As String
        'Takes the format, and turns it into bytes
        Dim tmpBytes() As Byte = Nothing
        Dim currentFormat As String = String.Empty
        Dim count As Integer = 0
        Dim workVar As String = String.Empty
        Dim knownFormat As Boolean = False
        Try
            Select Case inputType
                Case ReadWriteFormats.FormatIsString
                    currentFormat = originalFormat
                    knownFormat = False
                Case ReadWriteFormats.FormatIsDate
                    ' Dates become whole seconds from the epoch literal to the parsed date, held
                    ' as a signed 32-bit value, so four bytes.
                    tmpBytes = BitConverter.GetBytes(CInt(DateDiff(DateInterval.Second, #1/1/1970#, CDate(originalFormat))))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsDouble
                    tmpBytes = BitConverter.GetBytes(CDbl(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsSingle
                    tmpBytes = BitConverter.GetBytes(CSng(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsInt16
                    tmpBytes = BitConverter.GetBytes(CShort(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsInt32
                    tmpBytes = BitConverter.GetBytes(CInt(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsInt64
                    tmpBytes = BitConverter.GetBytes(CLng(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsInt8    'different in Step 7...2 bytes long
                    ' Int8 and UInt8 are widened to 16 bits and give two bytes, e.g. Int8 -56
                    ' gives "FF C8"; ProcessEight and ProcessUnsignedEight read the second of
                    ' these two bytes back.
                    tmpBytes = BitConverter.GetBytes(CShort(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsUInt16
                    tmpBytes = BitConverter.GetBytes(CUShort(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsUInt32
                    tmpBytes = BitConverter.GetBytes(CUInt(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsUInt64
                    tmpBytes = BitConverter.GetBytes(CULng(originalFormat))
                    knownFormat = True
                Case ReadWriteFormats.FormatIsUInt8   'different in Step 7...2 bytes long
                    tmpBytes = BitConverter.GetBytes(CUShort(originalFormat))
                    knownFormat = True
                Case Else
                    currentFormat = originalFormat
                    knownFormat = False
            End Select

            If knownFormat Then
                ' Walking from the top index down reverses the BitConverter order.
                For count = tmpBytes.GetUpperBound(0) To tmpBytes.GetLowerBound(0) Step -1
                    workVar = Hex(tmpBytes(count))
                    If workVar.Length < 2 Then
                        workVar = HexNull & workVar
                    End If
                    currentFormat &= workVar
                    currentFormat &= SingleSpace
                Next count

            End If


        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ' Trimming drops the space appended after the last pair.
            currentFormat = currentFormat.Trim
            GetTheBytes = currentFormat
        End Try
    End Function
    ''' <summary>
    ''' Builds text from each nonzero byte through Chr, skipping zeros so the NUL padding from
    ''' string writes disappears; any length is accepted, and a Nothing array ends as
    ''' ApplicationException.
    ''' </summary>
    Private Shared Function ProcessString(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            For byteCount = ReadBytes.GetLowerBound(0) To ReadBytes.GetUpperBound(0)
                If ReadBytes(byteCount) > 0 Then
                    returnString &= Chr(ReadBytes(byteCount))
                End If
            Next byteCount
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessString = returnString
        End Try
    End Function
    ''' <summary>
    ''' Concatenates two-digit hex for every nonzero byte with no separator; zero bytes are skipped,
    ''' so {01, 00, 02} gives "0102", the same as {01, 02}.
    ''' </summary>
    Private Shared Function ProcessHex(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            For byteCount = ReadBytes.GetLowerBound(0) To ReadBytes.GetUpperBound(0)
                If ReadBytes(byteCount) > 0 Then
                    Dim hexPiece As String = Hex(ReadBytes(byteCount))
                    If hexPiece.Length < 2 Then
                        hexPiece = HexNull & hexPiece
                    End If
                    returnString &= hexPiece
                End If
            Next byteCount
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessHex = returnString
        End Try
    End Function

    ''' <summary>
    ''' Concatenates the decimal value of each nonzero byte with no separator, so {1, 23} and {12,
    ''' 3} both give "123".
    ''' </summary>
    Private Shared Function ProcessByte(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0
        Rem works only with single byte entries

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            For byteCount = ReadBytes.GetLowerBound(0) To ReadBytes.GetUpperBound(0)
                If ReadBytes(byteCount) > 0 Then
                    returnString &= CStr(ReadBytes(byteCount))
                End If
            Next byteCount
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessByte = returnString
        End Try
    End Function
    ''' <summary>
    ''' Expects exactly two bytes (upper bound 1) and reads only the second as a signed 8-bit value:
    ''' 200 becomes 200 − 256 = −56, matching the two-byte Int8 layout GetTheBytes writes. Any other
    ''' length gives an empty string.
    ''' </summary>
    Private Shared Function ProcessEight(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0
        Dim usedValue As Integer = 0

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 1 Then
                usedValue = ReadBytes(byteCount)
                If usedValue > 127 Then
                    usedValue -= 256
                End If
                returnString &= CStr(usedValue)
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessEight = returnString
        End Try

    End Function

    ''' <summary>
    ''' Same two-byte rule, returning the second byte as 0–255; the first byte is ignored.
    ''' </summary>
    Private Shared Function ProcessUnsignedEight(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0


        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 1 Then
                returnString = CStr(CInt(ReadBytes(byteCount)))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessUnsignedEight = returnString
        End Try

    End Function
    ''' <summary>
    ''' Needs exactly two bytes; swapping them lets BitConverter, which reads in host order, decode
    ''' big-endian data on a little-endian host: {01, 02} gives 258 and {FF, FE} gives −2. Other
    ''' lengths give an empty string.
    ''' </summary>
    Private Shared Function ProcessSixteen(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0
        Dim tmpBytes(1) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 1 Then
                'reverse the data
                For count As Integer = 0 To 1
                    tmpBytes(1 - count) = ReadBytes(count)
                Next
                returnString = CStr(BitConverter.ToInt16(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessSixteen = returnString
        End Try

    End Function

    ''' <summary>
    ''' Same swap read unsigned: {FF, FE} gives 65534.
    ''' </summary>
    Private Shared Function ProcessUnsignedSixteen(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer = 0
        Dim tmpBytes(1) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 1 Then
                'reverse the data
                For count As Integer = 0 To 1
                    tmpBytes(1 - count) = ReadBytes(count)
                Next
                returnString = CStr(BitConverter.ToUInt16(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessUnsignedSixteen = returnString
        End Try

    End Function

    ''' <summary>
    ''' Needs exactly four bytes, reversed into tmpBytes before decoding: {00, 00, 01, 00} gives 256
    ''' and {FF, FF, FF, FF} gives −1.
    ''' </summary>
    Private Shared Function ProcessThirtyTwo(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(3) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 3 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 3
                    tmpBytes(3 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToInt32(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessThirtyTwo = returnString
        End Try

    End Function

    ''' <summary>
    ''' Unsigned form of the four-byte read: {FF, FF, FF, FF} gives 4294967295.
    ''' </summary>
    Private Shared Function ProcessUnsignedThirtyTwo(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(3) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 3 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 3
                    tmpBytes(3 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToUInt32(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessUnsignedThirtyTwo = returnString
        End Try

    End Function
    ''' <summary>
    ''' Needs exactly eight bytes, reversed before decoding as signed 64-bit, so seven zero bytes
    ''' followed by 01 give 1; other lengths yield an empty string.
    ''' </summary>
    Private Shared Function ProcessSixtyFour(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(7) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 7 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 7
                    tmpBytes(7 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToInt64(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessSixtyFour = returnString
        End Try

    End Function

    ''' <summary>
    ''' Unsigned eight-byte read; eight FF bytes give 18446744073709551615.
    ''' </summary>
    Private Shared Function ProcessUnsignedSixtyFour(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(7) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 7 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 7
                    tmpBytes(7 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToUInt64(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessUnsignedSixtyFour = returnString
        End Try

    End Function

    ''' <summary>
    ''' Needs exactly four bytes holding an IEEE single with the most significant byte first: {3F,
    ''' 80, 00, 00} gives 1. CStr formats the result in the current culture.
    ''' </summary>
    Private Shared Function ProcessSingle(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(3) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 3 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 3
                    tmpBytes(3 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToSingle(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessSingle = returnString
        End Try

    End Function

    ''' <summary>
    ''' Eight-byte IEEE double with the same reversal: {3F, F0, 00, 00, 00, 00, 00, 00} gives 1.
    ''' </summary>
    Private Shared Function ProcessDouble(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim byteCount As Integer
        Dim tmpBytes(7) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 7 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 7
                    tmpBytes(7 - count) = ReadBytes(count)
                Next count
                returnString = CStr(BitConverter.ToDouble(tmpBytes, 0))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessDouble = returnString
        End Try

    End Function

    ''' <summary>
    ''' Needs exactly four bytes, read as an unsigned big-endian count of seconds and added to the
    ''' epoch literal, so {00, 00, 00, 3C} gives one minute past the epoch. The date text comes from
    ''' CStr in the current culture, and other lengths give an empty string.
    ''' </summary>
    Private Shared Function ProcessDate(ByVal ReadBytes() As Byte) As String
        Dim returnString As String = String.Empty
        Dim secondsDate As Double
        Dim referenceDate As Date = Now
        Dim byteCount As Integer
        Dim tmpBytes(3) As Byte

        Try
            If ReadBytes Is Nothing Then
                Throw New ArgumentNullException()
            End If

            byteCount = ReadBytes.GetUpperBound(0)
            If byteCount = 3 Then
                'reverse the order of the bytes
                For count As Integer = 0 To 3
                    tmpBytes(3 - count) = ReadBytes(count)
                Next count
                secondsDate = CULng(BitConverter.ToUInt32(tmpBytes, 0))
                returnString = CStr(DateAdd(DateInterval.Second, secondsDate, #1/1/1970#))
            End If
            Return returnString
        Catch ex As Exception
            Throw New ApplicationException(ex.Message, ex.InnerException)
        Finally
            ProcessDate = returnString
        End Try

    End Function


End Class
