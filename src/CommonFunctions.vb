''' <summary>
''' Shared helpers for the application: prompt text loaded from quoted comma-separated files, a
''' licence string kept in the current user's registry and checked against the C: volume serial and
''' an embedded hex expiry time, Modbus-style request frames with a CRC-16, a 32-bit checksum over
''' byte arrays, and assorted number, string and byte conversions. GetPromptsFromFile fills
''' LocalPrompts or DefaultPrompts, and GetAPrompt then looks in them in that order. Most licence
''' calls depend on GetVolumeSerialNumber, HexToDouble and the time-to-hex helpers.
''' DetermineValidLicense may write a first licence to the registry and call itself once to check
''' it, setting the g-prefixed user and customer flags as it goes. Most functions trap their own
''' exceptions and return a fixed fallback value instead of throwing.
''' </summary>
Module CommonFunctions
    ''' <summary>
    ''' Filled by GetPromptsFromFile when bDefault is False and searched first by GetAPrompt.
    ''' GetAPrompt upper-cases the key it looks up, so names in the file only match if they are
    ''' written in upper case.
    ''' </summary>
    Dim LocalPrompts As Dictionary(Of String, String)
    ''' <summary>
    ''' Fallback table searched by GetAPrompt when LocalPrompts has no entry. It may be Nothing,
    ''' which GetAPrompt checks for.
    ''' </summary>
    Dim DefaultPrompts As Dictionary(Of String, String)
    ''' <summary>
    ''' Subkey under HKEY_CURRENT_USER used by the licence functions. ActivatedKey names the
    ''' registry value that holds the licence string.
    ''' </summary>
    Const ApplicationKey = "Software\\ZALRINEX"
    Const ActivatedKey = "ActivatedKey"
    Public mutWrite As New Threading.Mutex()
    Public mutList As New Dictionary(Of String, Threading.Mutex)
    ''' <summary>
    ''' Times a named section of code and writes the elapsed milliseconds to the console. Done
    ''' either stops the timing or, with carryOn, restarts it under a new name.
    ''' </summary>
    Public Class TimeFunc
        Dim stopwatch As Stopwatch
        Private funcname As String

        Public Sub New(ByVal name As String)
            funcname = ""
            stopwatch = New Stopwatch()
            Me.funcname = name
            stopwatch.Start()
        End Sub

        ''' <summary>
        ''' Done without carryOn sets stopwatch to Nothing, so calling Done again on the same
        ''' instance throws NullReferenceException. Use carryOn to time several sections one after
        ''' another with one object.
        ''' </summary>
        Public Sub Done(message As String, Optional carryOn As Boolean = False, Optional newName As String = "")
            stopwatch.Stop()
            Console.WriteLine("Function: " & Me.funcname & " took " & _
                              stopwatch.ElapsedMilliseconds.ToString() & "ms to execute." & Chr(13) & Chr(10) & _
                              "Message: " & message)
            If carryOn Then
                stopwatch = New Stopwatch()
                funcname = newName
                stopwatch.Start()
            Else
                stopwatch = Nothing
            End If

        End Sub
    End Class
    ''' <summary>
    ''' Reads characters from left to right, and each one is weighted by 2 raised to its distance
    ''' from the end. For example, "101" gives 1*4 + 0*2 + 1*1 = 5. The sum is kept in a Double and
    ''' then narrowed to Long. A non-numeric character or an overflow is caught, and the function
    ''' returns 0.
    ''' </summary>
    Public Function BinToDec(strBin As String) As Long
        Dim lLen As Long
        Dim dblTemp As Double
        Dim lBit As Long
        Dim lCtr As Long
        Try
            lLen = Len(strBin)
            For lCtr = 1 To lLen
                lBit = Mid(strBin, lCtr, 1)
                dblTemp = dblTemp + lBit * 2 ^ (lLen - lCtr)
            Next
            BinToDec = dblTemp
        Catch ex As Exception
            BinToDec = 0
        End Try
    End Function


    ''' <summary>
    ''' Builds a fresh dictionary and assigns it only after the whole file has been read. A failure
    ''' partway, such as a duplicate prompt name making Add throw, leaves the current table
    ''' unchanged and returns False. A missing file still replaces the target table with an empty
    ''' one and returns False.
    ''' </summary>
    Public Function GetPromptsFromFile(ByVal strFileName As String, Optional bDefault As Boolean = False) As Boolean

        Dim result As Object
        Dim strData As String = String.Empty
        Dim PromptName As String = String.Empty, Prompt As String = String.Empty, strInfo As String = String.Empty
        Dim dictPrompts As Dictionary(Of String, String)
        Dim bFoundSomething As Boolean = False
        Try

            dictPrompts = New Dictionary(Of String, String)()
            If My.Computer.FileSystem.FileExists(strFileName) = True Then
                Dim objFile As IO.StreamReader
                objFile = My.Computer.FileSystem.OpenTextFileReader(strFileName)
                Try
                    Do

                        strData = objFile.ReadLine()
                        ' GetLine sets PromptName ByRef and returns {name, middle field, text}.
                        ' Element 0 is Nothing when the line has no quote-comma-quote separator,
                        ' and such lines are skipped. A line with only one separator stores
                        ' Nothing as its text, and GetAPrompt then falls back to the key through
                        ' its Catch.
                        result = GetLine(strData, PromptName)
                        If result(0) IsNot Nothing Then
                            dictPrompts.Add(PromptName, result(2))
                        End If
                        ' Becomes True as soon as any line is read, even if no line parsed into a
                        ' prompt.
                        bFoundSomething = True
                    Loop While Not objFile.EndOfStream
                Finally
                    ' Runs whether or not the loop threw, so the reader is closed before the outer
                    ' Catch turns the error into False.
                    objFile.Close()
                    objFile.Dispose()
                End Try

            End If
            ' The same loader serves both tables, and bDefault picks which module-level dictionary
            ' is replaced.
            If bDefault = True Then
                DefaultPrompts = dictPrompts
            Else
                LocalPrompts = dictPrompts
            End If

        Catch ex As Exception
            bFoundSomething = False

        Finally
            GetPromptsFromFile = bFoundSomething

        End Try

    End Function
    ''' <summary>
    ''' Splits a line of the form "NAME","X","TEXT" on the three-character sequence quote, comma,
    ''' quote. For example, "HELLO","1","Hi there" finds the first separator at position 7. Left 6
    ''' gives "HELLO with a quote, stripped to HELLO. Mid from position 9 leaves "1","Hi there",
    ''' which splits again into 1 and Hi there. Every quote in the text is removed, but commas
    ''' inside a field survive. The fields remain Nothing when no separator is found.
    ''' </summary>
    Private Function GetLine(ByVal strData As String, ByRef PromptName As String)


        Dim arrFields(2) As Object
        Dim posSep As Long = 0
        Dim strName As String = Nothing, strText1 As String = Nothing, strText2 As String = Nothing

        Try

            ' Quote, comma, quote marks a field boundary. Mid at posSep + 2 then starts on the
            ' opening quote of the next field, and that quote is stripped later.
            posSep = InStr(1, strData, Chr(34) & Chr(44) & Chr(34))


            If posSep <> 0 Then
                strName = Left(strData, posSep - 1)
                strName = Replace(strName, Chr(34), "")
                strName = Trim(LTrim(strName))
                strText1 = Mid(strData, posSep + 2)
                arrFields(0) = strName
                PromptName = strName
                posSep = InStr(1, strText1, Chr(34) & Chr(44) & Chr(34))
                If posSep <> 0 Then
                    strName = Left(strText1, posSep - 1)
                    strName = Replace(strName, Chr(34), String.Empty)
                    strText1 = Mid(strText1, posSep + 2)
                    strText1 = Replace(strText1, Chr(34), "")
                    arrFields(1) = strName
                    arrFields(2) = strText1
                End If

            End If

        Catch ex As Exception
        Finally
            GetLine = arrFields

        End Try

    End Function

    ''' <summary>
    ''' Looks in LocalPrompts, then DefaultPrompts, and otherwise returns the upper-cased key
    ''' itself. For example, an unknown "InvalidLicense" comes back as "INVALIDLICENSE". If
    ''' LocalPrompts was never loaded, ContainsKey throws and the Catch also returns the upper-cased
    ''' key.
    ''' </summary>
    Public Function GetAPrompt(ByVal strKey As String) As String
        Dim result As String = String.Empty
        Try


            strKey = UCase(strKey)
            If LocalPrompts.ContainsKey(strKey) Then
                result = LocalPrompts.Item(strKey)
            ElseIf DefaultPrompts IsNot Nothing AndAlso DefaultPrompts.ContainsKey(strKey) Then
                result = DefaultPrompts.Item(strKey)
            Else
                result = strKey
            End If
            ' VB strings have no escape sequences, so this replaces the literal two characters
            ' backslash and n in prompt text with a CR LF line break.
            result = result.Replace("\n", vbCrLf)
        Catch ex As Exception
            result = strKey
        Finally
            GetAPrompt = result

        End Try

    End Function


    ''' <summary>
    ''' Maps the two flags onto the four combinations of Bold and Underline in Segoe UI at fontSize
    ''' points. Only the button's Font property is changed.
    ''' </summary>
    Public Sub SetTheButtonState(ByRef aButton As System.Windows.Forms.Button, ByVal ShouldUnderline As Boolean, ByVal IsBold As Boolean, ByVal fontSize As Single)
        Try
            If IsBold = True Then
                If ShouldUnderline = True Then
                    aButton.Font = New Font("Segoe UI", fontSize, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Else
                    aButton.Font = New Font("Segoe UI", fontSize, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                End If

            Else
                If ShouldUnderline = True Then
                    aButton.Font = New Font("Segoe UI", fontSize, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Else
                    aButton.Font = New Font("Segoe UI", fontSize, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                End If
            End If

        Catch ex As Exception
            ' If building the styled font fails, the button falls back to the same size in regular
            ' style.
            aButton.Font = New Font("Segoe UI", fontSize, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End Try
    End Sub

    ''' <summary>
    ''' Converts hex text to a number, with the most significant digit first. Numeric characters
    ''' give their own value. Any other character gives its character code minus 55, so 'A' is 10
    ''' and 'F' is 15. For example, "1F" is 1*16 + 15 = 31. Only upper-case digits decode correctly,
    ''' which matches the output of Hex(). The Double holds eight hex digits exactly.
    ''' </summary>
    Public Function HexToDouble(ByVal HexString As String) As Double
        Dim i As Integer = 0
        Dim digit As Integer = 0
        Dim strDigit As String = String.Empty
        Dim result As Double = 0
        Try
            If HexString Is Nothing Then
                Throw New System.ArgumentNullException
            End If
            For i = 1 To Len(HexString)
                strDigit = Mid(HexString, i, 1)
                If IsNumeric(strDigit) Then
                    digit = CInt(strDigit)
                Else
                    digit = Asc("A"c) - 10
                    digit = Asc(strDigit) - (Asc("A"c) - 10)
                End If
                ' Each digit is weighted by 16 raised to the number of characters after it.
                result += digit * 16 ^ (Len(HexString) - i)
            Next i
            HexToDouble = result
        Catch ex As System.ArgumentException
            'catches nullstring!!!
            HexToDouble = 0
        Catch
            HexToDouble = 0
        End Try
    End Function

    ''' <summary>
    ''' Checks a licence string of the form SERIAL-TIME-USER-COMPANY. It comes from the key argument
    ''' or from the registry value. With the dashes removed, characters 1-8 must equal the C: volume
    ''' serial, 9-16 are the expiry in hex seconds since 1970, 17-20 the user code and 21 onward the
    ''' company code. It passes only when the expiry is 1 to 365 days away. licenseMessage and
    ''' Shouldactivate always receive text and a value, and the role and company flags are set as a
    ''' side effect.
    ''' </summary>
    Public Function DetermineValidLicense(ByRef licenseMessage As String, ByRef Shouldactivate As Boolean, Optional key As String = "") As Boolean


        Dim k As Microsoft.Win32.RegistryKey
        Dim keyvalue As String = String.Empty
        Dim noofdays As Integer = 0
        Dim bPass As Boolean = False
        Dim serialNumber As String = String.Empty
        Dim timePart As String = String.Empty

        Dim userPart As String = String.Empty

        Dim controllerPart As String = String.Empty

        Dim checksumPart As String = String.Empty
        Dim Licensecode As Double
        Dim soonestDate As Date = #1/1/1970#
        Dim computedDate As Date
        Dim licenseCompanyPart As String = String.Empty
        Dim storedLicenseCode As String = String.Empty
        Dim recalculatedLicense As String = String.Empty
        Dim recalculatedSerial As String = String.Empty
        Dim recalculatedtimePart As String = String.Empty
        Try
            'Get the key from the registry
            k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(ApplicationKey, True)

            timePart = GetTimeAsHex()
            serialNumber = GetVolumeSerialNumber("C:\")
            checksumPart = String.Empty
            'first: see if there is a valid licensecode in the registry
            If k Is Nothing Then
                licenseMessage = GetAPrompt("InvalidLicense") & " " & GetAPrompt("IncorrectLicense")
                bPass = False
                Shouldactivate = False
                gProductionUser = False
                gEngineerUser = False

            Else

                ' A non-empty key lets a caller test a candidate licence without reading or
                ' changing the registry.
                If key = "" Then
                    'get the key from the registry.
                    keyvalue = CStr(k.GetValue(ActivatedKey))
                Else
                    keyvalue = key
                End If
                ' First run with the subkey present but no value: a licence is written that
                ' expires 12 months from now, with user code CC03 and company part FFFFFFFF. The
                ' function then calls itself with no key so that the stored value goes through the
                ' normal checks below and sets every output.
                If keyvalue Is Nothing OrElse keyvalue.Length = 0 Then
                    'no key stored: let's store one and offer the ability to run
                    timePart = GetTimeAsHexWithOffset(12)
                    serialNumber = GetVolumeSerialNumber("C:\")
                    serialNumber = Trim(LTrim(serialNumber))
                    ' Left-pads the serial with zeros to 8 characters so the fixed offsets used
                    ' when the licence is read back still line up.
                    If serialNumber.Length < 8 Then
                        For padding As Integer = (serialNumber.Length + 1) To 8
                            serialNumber = "0" & serialNumber
                        Next
                    End If
                    userPart = "CC03"
                    controllerPart = "FFFFFFFF"
                    storedLicenseCode = serialNumber & "-" & timePart & "-" & userPart & "-" & controllerPart
                    k.SetValue(ActivatedKey, storedLicenseCode)
                    ' Exit Function inside the Try still runs Finally, which returns the bPass
                    ' just set by the recursive call.
                    bPass = DetermineValidLicense(licenseMessage, Shouldactivate)
                    Exit Function
                Else
                    serialNumber = GetVolumeSerialNumber("C:\")
                    ' With the dashes removed the layout is fixed-width (8 + 8 + 4 + rest), so the
                    ' Mid offsets below depend on it.
                    keyvalue = Replace(keyvalue, "-", "")
                    controllerPart = Mid(keyvalue, 1, 8)
                    ' A licence generated for another machine's C: serial fails here and gets the
                    ' invalid-licence message.
                    If serialNumber = controllerPart Then
                        timePart = Mid(keyvalue, 9, 8)
                        timePart = timePart.Replace("-", String.Empty)
                        userPart = Mid(keyvalue, 17, 4)
                        licenseCompanyPart = Mid(keyvalue, 21)
                        ' All role flags are reset before one is chosen, so a role from an earlier
                        ' call does not carry over. gViewOnlyUser is True after every path, and an
                        ' unrecognised user code adds no other role.
                        gProductionUser = False
                        gServiceUser = False
                        gDistributionUser = False
                        gEngineerUser = False
                        gSalesUser = False
                        gStandardUser = False
                        gViewOnlyUser = True
                        If userPart = "AA01" Then
                            gProductionUser = True
                            gUserDescription = "Production user"
                        ElseIf userPart = "BB02" Then
                            gServiceUser = True
                            gUserDescription = "Service user"
                        ElseIf userPart = "CC03" Then
                            gEngineerUser = True
                            gUserDescription = "Standard user"
                        ElseIf userPart = "DD04" Then
                            gDistributionUser = True
                            gUserDescription = "Distributor user"
                        ElseIf userPart = "EE05" Then
                            gSalesUser = True
                            gUserDescription = "Sales user"

                        ElseIf userPart = "FF06" Then
                            gStandardUser = True
                            gUserDescription = "Standard user"
                        Else
                            gViewOnlyUser = True
                            gUserDescription = "Unrecognised user"
                        End If
                        ' Company codes set one company flag, and any unmatched code sets
                        ' gRenriren. These flags are only ever set to True here and are not
                        ' cleared between calls.
                        If licenseCompanyPart = "049DACDC" Then
                            gRenriren = True
                        ElseIf licenseCompanyPart = "01330966" Then
                            gRenriren = True
                        ElseIf licenseCompanyPart = "34C86CCC" Then
                            gDraravo = True
                        ElseIf licenseCompanyPart = "012B416C" Then
                            gDraravo = True
                        ElseIf licenseCompanyPart = "0377872F" Then
                            gDalneVan = True
                        ElseIf licenseCompanyPart = "0448712C" Then
                            gCynorel = True
                        ElseIf licenseCompanyPart = "06A1AE6C" Then
                            gNORLALIX = True
                        ElseIf licenseCompanyPart = "07D3D160" Then
                            gMelvelio = True
                        Else
                            gRenriren = True
                        End If

                        ' The expiry field is read back as seconds after 1/1/1970 and turned into
                        ' a date. It is the value produced by GetTimeAsHexWithOffset.
                        Licensecode = HexToDouble(Mid(timePart, 1, 8))

                        computedDate = DateAdd(DateInterval.Second, Licensecode, #1/1/1970#)
                        ' Counts day boundaries from now to the expiry; the result is zero or
                        ' negative once the expiry has passed.
                        noofdays = DateDiff(DateInterval.Day, Now(), computedDate)

                        ' The licence fails outside the window of 1 to 365 days, and
                        ' Shouldactivate asks the caller to offer activation. For example, 40 days
                        ' left passes quietly with Shouldactivate False. 20 days left passes but
                        ' still sets Shouldactivate True with the due-soon message. 0 or 400 days
                        ' both fail.
                        If noofdays > 365 Or noofdays < 1 Then
                            licenseMessage = GetAPrompt("ExpiredLicense")
                            bPass = False
                            Shouldactivate = True
                        Else
                            If noofdays <= 30 Then
                                licenseMessage = GetAPrompt("ExpiryDueInOne") & noofdays & GetAPrompt("ExpiryDueInTwo")
                                Shouldactivate = True
                            Else
                                Shouldactivate = False
                                licenseMessage = GetAPrompt("ExpiryDueInOne") & noofdays & GetAPrompt("Days")
                            End If
                            bPass = True
                        End If

                    Else
                        licenseMessage = GetAPrompt("InvalidLicense") & " " & GetAPrompt("IncorrectLicense")
                        bPass = False
                        Shouldactivate = False
                        gProductionUser = False
                        gEngineerUser = False
                    End If
                End If
                DetermineValidLicense = bPass
            End If


        Catch ex As Exception
            ' Any failure, including registry access or a bad conversion, gives the error prompt,
            ' fails the check and clears the two role flags named.
            licenseMessage = GetAPrompt("LicenseError")
            bPass = False
            Shouldactivate = False
            gProductionUser = False
            gEngineerUser = False
        Finally

            DetermineValidLicense = bPass
        End Try

    End Function

    ''' <summary>
    ''' Stores the given string as the licence, creating the subkey if needed. Only the length is
    ''' checked: 31 is 8 + 1 + 8 + 1 + 4 + 1 + 8, the dashed layout with an 8-character company
    ''' code. The content is not validated here; CheckLicense or DetermineValidLicense with a key
    ''' argument do that. A Nothing code throws inside the Try and returns False.
    ''' </summary>
    Public Function PerformActivation(LicenseCode As String) As Boolean
        Dim k As Microsoft.Win32.RegistryKey
        Dim bPass As Boolean = False


        Try
            'Get the key from the registry
            k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(ApplicationKey, True)
            If Not k Is Nothing Then
                If LicenseCode.Length() = 31 Then
                    k.SetValue(ActivatedKey, LicenseCode)
                    bPass = True
                Else
                    bPass = False
                End If
            Else
                If LicenseCode.Length = 31 Then
                    k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ApplicationKey, Microsoft.Win32.RegistryKeyPermissionCheck.Default)
                    k.SetValue(ActivatedKey, LicenseCode)
                    bPass = True
                Else
                    bPass = False

                End If

            End If


        Catch ex As Exception
            bPass = False

        Finally
            PerformActivation = bPass

        End Try


    End Function
    ''' <summary>
    ''' Checks a dashed 31-character licence without touching the registry or any flags. It must
    ''' start with this machine's C: serial, and characters 10-17, after the first dash, are read as
    ''' the hex expiry, with the same 1 to 365 day window as DetermineValidLicense. There is no Try
    ''' here, so a Nothing key throws to the caller.
    ''' </summary>
    Public Function CheckLicense(key As String) As Boolean
        If key.Length <> 31 Then
            CheckLicense = False
        Else
            If key.StartsWith(GetVolumeSerialNumber("C:\")) = False Then
                CheckLicense = False
            Else
                Dim controllerPart As String = Mid(key, 10, 8)
                Dim Licensecode As Double = HexToDouble(Mid(controllerPart, 1, 8))


                Dim computedDate As Date = DateAdd(DateInterval.Second, Licensecode, #1/1/1970#)
                Dim noofdays As Integer = DateDiff(DateInterval.Day, Now(), computedDate)

                If noofdays > 365 Or noofdays < 1 Then
                    CheckLicense = False
                Else
                    CheckLicense = True
                End If
            End If


        End If

    End Function

    ''' <summary>
    ''' Builds a dashed string from two sources. The first is the current ticks as hex, left-padded
    ''' to 16 digits. The second is the seconds since 1/1/1970 as hex. It takes characters 1-4 and
    ''' 4-7 of the seconds part, then characters 1-4 and 4-11 of the ticks part. Any failure returns
    ''' "0".
    ''' </summary>
    Public Function GetTimeAsHex() As String
        Dim i As Integer = 0
        Dim ULIpart As String = String.Empty
        Dim CPP0part As String = String.Empty
        Dim CPP1part As String = String.Empty
        Dim j As Integer = 0
        Dim Calculatedtime As String = String.Empty

        Try

            Calculatedtime = Hex(Date.Now.Ticks.ToString)
            If Calculatedtime.Length < 16 Then
                For j = (Calculatedtime.Length + 1) To 16
                    Calculatedtime = "0" & Calculatedtime
                Next
            End If
            ' DateDiff returns a Long; storing it in an Integer makes any overflow throw into the
            ' Catch.
            i = DateDiff(DateInterval.Second, #1/1/1970#, Now)
            Dim temp As String = Hex(i.ToString())

            Dim part1 As String = Mid(temp, 1, 4)
            Dim part2 As String = Mid(temp, 4, 4)
            Dim part3 As String = Mid(Calculatedtime, 1, 4)
            Dim part4 As String = Mid(Calculatedtime, 4, 8)
            CPP0part = part1 & "-" & part2 & "-" & part3 & "-" & part4

        Catch ex As Exception
            CPP0part = "0"
        Finally
            GetTimeAsHex = CPP0part

        End Try

    End Function

    ''' <summary>
    ''' Produces the licence expiry field: the seconds from 1/1/1970 to now plus NumberOfMonths, as
    ''' hex left-padded to 8 digits. For example, 1,700,000,000 seconds gives 6553F100. HexToDouble
    ''' turns this back into seconds in DetermineValidLicense and CheckLicense. Any failure yields
    ''' "0".
    ''' </summary>
    Private Function GetTimeAsHexWithOffset(ByVal NumberOfMonths As Double) As String
        Dim DateTimePart As String = String.Empty
        Dim i As Integer = 0
        Dim CPP0part As String = String.Empty
        Dim CPP1part As String = String.Empty
        Dim j As Integer = 0
        Dim Calculatedtime As String = String.Empty
        Dim tempDate As Date = Now

        Dim checksumpart As String = String.Empty
        Try
            tempDate = DateAdd(DateInterval.Month, NumberOfMonths, Now)
            i = DateDiff(DateInterval.Second, #1/1/1970#, tempDate)
            CPP1part = Hex(i.ToString())
            If CPP1part.Length < 8 Then
                For j = (CPP1part.Length + 1) To 8
                    CPP1part = "0" & CPP1part
                Next
            End If

            GetTimeAsHexWithOffset = CPP1part


        Catch ex As Exception
            CPP1part = "0"
        Finally
            GetTimeAsHexWithOffset = CPP1part

        End Try

    End Function


    ''' <summary>
    ''' ANSI entry point of the Win32 volume query. The Integer passed ByRef receives the 32-bit
    ''' volume serial number, and the two String buffers must be pre-filled with spaces to the sizes
    ''' passed.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, _
                                                                                              ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, _
                                                                                              ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, _
                                                                                              ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer


    ''' <summary>
    ''' Returns the volume serial as 8 upper-case hex digits. A Nothing label, a failed API call or
    ''' an exception all give "00000000", so a machine whose query fails compares equal to a licence
    ''' starting with eight zeros.
    ''' </summary>
    Public Function GetVolumeSerialNumber(ByVal VolumeLabel As String) As String
        Dim lpVolumeSerialNumber As Integer = 0
        Dim volbuf As String = String.Empty
        Dim syst As String = String.Empty
        Dim serial As String = String.Empty
        Dim added As Integer = 0
        Try
            If VolumeLabel Is Nothing Then
                serial = "00000000"

            Else
                syst = Space(14)
                volbuf = Space(32)

                Dim s1 As Integer = _
                GetVolumeInformation(VolumeLabel, syst, Len(syst), _
                    lpVolumeSerialNumber, 0, 0, volbuf, Len(volbuf))

                If s1 = 0 Then

                    serial = "00000000"
                Else
                    ' Hex of a negative Integer gives its 32-bit two's-complement form, so -1
                    ' becomes FFFFFFFF. A small positive value such as &H1A2B becomes 1A2B and is
                    ' padded to 00001A2B below.
                    serial = Hex(lpVolumeSerialNumber)
                    If serial.Length < 8 Then
                        For added = (serial.Length + 1) To 8
                            serial = "0" & serial
                        Next
                    End If
                End If
            End If


        Catch ex As Exception
            serial = "00000000"
        Finally
            GetVolumeSerialNumber = serial
        End Try

    End Function

    ''' <summary>
    ''' Truncates or right-pads with spaces to exactly theLength characters; "abc" at 5 gives "abc
    ''' ". A Nothing string or a negative length throws, and the Catch returns the "Error" prompt
    ''' padded with spaces but not truncated.
    ''' </summary>
    Public Function SetStringBySize(theString As String, theLength As Integer) As String
        Dim newString As String = String.Empty
        Dim i As Integer = 0

        Try
            If theString.Length > theLength Then
                newString = theString.Substring(0, theLength)
            Else
                If theString.Length < theLength Then
                    newString = theString
                    For i = (theString.Length + 1) To theLength
                        newString = newString & " "
                    Next
                Else
                    newString = theString
                End If
            End If
        Catch ex As Exception
            newString = GetAPrompt("Error")
            For i = (newString.Length + 1) To theLength
                newString = newString & " "
            Next
        Finally
            SetStringBySize = newString
        End Try

    End Function

    ''' <summary>
    ''' The pages hide a panel by clearing its Dock, which returns it to its designer place off
    ''' screen. Mono puts that place in Bounds without moving the control's window, which would keep
    ''' covering what is shown next, so every control under parent is nudged into place when undocked.
    ''' </summary>
    Public Sub MoveWindowsWhenUndocked(ByVal parent As Control)
        ' Recurses through every descendant present at the time of the call. Controls added later
        ' get no handler. AddHandler does not check for an existing handler, so calling this twice
        ' on the same tree makes each control react twice.
        For Each theControl As Control In parent.Controls
            AddHandler theControl.DockChanged, AddressOf MoveUndockedWindow
            MoveWindowsWhenUndocked(theControl)
        Next
    End Sub

    ''' <summary>
    ''' The net Left is unchanged, and only the two position updates matter.
    ''' </summary>
    Private Sub MoveUndockedWindow(ByVal sender As Object, ByVal e As EventArgs)
        Dim theControl As Control = CType(sender, Control)
        If theControl.Dock = DockStyle.None Then
            theControl.Left += 1
            theControl.Left -= 1
        End If
    End Sub

    ''' <summary>
    ''' Fixed opaque brand colour, built from the red, green and blue bytes given.
    ''' </summary>
    Public Function RenrirenBlue() As Color
        Dim colour As Color = Nothing

        Try
            colour = Color.FromArgb(&H0, &H52, &H9B)

        Catch ex As Exception
            colour = Color.Blue
        Finally
            RenrirenBlue = colour
        End Try
    End Function

    Public Function RenrirenOrange() As Color
        Dim colour As Color = Nothing

        Try
            colour = Color.FromArgb(&HF7, &H97, &H26)

        Catch ex As Exception
            colour = Color.DarkOrange
        Finally
            RenrirenOrange = colour
        End Try
    End Function
    ''' <summary>
    ''' Appends every line of the text file to theFile, which must already exist, after any items it
    ''' already holds. The Do loop reads once before testing EndOfStream, so an empty existing file
    ''' adds one Nothing item. It returns True only when the file existed and was read without an
    ''' exception.
    ''' </summary>
    Public Function GetBitmapFromFile(ByVal strFileName As String, ByRef theFile As Collection) As Boolean

        Dim strData As String = String.Empty
        Dim bFoundSomething As Boolean = False
        Try

            If My.Computer.FileSystem.FileExists(strFileName) = True Then
                Dim objFile As IO.StreamReader
                objFile = My.Computer.FileSystem.OpenTextFileReader(strFileName)
                Do

                    strData = objFile.ReadLine()
                    theFile.Add(strData)
                Loop While Not objFile.EndOfStream
                objFile.Close()
                objFile.Dispose()
                bFoundSomething = True

            End If

        Catch ex As Exception
            bFoundSomething = False

        Finally
            GetBitmapFromFile = bFoundSomething

        End Try

    End Function

    Public ActivationTriesLeft As Integer = 30
    Public GloballyLoggedOn As Boolean = False

    ''' <summary>
    ''' Per-target seed and four multipliers used by ConstructVerificationCode. HostOrImodule 0
    ''' selects the mHost set and 1 the mImodule set.
    ''' </summary>
    Private Const mHostSeed As Double = 1563136095
    Private Const mHostConfigCode1 As Double = 17424400
    Private Const mHostConfigCode2 As Double = 372279702
    Private Const mHostConfigCode3 As Double = 711524859
    Private Const mHostConfigCode4 As Double = 2065867862
    Private Const mImoduleSeed As Double = 311956037
    Private Const mImoduleConfigCode1 As Double = 271114258
    Private Const mImoduleConfigCode2 As Double = 623939478
    Private Const mImoduleConfigCode3 As Double = 862921211
    Private Const mImoduleConfigCode4 As Double = 2332603538

    ''' <summary>
    ''' Produces a 32-bit checksum over DataByteArray. Starting from the seed, each group of four
    ''' bytes b0..b3 is combined as Config1*(b1+1)*2 + Config2*(b3+2) + Config3*(b2+3)*16 +
    ''' Config4*(b0+4)*4. That sum is cut to its low 32 bits and XORed into the running checksum. A
    ''' byte beyond the end of the array is replaced by the group's start index i. An empty array
    ''' returns the seed unchanged.
    ''' </summary>
    Public Function ConstructVerificationCode(ByVal HostOrImodule As Integer, _
                                          ByVal DataByteArray() As Byte) As UInt32

        Dim i As Long

        Dim Code(15) As Byte
        Dim Checksum(3) As Byte
        Dim ChecksumD As ZalrinexDecimal
        Try

            Dim Seed As ZalrinexDecimal
            Dim ConfigCode1 As ZalrinexDecimal
            Dim ConfigCode2 As ZalrinexDecimal
            Dim ConfigCode3 As ZalrinexDecimal
            Dim ConfigCode4 As ZalrinexDecimal

            Dim mHostSeedD As ZalrinexDecimal
            Dim mHostConfigCode1D As ZalrinexDecimal
            Dim mHostConfigCode2D As ZalrinexDecimal
            Dim mHostConfigCode3D As ZalrinexDecimal
            Dim mHostConfigCode4D As ZalrinexDecimal

            Dim mImoduleSeedD As ZalrinexDecimal
            Dim mImoduleConfigCode1D As ZalrinexDecimal
            Dim mImoduleConfigCode2D As ZalrinexDecimal
            Dim mImoduleConfigCode3D As ZalrinexDecimal
            Dim mImoduleConfigCode4D As ZalrinexDecimal
            Dim CodeD As ZalrinexDecimal
            Dim j As Integer
            Dim k As Integer
            Dim CodeLab As String, CodeLab2 As String, HexByte As String

            mHostSeedD.Value = CDec(mHostSeed)
            mHostConfigCode1D.Value = CDec(mHostConfigCode1)
            mHostConfigCode2D.Value = CDec(mHostConfigCode2)
            mHostConfigCode3D.Value = CDec(mHostConfigCode3)
            mHostConfigCode4D.Value = CDec(mHostConfigCode4)

            mImoduleSeedD.Value = CDec(mImoduleSeed)
            mImoduleConfigCode1D.Value = CDec(mImoduleConfigCode1)
            mImoduleConfigCode2D.Value = CDec(mImoduleConfigCode2)
            mImoduleConfigCode3D.Value = CDec(mImoduleConfigCode3)
            mImoduleConfigCode4D.Value = CDec(mImoduleConfigCode4)

            ' Any other HostOrImodule shows a message and leaves the seed and multipliers at zero,
            ' so every product is zero and the result is 0.
            If HostOrImodule = 0 Then
                Seed.Value = mHostSeedD.Value
                ConfigCode1.Value = mHostConfigCode1D.Value
                ConfigCode2.Value = mHostConfigCode2D.Value
                ConfigCode3.Value = mHostConfigCode3D.Value
                ConfigCode4.Value = mHostConfigCode4D.Value
            ElseIf HostOrImodule = 1 Then
                Seed.Value = mImoduleSeedD.Value
                ConfigCode1.Value = mImoduleConfigCode1D.Value
                ConfigCode2.Value = mImoduleConfigCode2D.Value
                ConfigCode3.Value = mImoduleConfigCode3D.Value
                ConfigCode4.Value = mImoduleConfigCode4D.Value
            Else
                MsgBox(GetAPrompt("NotDefined"))
            End If


            ChecksumD.Value = Seed.Value

            ' Steps through the array in groups of four. The checks below test i+1, i+3 and i+2
            ' against the length because the last group may be partial.
            For i = 0 To (UBound(DataByteArray) + 1) - 1 Step 4
                If (i + 1) < (UBound(DataByteArray) + 1) Then
                    ' Worked case with host constants and bytes {0,0,0,0}: 17424400*2 +
                    ' 372279702*2 + 711524859*48 + 2065867862*16 = 67,986,487,228. Its low 32
                    ' bits, 67,986,487,228 - 15*4,294,967,296, give 3,561,977,788.
                    CodeD.Value = ConfigCode1.Value * ((DataByteArray(i + 1) + 1) * 2)
                Else
                    CodeD.Value = ConfigCode1.Value * i
                End If

                If (i + 3) < (UBound(DataByteArray) + 1) Then
                    CodeD.Value = CodeD.Value + ConfigCode2.Value * (DataByteArray(i + 3) + 2)


                Else
                    CodeD.Value = CodeD.Value + ConfigCode2.Value * i
                End If


                If (i + 2) < (UBound(DataByteArray) + 1) Then
                    CodeD.Value = CodeD.Value + ConfigCode3.Value * ((DataByteArray(i + 2) + 3) * 16)

                Else
                    CodeD.Value = CodeD.Value + ConfigCode3.Value * i
                End If

                CodeD.Value = CodeD.Value + ConfigCode4.Value * ((DataByteArray(i) + 4) * 4)

                ' Code has 16 elements, so No2Byte leaves it least-significant first, and summing
                ' Code(0..3)*256^j keeps only the low 32 bits of the group sum.
                No2Byte(CStr(CodeD.Value), Code)
                CodeD.Value = New Decimal(0)
                For j = LBound(Code) To 3
                    CodeD.Value = CodeD.Value + Code(j) * 256 ^ j
                Next j
                CodeLab = ""
                For k = LBound(Code) To 3
                    HexByte = Hex(Code(k))
                    If Len(HexByte) < 2 Then HexByte = "0" & HexByte
                    CodeLab = HexByte & CodeLab
                Next k
                ' Hex text with the highest byte first, prefixed with &h so that Val parses it as
                ' a hexadecimal number for the XOR below.
                CodeLab = "&h" & CodeLab
                No2Byte(CStr(ChecksumD.Value), Code)
                ChecksumD.Value = New Decimal(0)
                For j = LBound(Code) To 3
                    ChecksumD.Value = ChecksumD.Value + Code(j) * 256 ^ j
                Next j
                CodeLab2 = ""
                For k = LBound(Code) To 3
                    HexByte = Hex(Code(k))
                    If Len(HexByte) < 2 Then
                        HexByte = "0" & HexByte
                    End If
                    CodeLab2 = HexByte & CodeLab2
                Next
                CodeLab2 = "&h" & CodeLab2

                ' XORs the group value into the running checksum. The reduction that follows
                ' brings the result back to its low 32 bits as a non-negative value.
                ChecksumD.Value = Val(CodeLab) Xor Val(CodeLab2)
                No2Byte(CStr(ChecksumD.Value), Code)
                ChecksumD.Value = New Decimal(0)
                For j = LBound(Code) To 3
                    ChecksumD.Value = ChecksumD.Value + Code(j) * 256 ^ j
                Next j
                CodeLab2 = ""
                For k = LBound(Code) To 3
                    HexByte = Hex(Code(k))
                    If Len(HexByte) < 2 Then
                        HexByte = "0" & HexByte
                    End If
                    CodeLab2 = HexByte & CodeLab2
                Next k
                CodeLab2 = "&h" & CodeLab2

            Next i
            ' Final reduction to the low 32 bits so that the UInt32 conversion in Finally is
            ' within range.
            No2Byte(CStr(ChecksumD.Value), Code)
            ChecksumD.Value = New Decimal(0)
            For j = LBound(Code) To 3
                ChecksumD.Value = ChecksumD.Value + Code(j) * 256 ^ j
            Next j
            CodeLab2 = ""
            For k = LBound(Code) To 3
                HexByte = Hex(Code(k))
                If Len(HexByte) < 2 Then
                    HexByte = "0" & HexByte
                End If
                CodeLab2 = HexByte & CodeLab2
            Next k
            CodeLab2 = "&h" & CodeLab2

        Catch ex As Exception
            MsgBox("VerificationCode" & Chr(13) & Chr(10) & "Error: " & _
                   Err.Number & Chr(13) & Chr(10) & _
                   Err.Description)
        Finally
            ' Runs even after an error, returning whatever checksum had been built up to that
            ' point.
            ConstructVerificationCode = Convert.ToUInt32(ChecksumD.Value)


        End Try

    End Function


    ''' <summary>
    ''' Splits the number held in the text into bytes by repeated division by 256, least significant
    ''' first. Only 2- and 4-byte arrays are then reversed to most significant first. For example,
    ''' 258 into two bytes fills [2,1], which is swapped to [1,2]. High-order value that does not
    ''' fit in the array is dropped. The array is filled in place, so the caller sees the bytes.
    ''' </summary>
    Public Sub No2Byte(ByVal TextBoxNo As String, ByVal ByteArray() As Byte)

        Dim i As Integer
        Dim Rest As Double
        Dim ValLeft As Double
        Dim Temp As Object

        ValLeft = Val(TextBoxNo)

        For i = 0 To UBound(ByteArray)
            ' Int rounds toward negative infinity, so each remainder stays between 0 and 255 and
            ' fits in a Byte.
            Rest = Int(ValLeft / 256)
            ByteArray(i) = ValLeft - Rest * 256
            ValLeft = Rest
        Next i

        Select Case UBound(ByteArray)
            Case 1
                Temp = ByteArray(1)
                ByteArray(1) = ByteArray(0)
                ByteArray(0) = Temp
            Case 3
                Temp = ByteArray(3)
                ByteArray(3) = ByteArray(0)
                ByteArray(0) = Temp
                Temp = ByteArray(1)
                ByteArray(1) = ByteArray(2)
                ByteArray(2) = Temp
        End Select
    End Sub


    ''' <summary>
    ''' Returns failResult for NaN and for positive or negative infinity, logging a line to the
    ''' console, and otherwise returns the number unchanged.
    ''' </summary>
    Public Function CheckForNan(ByVal theNumber As Single, Optional failResult As Single = 0.0) As Single
        If Single.IsNaN(theNumber) Or Single.IsInfinity(theNumber) Then
            Console.WriteLine("NaN value" & vbNewLine)
            Return failResult
        Else
            Return theNumber
        End If
    End Function

    ''' <summary>
    ''' Right-pads with spaces or truncates to NumberOfCharacters. A negative count makes Mid throw,
    ''' and the Catch returns the input unchanged, as it does for Nothing.
    ''' </summary>
    Public Function PadtheString(ByVal theString As String, ByVal NumberOfCharacters As Integer) As String
        Dim j As Integer = 0
        Dim paddedString As String = String.Empty

        Try


            paddedString = theString
            If paddedString.Length < NumberOfCharacters Then
                For j = (paddedString.Length + 1) To NumberOfCharacters
                    paddedString = paddedString & " "
                Next
            Else
                paddedString = Mid(paddedString, 1, NumberOfCharacters)
            End If


        Catch ex As Exception
            paddedString = theString
        Finally
            PadtheString = paddedString

        End Try

    End Function

    ''' <summary>
    ''' Builds a Modbus read-holding-registers request (function 3). The frame is: the device
    ''' address, the function code, the zero-based start register and the register count, each of
    ''' the last two as a big-endian 16 bit value, followed by the CRC. The frame is then prefixed
    ''' with its length as two big-endian bytes and padded with a zero byte to an even total. For
    ''' example, address 1, start 1 and count 2 give frame 01 03 00 00 00 02 C4 0B, returned as 00
    ''' 08 followed by those 8 bytes.
    ''' </summary>
    Public Function CreateReadMessageWrap(ByVal ModbusAddress As Integer, ByVal StartAddress As Integer, ByVal NumberOfRegisters As Integer) As [Byte]()
        'Adds Crc , Turns array into 16bit addresses

        Dim tempSend As Byte() = New Byte(&H5) {}
        Dim tempByte As Byte() = Nothing
        Dim Position As Integer = 0

        Try
            tempSend(0) = ModbusAddress '[Address]
            tempSend(1) = 3 '[Read]
            ' StartAddress is one-based; 0 makes the UShort conversion overflow, and the Catch
            ' returns a one-byte array.
            tempByte = BitConverter.GetBytes(CType((StartAddress - 1), UShort))
            tempSend(2) = tempByte(1)
            tempSend(3) = tempByte(0)
            tempByte = BitConverter.GetBytes(CType(NumberOfRegisters, UShort))
            tempSend(4) = tempByte(1)
            tempSend(5) = tempByte(0)

            ' The CRC covers the six header bytes. Its first byte from BitConverter is written
            ' first, which on a little-endian host is the low byte, as Modbus RTU sends it.
            tempByte = BitConverter.GetBytes(CType(CalculateCRC(tempSend), UShort))
            ReDim Preserve tempSend(&H7)
            tempSend(&H6) = tempByte(0)
            tempSend(&H7) = tempByte(1)

            Dim returnValue As Byte()
            ' With L frame bytes the result is L+2 bytes when L is even, or L+3 when L is odd, so
            ' the two length bytes plus the frame always come to an even count.
            If (tempSend.GetUpperBound(0) + 1) Mod 2 = 0 Then
                returnValue = New Byte(((tempSend.GetUpperBound(0) + 2) + 1) - 1) {}
            Else
                returnValue = New Byte(((tempSend.GetUpperBound(0) + 3) + 1) - 1) {}
            End If

            tempByte = BitConverter.GetBytes(CType(((tempSend.GetUpperBound(0) + 1)), UShort))
            returnValue(0) = tempByte(1)
            returnValue(1) = tempByte(0)

            For Position = 0 To tempSend.GetUpperBound(0)
                returnValue((Position + 2)) = tempSend(Position)
            Next

            CreateReadMessageWrap = returnValue

        Catch ex As Exception
            Dim returnValue As Byte() = New Byte(&H0) {}
            CreateReadMessageWrap = returnValue
        End Try
    End Function


    Public Function CreateWriteMessageWrap(ByVal MessageAsByte As Byte(), ByVal ModbusAddress As Integer, ByVal StartAddress As Integer, ByVal NumberOfRegisters As Integer) As [Byte]()
        ' Adds Crc , Turns array into 16bit addresses

        Dim tempSend As Byte() = New Byte((6 + (UBound(MessageAsByte) + 1))) {}
        Dim tempByte As Byte() = Nothing
        Dim Position As Integer = 0

        Try
            tempSend(0) = ModbusAddress
            ' Function code 16, write multiple registers.
            tempSend(1) = 10 + 6
            tempByte = BitConverter.GetBytes(CType((StartAddress - 1), UShort))
            tempSend(2) = tempByte(1)
            tempSend(3) = tempByte(0)
            tempByte = BitConverter.GetBytes(CType(NumberOfRegisters, UShort))
            tempSend(4) = tempByte(1)
            tempSend(5) = tempByte(0)


            ' The byte count is two per 16-bit register. More than 127 registers overflows the
            ' Byte, and the Catch returns a one-byte array.
            tempSend(6) = 2 * NumberOfRegisters

            For Position = 0 To (UBound(MessageAsByte))
                tempSend(7 + Position) = MessageAsByte(Position)
            Next

            tempByte = BitConverter.GetBytes(CType(CalculateCRC(tempSend), UShort))
            ' Grows the frame by two so the CRC goes into the last two positions, low byte first
            ' on a little-endian host.
            ReDim Preserve tempSend((tempSend.GetUpperBound(0) + 1) + 1)
            tempSend(tempSend.GetUpperBound(0) - 1) = tempByte(0)
            tempSend(tempSend.GetUpperBound(0)) = tempByte(1)
            Dim returnValue As Byte()
            If (tempSend.GetUpperBound(0) + 1) Mod 2 = 0 Then
                returnValue = New Byte(((tempSend.GetUpperBound(0) + 2) + 1) - 1) {}
            Else
                returnValue = New Byte(((tempSend.GetUpperBound(0) + 3) + 1) - 1) {}
            End If

            tempByte = BitConverter.GetBytes(CType(((tempSend.GetUpperBound(0) + 1)), UShort))
            returnValue(0) = tempByte(1)
            returnValue(1) = tempByte(0)

            For Position = 0 To tempSend.GetUpperBound(0)
                returnValue((Position + 2)) = tempSend(Position)
            Next

            CreateWriteMessageWrap = returnValue

        Catch ex As Exception
            Dim returnValue As Byte() = New Byte(&H0) {}
            CreateWriteMessageWrap = returnValue
        End Try
    End Function


    ''' <summary>
    ''' Computes the Modbus CRC-16: the register starts at 65535 (&amp;HFFFF), each byte is XORed
    ''' in, and each bit is shifted right with &amp;HA001 XORed in whenever a 1 bit falls out. Any
    ''' error returns -1.
    ''' </summary>
    Public Function CalculateCRC(ByVal FlashBytes As Byte()) As Integer
        Dim i As Integer
        Dim J As Integer
        Dim Flag As Integer

        Try

            Dim CRC As Integer = 65535

            For i = LBound(FlashBytes) To UBound(FlashBytes)
                CRC = CRC Xor CInt(FlashBytes(i))
                For J = 0 To 7
                    Flag = CRC And &H1
                    ' Clearing bit 0 first makes the floating-point division by 2 exact, so this
                    ' is a one-bit right shift kept to 15 bits.
                    CRC = ((CRC And &HFFFE) / 2) And &H7FFF
                    If Flag > 0 Then CRC = CRC Xor &HA001
                Next J
            Next i
            CalculateCRC = CRC
        Catch ex As Exception
            CalculateCRC = -1
        End Try

    End Function
    ''' <summary>
    ''' Returns Value as a 32-character string of 0s and 1s, with the most significant bit first.
    ''' For example, 5 sets bits 0 and 2, giving a string ending in 101. 0 leaves all zeros. Bit 31
    ''' is removed first and written into the first character afterwards, so the loop only tests
    ''' bits 0 to 30.
    ''' </summary>
    Public Function Bin(ByVal Value As UInteger) As String
        Dim J As Integer = 0
        Dim returnVar As String = "00000000000000000000000000000000"
        Dim temp As Boolean = False

        Try

            Do
                If Value >= 2147483648 Then
                    temp = True
                    Value = Value - 2147483648
                End If


                ' Character 32 - J holds bit J. The bit is then cleared, so the loop ends after
                ' the highest set bit.
                If (Value And Power2(J)) <> 0 Then
                    Mid(returnVar, 32 - J, 1) = "1"
                    Value = (Value Xor Power2(J))
                End If
                J = (J + 1)
            Loop Until Value = 0
            If temp = True Then
                returnVar = Mid(returnVar, 2)
                returnVar = "1" + returnVar
            End If

            Return returnVar

        Catch ex As Exception
        Finally

            Bin = returnVar

        End Try

    End Function


    ''' <summary>
    ''' The mask is reversed, so BitPos 1 is the rightmost character, the least significant bit in
    ''' Bin's output. With Bin(5), positions 1 and 3 are True and position 2 is False. A position
    ''' past the end gives False, and a position of 0 or less makes Mid throw, which also returns
    ''' False.
    ''' </summary>
    Public Function IsBitSet(ByVal strBitMask As String, ByVal BitPos As Long) As Boolean
        Dim StrMask As String = Nothing
        Dim StrBit As String = Nothing

        Try

            StrMask = StrReverse(strBitMask)
            IsBitSet = False
            StrBit = Mid(StrMask, BitPos, 1)

            If StrBit = "" Then
                IsBitSet = False
            ElseIf StrBit = "1" Then
                IsBitSet = True
            Else
                IsBitSet = False
            End If

        Catch ex As Exception
            IsBitSet = False

        End Try

    End Function


    ''' <summary>
    ''' The table is Static, so it is filled once on the first call and then shared by every later
    ''' call.
    ''' </summary>
    Private Function Power2(ByVal Exponent As Double) As Long
        ' Returns 2^Exponent for 0 <= Exponent <= 31.
        ' Outside this range, an error is raised.
        ' Note: 2^31 = &H80000000, which is negative
        ' when interpreted as a signed int.
        Static PowerTable(31) As Long
        Dim J As Integer

        Try

            ' A zero in the first entry means the table has not been built yet; once built that
            ' entry is 1.
            If PowerTable(0) = 0 Then
                PowerTable(0) = 1
                For J = 1 To 30
                    PowerTable(J) = PowerTable(J - 1) * 2
                Next J
                PowerTable(31) = &H80000000
            End If

        Catch ex As Exception
        Finally

            ' The Double exponent is rounded to an array index. An index outside 0 to 31 throws
            ' from Finally to the caller.
            Power2 = PowerTable(Exponent)

        End Try

    End Function

    ''' <summary>
    ''' Rounds by formatting with that many fixed decimals and parsing the text back; 3.14159 with 2
    ''' gives 3.14. Both steps use the current culture, so they agree with each other. If the parse
    ''' fails, the result is 0.
    ''' </summary>
    Public Function GetFormatValue(theValue As Single, NumberOfDecimals As Integer) As Single
        Dim convString As String = theValue.ToString("F" & NumberOfDecimals.ToString())
        Dim convSingle As Single = 0.0
        Single.TryParse(convString, convSingle)
        Return convSingle
    End Function

    ''' <summary>
    ''' A -1 in either argument returns the same array untouched. Otherwise a new array of exactly
    ''' length bytes is copied from startIndex, and a range past the end makes Array.Copy throw.
    ''' </summary>
    Public Function CropArray(bytes As Byte(), startIndex As Integer, length As Integer) As Byte()
        If startIndex = -1 OrElse length = -1 Then
            Return bytes
        End If
        Dim croppedBytes(length - 1) As Byte
        Array.Copy(bytes, startIndex, croppedBytes, 0, length)
        Return croppedBytes
    End Function

    ''' <summary>
    ''' With the default startIndex of -1 the whole array is decoded and the length default is
    ''' ignored.
    ''' </summary>
    Public Function StringFromBytes(bytes As Byte(), Optional startIndex As Integer = -1, Optional length As Integer = 16) As String
        bytes = CropArray(bytes, startIndex, length)
        Return DataFormatter.ConstructReadData(bytes, False, CommonDeclarations.InputType.eString)
    End Function

    Public Function IntegerFromBytes(bytes As Byte(), type As CommonDeclarations.InputType, Optional startIndex As Integer = -1, Optional length As Integer = 2) As Integer
        bytes = CropArray(bytes, startIndex, length)
        Dim temp As String
        Dim returnValue As Integer = 0
        temp = DataFormatter.ConstructReadData(bytes, False, type)
        ' DataFormatter text containing "Mod" or "Incorrect" (case-sensitive) is treated as an
        ' error and gives 0, as does text that does not parse.
        If InStr(temp, "Mod", CompareMethod.Binary) = 0 AndAlso InStr(temp, "Incorrect", CompareMethod.Binary) = 0 Then
            Integer.TryParse(temp, returnValue)
        End If
        Return returnValue
    End Function
    Public Function FloatFromBytes(bytes As Byte(), type As CommonDeclarations.InputType, Optional startIndex As Integer = -1, Optional length As Integer = 4) As Single
        bytes = CropArray(bytes, startIndex, length)
        Dim temp As String
        Dim returnValue As Single = -1.0
        temp = DataFormatter.ConstructReadData(bytes, False, type)
        ' Only text containing "Mod" keeps the -1.0 default. Other unparsable text gives 0,
        ' because TryParse writes 0 on failure.
        If InStr(temp, "Mod", CompareMethod.Binary) = 0 Then
            Single.TryParse(temp, returnValue)
        End If
        Return returnValue

    End Function

    ''' <summary>
    ''' Writes the value with its bytes reversed from BitConverter's order, which on a little-endian
    ''' host puts the most significant byte first. The target must have room at insertIndex or
    ''' Array.Copy throws.
    ''' </summary>
    Public Sub AddFloatToArray(ByRef bytes As Byte(), insertIndex As Integer, value As Single)
        Dim tempBytes As Byte() = BitConverter.GetBytes(value)
        Array.Reverse(tempBytes)
        Array.Copy(tempBytes, 0, bytes, insertIndex, 4)
    End Sub
    ''' <summary>
    ''' Example on a little-endian host: &amp;H1234 is written as 12 then 34.
    ''' </summary>
    Public Sub AddUInt16ToArray(ByRef bytes As Byte(), insertIndex As Integer, value As UInt16)
        Dim tempBytes As Byte() = BitConverter.GetBytes(value)
        Array.Reverse(tempBytes)
        Array.Copy(tempBytes, 0, bytes, insertIndex, 2)
    End Sub

    Public Sub AddUInt32ToArray(ByRef bytes As Byte(), insertIndex As Integer, value As UInt32)
        Dim tempBytes As Byte() = BitConverter.GetBytes(value)
        Array.Reverse(tempBytes)
        Array.Copy(tempBytes, 0, bytes, insertIndex, 4)
    End Sub

    ''' <summary>
    ''' Writes one byte per character, the first byte of its UTF-16 form, which on a little-endian
    ''' host is the low byte: 'A' gives &amp;H41. Characters above 255 lose their high byte. No
    ''' terminator or padding is added.
    ''' </summary>
    Public Sub AddStringToArray(ByRef bytes As Byte(), insertIndex As Integer, value As String)
        Dim tempCounter As Integer = 0
        For Each charValue As Char In value
            Dim tempBytes As Byte() = BitConverter.GetBytes(charValue)
            Array.Copy(tempBytes, 0, bytes, insertIndex + tempCounter, 1)
            tempCounter += 1
        Next
    End Sub

    ''' <summary>
    ''' Wraps a Decimal for the checksum arithmetic, where products reach about 10^11 and stay
    ''' exact. A new instance starts at 0.
    ''' </summary>
    Private Structure ZalrinexDecimal
        Public Value As Decimal
    End Structure

End Module
