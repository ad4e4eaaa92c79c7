Imports System.Threading

Partial Public Class ConfigurationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler signature taking one Boolean to set menu state on or off.
    ''' </summary>
    Public Delegate Sub SetMenuStateEventHandler(ByVal SetMenuOn As Boolean)
    ''' <summary>
    ''' Handler signature carrying one string, the same shape as the argument passed with each
    ''' ShowMessage event raised below.
    ''' </summary>
    Public Delegate Sub ShowMessageEventHandler(ByVal aMessage As String)

#Region "I Module Write Methods"
    ''' <summary>
    ''' Sends one value as a single-byte field and records exactly one verification byte, while the
    ''' payload is still two bytes. A failed send is rebuilt and retried once, and the caller gets
    ''' the second attempt's result.
    ''' </summary>
    Private Function WriteIModByte(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal theValue As Short, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer) As Boolean
        Dim StorageByteArray() As Byte
        Dim WriteToAddress() As Byte
        Dim Success As Boolean = False
        Dim ByteArray(0) As Byte

        ' CByte narrows first, so a value outside 0 to 255 throws OverflowException before
        ' anything is recorded or sent.
        ByteArray = BitConverter.GetBytes(CShort(CByte(theValue)))

        ' AddedCounter is the shared write position for every helper, so it must advance after
        ' each recorded byte or later fields shift.
        ReDim Preserve VerificationCode(AddedCounter)
        VerificationCode(AddedCounter) = CType(theValue, Byte)
        AddedCounter += 1

        ' Reverses BitConverter's order into the payload so the high byte goes first; on a
        ' little-endian machine 5 gives {5, 0} and is sent as {0, 5}.
        ReDim StorageByteArray(ByteArray.GetUpperBound(0))
        For i As Integer = ByteArray.GetLowerBound(0) To ByteArray.GetUpperBound(0)
            StorageByteArray(ByteArray.GetUpperBound(0) - i) = ByteArray(i)
        Next
        ' The length argument passes through unchanged; callers pass 1 for this two-byte payload.
        WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
        Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)

        ' Only one retry, built from the same payload.
        If Not Success Then
            WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
            Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
        End If

        Return Success
    End Function
    ''' <summary>
    ''' Sends a 16-bit value and records both of its bytes. The verification buffer gets them in
    ''' native order while the payload is reversed: 300 (0x012C) appends {0x2C, 0x01} and is sent as
    ''' {0x01, 0x2C}. Retry works as in WriteIModByte.
    ''' </summary>
    Private Function WriteIModShort(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal theValue As Short, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer) As Boolean
        Dim StorageByteArray() As Byte
        Dim WriteToAddress() As Byte
        Dim Success As Boolean = False
        Dim ByteArray() As Byte

        ByteArray = BitConverter.GetBytes(theValue)
        ReDim StorageByteArray(ByteArray.GetUpperBound(0))
        For i As Integer = ByteArray.GetLowerBound(0) To ByteArray.GetUpperBound(0)
            ' The buffer grows one slot per byte, so after this loop AddedCounter has advanced by
            ' exactly 2.
            ReDim Preserve VerificationCode(AddedCounter)
            VerificationCode(AddedCounter) = ByteArray(i)
            AddedCounter += 1

            StorageByteArray(ByteArray.GetUpperBound(0) - i) = ByteArray(i)
        Next

        WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
        Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)

        If Not Success Then
            WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
            Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
        End If

        Return Success
    End Function
    ''' <summary>
    ''' Same pattern for a 32-bit value with a four-byte payload, paired with length 2 by callers.
    ''' On a little-endian machine 0x00010203 appends {3, 2, 1, 0} and is sent as {0, 1, 2, 3}.
    ''' </summary>
    Private Function WriteIModInt(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal theValue As Integer, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer) As Boolean
        Dim StorageByteArray() As Byte
        Dim WriteToAddress() As Byte
        Dim Success As Boolean = False
        Dim ByteArray() As Byte

        ByteArray = BitConverter.GetBytes(theValue)
        ReDim StorageByteArray(ByteArray.GetUpperBound(0))
        For i As Integer = ByteArray.GetLowerBound(0) To ByteArray.GetUpperBound(0)
            ReDim Preserve VerificationCode(AddedCounter)
            VerificationCode(AddedCounter) = ByteArray(i)
            AddedCounter += 1

            StorageByteArray(ByteArray.GetUpperBound(0) - i) = ByteArray(i)
        Next

        WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
        Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)

        If Not Success Then
            WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
            Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
        End If

        Return Success
    End Function
    ''' <summary>
    ''' Same pattern for an IEEE 754 single: 1.0 has native bytes {0x00, 0x00, 0x80, 0x3F}, appended
    ''' in that order and sent as {0x3F, 0x80, 0x00, 0x00}. Callers pass length 2 and the counter
    ''' advances by 4.
    ''' </summary>
    Private Function WriteIModSingle(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal theValue As Single, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer) As Boolean
        Dim StorageByteArray() As Byte
        Dim WriteToAddress() As Byte
        Dim Success As Boolean = False
        Dim ByteArray() As Byte

        ByteArray = BitConverter.GetBytes(theValue)
        ReDim StorageByteArray(ByteArray.GetUpperBound(0))

        For i As Integer = ByteArray.GetLowerBound(0) To ByteArray.GetUpperBound(0)
            ReDim Preserve VerificationCode(AddedCounter)
            VerificationCode(AddedCounter) = ByteArray(i)
            AddedCounter += 1

            StorageByteArray(ByteArray.GetUpperBound(0) - i) = ByteArray(i)
        Next

        WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
        Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)

        If Not Success Then
            WriteToAddress = CreateWriteMessageWrap(StorageByteArray, 1, address, length)
            Success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
        End If

        Return Success
    End Function
    ''' <summary>
    ''' Appends count bytes of 0xFF and sends nothing, holding the place of fields that are not
    ''' written so later fields keep their buffer positions; a count of 0 or less appends nothing.
    ''' </summary>
    Private Sub BlankVerify(ByVal count As Integer, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer)
        For i As Integer = 1 To count
            ReDim Preserve VerificationCode(AddedCounter)
            VerificationCode(AddedCounter) = CType(&HFF, Byte)
            AddedCounter += 1
        Next
    End Sub
    ''' <summary>
    ''' Writes the high-byte-first value 1 to 1301 and then to 1303; only the second send's result
    ''' is returned.
    ''' </summary>
    Private Function SetIModEraseProcess(ByVal portname As String, ByVal mbadd As Integer)
        Dim WriteToAddress() As Byte
        'First, set 1 in 1301
        WriteToAddress = CreateWriteMessageWrap(New Byte() {0, 1}, 1, 1301, 1)
        gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
        'Set 1 in 1303
        WriteToAddress = CreateWriteMessageWrap(New Byte() {0, 1}, 1, 1303, 1)
        Return gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)

    End Function
    ''' <summary>
    ''' Returns True only when the module reports status 4 after the verification code is sent. Any
    ''' other status, a failed status read or any exception leaves it False; showMessage only
    ''' controls the final calibration prompt.
    ''' </summary>
    Private Function WriteToIModule(ByVal portname As String, ByVal mbadd As Integer, Optional ByVal showMessage As Boolean = True) As Boolean
        Dim Success As Boolean = False
        ' Starts as Nothing; the first ReDim Preserve in a helper creates it, and every later
        ' write or blank extends it in call order.
        Dim VerificationCode() As Byte = Nothing
        Dim ReturnValue As Byte()
        ' Count of bytes recorded by the block writes, advanced ByRef by every helper and
        ' BlankVerify.
        Dim writeAddresscount As Integer = 0
        Dim passedAddressCount As Integer = 0
        Dim ConfigVersion As String = String.Empty
        Dim lin As String = String.Empty
        Dim ty As Integer = 0
        Dim sn As String = String.Empty
        ' Each flag picks between writing its block and padding it with the same number of 0xFF
        ' bytes; as set here, every write branch runs.
        Dim id As Boolean = True
        Dim ld As Boolean = True
        Dim tm As Boolean = True
        Dim gk As Boolean = True
        Dim mb As Boolean = True
        Dim ts As Boolean = True
        Dim cp As Boolean = True
        Dim de As Boolean = True
        ' Decides whether address 2165 is written; set from the module's software issue in the
        ' temperature block.
        Dim setIdg As Boolean = False

        Try
            'Set the private interface on
            gZalrinexLayer.SetPrivateInterface(portname, mbadd, 2)
            'Start writing to the i module
            RaiseEvent ShowMessage(GetAPrompt("InitObject"))
            ' Taken before any writes and sent to 2002 in the linearisation block; afterwards lin
            ' is reused to hold the status read from 1304.
            lin = Trim(LTrim(CharacterisationList.Text))
            ' Fixed value written to 2005.
            ty = 1

            ' Reset to Default both after the status handling and in the Catch block.
            Cursor = Cursors.WaitCursor
            ' Reads the module's current values at 5 and 6 so they are written back unchanged.
            sn = CStr(ReadIModString(portname, mbadd, 5, 8))
            'set the default names. Add blank spaces so that when reading the way the database returns strings,
            'it corresponds to what will be read back from the Module
            If sn = "Error" Then
                sn = "Renriren         "
            End If
            ConfigVersion = CStr(ReadIModString(portname, mbadd, 6, 8))
            If ConfigVersion = "Error" Then
                ConfigVersion = "LSA-940         "
            End If

            '1. Set erase procedure
            RaiseEvent ShowMessage(GetAPrompt("SetErase"))
            ' Its result is not checked, so the writes continue either way.
            SetIModEraseProcess(portname, mbadd)
            '2. Perform the Identity block write
            If id Then
                RaiseEvent ShowMessage(GetAPrompt("PerformIDWrite"))
                ReDim ReturnValue(0)
                WriteIModString(portname, mbadd, 4, 16, aLinearisation.ModuleDescription, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 5, 8, sn, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 6, 8, ConfigVersion, VerificationCode, writeAddresscount)
                ' The numeric writes in this branch append 21 verification bytes, so the other 64
                ' of the 85 in the Else branch match what the three string writes append.
                WriteIModByte(portname, mbadd, 1800, 1, CType(aLinearisation.CharacterisationConfigVersion, Short), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 15, 1, CType(aLinearisation.ProdConfigRevision, Short), VerificationCode, writeAddresscount)
                WriteIModInt(portname, mbadd, 13, 2, CType(aLinearisation.UniqueModuleType, Integer), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 10, 1, CType(aLinearisation.ModuleType, Short), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 14, 1, CType(aLinearisation.ModuleSubType, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1814, 1, CType(aLinearisation.NominalLifeInMonths, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1801, 1, CType(aLinearisation.ColdStartTime, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1802, 1, CType(aLinearisation.WarmStartTime, Short), VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1803, 2, aLinearisation.UpdateTime, VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1804, 1, CType(aLinearisation.TransferredConfigCompleteTime, Short), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1719, 1, CType(aLinearisation.PowerControl, Short), VerificationCode, writeAddresscount)
            Else
                BlankVerify(85, VerificationCode, writeAddresscount)
            End If
            ' Trailing padding is recorded whichever branch ran, so each block starts at the same
            ' buffer offset.
            BlankVerify(9, VerificationCode, writeAddresscount)

            '3. Perform Linearisation Write
            If ld Then
                RaiseEvent ShowMessage(GetAPrompt("LinWrite"))
                WriteIModSingle(portname, mbadd, 2004, 2, aLinearisation.Range, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 2002, 8, lin, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 2003, 8, aLinearisation.IdentifyingUnits, VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 2005, 1, CType(ty, Short), VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2006, 2, aLinearisation.IdealGain, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2007, 2, aLinearisation.ProdCalLowerLimit, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2008, 2, aLinearisation.ProdCalUpperLimit, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2009, 2, aLinearisation.FieldCalLowerLimit, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2010, 2, aLinearisation.FieldCalUpperLimit, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2011, 2, aLinearisation.ZeroShiftFraction, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 2012, 2, aLinearisation.DefaultCalLevel, VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 2013, 1, CType(aLinearisation.NoLinearizationPoints, Short), VerificationCode, writeAddresscount)

                ' Apparent and actual points interleave: apparent point i goes to 2014 + 2(i - 1)
                ' and actual point i to 2015 + 2(i - 1), so i = 1 uses 2014 and 2015 and i = 20
                ' uses 2052 and 2053. Points beyond NoLinearizationPoints get 4 blank bytes, the
                ' size of one single.
                For i As Integer = 1 To 20
                    If aLinearisation.NoLinearizationPoints >= i Then
                        Dim addressX As Integer = 2014 + ((i - 1) * 2)
                        Dim datum As Single = aLinearisation.ApparentGasPoint(i)
                        WriteIModSingle(portname, mbadd, addressX, 2, datum, VerificationCode, writeAddresscount)
                    Else
                        BlankVerify(4, VerificationCode, writeAddresscount)
                    End If
                Next


                ' Each of the 20 slots adds 4 bytes either way, so the two loops always add 160
                ' bytes.
                For i As Integer = 1 To 20
                    If aLinearisation.NoLinearizationPoints >= i Then
                        Dim addressX As Integer = 2015 + ((i - 1) * 2)
                        Dim datum As Single = aLinearisation.ActualGasPoint(i)
                        WriteIModSingle(portname, mbadd, addressX, 2, datum, VerificationCode, writeAddresscount)
                    Else
                        BlankVerify(4, VerificationCode, writeAddresscount)
                    End If
                Next
            Else
                ' The numeric writes above add 196 bytes, 160 of them for points, leaving 32 for
                ' the two string writes.
                BlankVerify(228, VerificationCode, writeAddresscount)
            End If
            BlankVerify(8, VerificationCode, writeAddresscount)

            '4. Perform Temp Comp Write
            If tm Then
                RaiseEvent ShowMessage(GetAPrompt("TempCompWrite"))
                WriteIModShort(portname, mbadd, 2102, 1, CType(aLinearisation.TableIssue, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 2103, 1, CType(aLinearisation.NoTemperaturePoints, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 2114, 1, CType(aLinearisation.NoGasConcentrations, Short), VerificationCode, writeAddresscount)

                ' Temperature point i goes to 2104 + (i - 1), so 2104 to 2113; the Single is
                ' converted to Short with VB rounding before sending.
                For i As Integer = 1 To 10
                    If aLinearisation.NoTemperaturePoints >= i Then
                        Dim addressX As Integer = 2104 + (i - 1)
                        Dim datum As Single = aLinearisation.TemperaturePoint(i)
                        WriteIModShort(portname, mbadd, addressX, 1, CType(datum, Short), VerificationCode, writeAddresscount)
                    Else
                        BlankVerify(2, VerificationCode, writeAddresscount)
                    End If
                Next
                ' Gas j at temperature i goes to j + 2114 + 5(i - 1): 2115 for j = 1, i = 1, 2120
                ' for j = 1, i = 2, and 2164 for j = 5, i = 10. A gas beyond NoGasConcentrations
                ' is padded with 20 bytes, the size of its ten two-byte entries.
                For j As Integer = 1 To 5
                    If aLinearisation.NoGasConcentrations >= j Then
                        For i As Integer = 1 To 10
                            If aLinearisation.NoTemperaturePoints >= i Then
                                Dim addressX As Integer = j + 2114 + (5 * (i - 1))
                                Dim datum As Single = aLinearisation.ConcentrationPoint(j, i)
                                WriteIModShort(portname, mbadd, addressX, 1, CType(datum, Short), VerificationCode, writeAddresscount)
                            Else
                                BlankVerify(2, VerificationCode, writeAddresscount)
                            End If
                        Next

                    Else
                        BlankVerify(20, VerificationCode, writeAddresscount)
                    End If
                Next

                ' 2165 follows the last concentration address; when it is not written, one blank
                ' byte stands in for the one byte a WriteIModByte call records.
                If gZalrinexLayer.IModuleSoftwareIssue > 200 Then
                    setIdg = True
                Else
                    setIdg = False
                End If
                If setIdg Then
                    WriteIModByte(portname, mbadd, 2165, 1, CType(aLinearisation.UseIdealGasLaw, Short), VerificationCode, writeAddresscount)
                Else
                    BlankVerify(1, VerificationCode, writeAddresscount) 'since no entry 2165
                End If
            Else
                ' 127 is the three header shorts (6), ten temperatures (20), fifty concentrations
                ' (100) and the 2165 byte.
                BlankVerify(127, VerificationCode, writeAddresscount)
            End If
            BlankVerify(7, VerificationCode, writeAddresscount)

            '5. Perform Gas Block Parameters Write
            If gk Then
                RaiseEvent ShowMessage(GetAPrompt("GasBlockWrite"))
                ' Sent in the order 1816, 1817, 1815; this call order is the verification buffer
                ' order, so reordering changes the checksum input.
                WriteIModSingle(portname, mbadd, 1816, 2, aLinearisation.ZeroFaultLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1817, 2, aLinearisation.SpanFaultLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1815, 2, aLinearisation.ObscurationFaultLevel, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1818, 1, CType(aLinearisation.ZeroDisabled, Short), VerificationCode, writeAddresscount)
                ' With these nine blanks the branch records 23 bytes, the same as the Else branch.
                BlankVerify(9, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1805, 1, CType(aLinearisation.DampingLevel, Short), VerificationCode, writeAddresscount)
            Else
                BlankVerify(23, VerificationCode, writeAddresscount)
            End If
            BlankVerify(9, VerificationCode, writeAddresscount)

            '6. Perform Modbus Block Parameters Write
            If mb Then
                RaiseEvent ShowMessage(GetAPrompt("ModbusBlockWrite"))
                WriteIModByte(portname, mbadd, 1806, 1, CType(aLinearisation.BaudRate, Short), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1807, 1, CType(aLinearisation.Parity, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1808, 1, CType(aLinearisation.ModbusMessageTurnaroudDelay, Short), VerificationCode, writeAddresscount)
            Else
                ' 4 is two single-byte writes plus one short.
                BlankVerify(4, VerificationCode, writeAddresscount)
            End If
            BlankVerify(8, VerificationCode, writeAddresscount)

            '7. Perform Test Block Parameters Write
            If ts Then
                RaiseEvent ShowMessage(GetAPrompt("TestBlockWrite"))
                WriteIModShort(portname, mbadd, 1811, 1, CType(aLinearisation.ProcessorVCCLow, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1812, 1, CType(aLinearisation.ProcessorVCCHigh, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1809, 1, aLinearisation.TempLowLimit, VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1810, 1, aLinearisation.TempHighLimit, VerificationCode, writeAddresscount)
            Else
                ' 8 is four shorts.
                BlankVerify(8, VerificationCode, writeAddresscount)
            End If
            BlankVerify(8, VerificationCode, writeAddresscount)

            '8. Perform CPU Block Parameters Write
            If cp Then
                RaiseEvent ShowMessage(GetAPrompt("CPUBlockWrite"))
                WriteIModSingle(portname, mbadd, 1813, 2, aLinearisation.ADCRefVoltage, VerificationCode, writeAddresscount)
            Else
                ' 4 is one single.
                BlankVerify(4, VerificationCode, writeAddresscount)
            End If
            BlankVerify(8, VerificationCode, writeAddresscount)

            '9. Perform Default Block Parameters Write
            If de Then
                RaiseEvent ShowMessage(GetAPrompt("DefaultBlockWrite"))
                ' The numeric writes and blanks in this branch add 58 bytes, so the Else branch's
                ' 90 leaves 32 for the two display strings. Each alarm type byte is followed by
                ' one blank byte.
                WriteIModSingle(portname, mbadd, 1701, 2, aLinearisation.AlarmOneLevel, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1702, 1, CType(aLinearisation.AlarmOneType, Short), VerificationCode, writeAddresscount)
                BlankVerify(1, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1703, 2, aLinearisation.AlarmTwoLevel, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1704, 1, CType(aLinearisation.AlarmTwoType, Short), VerificationCode, writeAddresscount)
                BlankVerify(1, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1705, 2, aLinearisation.AlarmThreeLevel, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1706, 1, CType(aLinearisation.AlarmThreeType, Short), VerificationCode, writeAddresscount)
                BlankVerify(1, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1721, 2, aLinearisation.PellistorSaverLevel, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 1709, 8, aLinearisation.DisplayName, VerificationCode, writeAddresscount)
                WriteIModString(portname, mbadd, 1710, 8, aLinearisation.DisplayUnits, VerificationCode, writeAddresscount)

                WriteIModByte(portname, mbadd, 1722, 1, CType(aLinearisation.STWATime, Short), VerificationCode, writeAddresscount)
                ' Matches the blank byte after each alarm type.
                BlankVerify(1, VerificationCode, writeAddresscount)

                WriteIModSingle(portname, mbadd, 1714, 2, aLinearisation.STWAAlarmLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1715, 2, aLinearisation.LTWAAlarmLevel, VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1707, 1, CType(aLinearisation.DisplayDecimalPoint, Short), VerificationCode, writeAddresscount)
                WriteIModByte(portname, mbadd, 1708, 1, CType(aLinearisation.ZeroSuppression, Short), VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1711, 2, aLinearisation.BumpTestPassLowLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1712, 2, aLinearisation.BumpTestPassHighLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1700, 2, aLinearisation.BumpCalLevel, VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1716, 2, aLinearisation.AutoZeroSpan, VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1717, 1, CType(aLinearisation.OnCurrent, Short), VerificationCode, writeAddresscount)
                WriteIModShort(portname, mbadd, 1718, 1, CType(aLinearisation.OffCurrent, Short), VerificationCode, writeAddresscount)
                WriteIModSingle(portname, mbadd, 1720, 2, aLinearisation.AmbientGasLevel, VerificationCode, writeAddresscount)

            Else
                BlankVerify(90, VerificationCode, writeAddresscount)
            End If

            '10. Perform Blank Writes
            RaiseEvent ShowMessage(GetAPrompt("UnusedBlockWrite"))

            ' Pads with 0xFF up to index 1021, so the buffer holds 1022 bytes; a counter of 1000
            ' adds indices 1000 to 1021. If the counter is already past 1021, nothing is added. A
            ' separate variable keeps writeAddresscount as the count from real blocks.
            passedAddressCount = writeAddresscount
            Do While passedAddressCount <= 1021
                ReDim Preserve VerificationCode(passedAddressCount)
                VerificationCode(passedAddressCount) = CType(&HFF, Byte)
                passedAddressCount += 1
            Loop

            ' The whole buffer is reduced to one value, whose bytes in BitConverter's native order
            ' become the payload.
            ReturnValue = BitConverter.GetBytes(ConstructVerificationCode(1, VerificationCode))

            '11. Write Character Data Send
            Dim requestAccepted As Boolean = False
            Dim ReverseArray() As Byte
            ReDim ReverseArray(ReturnValue.GetUpperBound(0))
            ' Reversed to high byte first, like the field writes.
            For i As Integer = ReturnValue.GetLowerBound(0) To ReturnValue.GetUpperBound(0)
                ReverseArray(ReturnValue.GetUpperBound(0) - i) = ReturnValue(i)
            Next

            ' Sent only if the code has at least two bytes; this send's result is replaced by the
            ' next step's before requestAccepted is tested.
            If ReverseArray.GetUpperBound(0) > 0 Then
                Dim WriteToAddress() As Byte = CreateWriteMessageWrap(ReverseArray, 1, 1302, 2)
                requestAccepted = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress)
            End If

            '12. Write Character Data Status - Complete
            '13. Write Character Data Action - Erase Interface Number
            ReDim ReturnValue(1)
            ' High-byte-first 2 written to 1303.
            ReturnValue(0) = 0
            ReturnValue(1) = 2
            Dim WriteToAddress1 As Byte() = CreateWriteMessageWrap(ReturnValue, 1, 1303, 1)
            requestAccepted = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress1)

            '14. Write Character Data Status Complete
            WriteToAddress1 = CreateReadMessageWrap(1, 1304, 1)
            requestAccepted = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress1)
            If requestAccepted Then
                lin = CStr(CInt(gZalrinexLayer.GetAPTCUInteger(portname, mbadd)))
            Else
                WriteToAddress1 = CreateReadMessageWrap(1, 1304, 1)
                requestAccepted = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, WriteToAddress1)
                If requestAccepted Then
                    lin = CStr(CInt(gZalrinexLayer.GetAPTCUInteger(portname, mbadd)))
                End If
            End If

            If requestAccepted Then
                'first, read 1304 value.
                If lin = "4" Then
                    ' Writes 7 to 2504 twice, each followed by a 15 second sleep, turning the
                    ' private interface on again between them. Refresh paints the prompt first
                    ' because Sleep blocks this thread and the form cannot repaint while it waits.
                    gZalrinexLayer.SetAnInteger(portname, mbadd, 2504, 1, 7)
                    RaiseEvent ShowMessage(GetAPrompt("RestartingHost"))
                    Me.Refresh()
                    Thread.Sleep(15000)
                    gZalrinexLayer.SetPrivateInterface(portname, mbadd, 2)
                    gZalrinexLayer.SetAnInteger(portname, mbadd, 2504, 1, 7)
                    RaiseEvent ShowMessage(GetAPrompt("RestartingHost"))
                    Me.Refresh()
                    Thread.Sleep(15000)
                    RaiseEvent ShowMessage(GetAPrompt("PassedIModuleCharacterisation"))
                    ' Re-reads the module after the restarts. GetLinearisation then reads 2002
                    ' using gPortName and gModbusAddress rather than this call's arguments, and
                    ' its Finally turns the private interface off.
                    gZalrinexLayer.ReadCData(portname, mbadd)
                    gZalrinexLayer.ReadIData(portname, mbadd)
                    gZalrinexLayer.ReadIModule(portname, mbadd)
                    CurrentLinearisationValue.Text = GetLinearisation()
                    If showMessage Then
                        MessageBox.Show(GetAPrompt("CalibrateInstrument"), GetAPrompt("Calibrate"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, 0, False)
                    End If
                    ' Set only on this path.
                    gInitialCalibration = True
                    Success = True
                Else
                    RaiseEvent ShowMessage(GetAPrompt("FailedIModuleCharacterisation"))
                    If lin = "0" Then
                        RaiseEvent ShowMessage(GetAPrompt("InvalidSection"))
                    ElseIf lin = "1" Then
                        RaiseEvent ShowMessage(GetAPrompt("SectionClosed"))
                    ElseIf lin = "2" Then
                        RaiseEvent ShowMessage(GetAPrompt("Busy"))
                    ElseIf lin = "3" Then
                        RaiseEvent ShowMessage(GetAPrompt("VerificationFailure"))
                    ElseIf lin = "5" Then
                        RaiseEvent ShowMessage(GetAPrompt("Normal"))
                    End If
                End If
            Else
                RaiseEvent ShowMessage(GetAPrompt("FailedToReadResult"))
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            ' An exception at any step ends the sequence here with Success still False; the cursor
            ' is reset here as well because there is no Finally.
            RaiseEvent ShowMessage(GetAPrompt("ConfigurationFailure"))
            Cursor = Cursors.Default
        End Try

        Return Success
    End Function

#End Region

#Region "Get Current Values"
    ''' <summary>
    ''' Reads the eight-register text at 2002 and returns it. An empty port selects gPortName and
    ''' gModbusAddress, and address is then ignored. A failed read request is retried once, but
    ''' GetAPTCString is called whether or not the retry succeeded; any exception gives "Default".
    ''' </summary>
    Private Function GetLinearisation(Optional ByVal port As String = "", Optional ByVal address As Integer = 0) As String
        Dim portname As String
        Dim deviceAddress As Integer
        If port <> "" Then
            portname = port
            deviceAddress = address
        Else
            portname = gPortName
            deviceAddress = gModbusAddress
        End If

        Dim ReadFromAddress() As Byte
        Dim ReadCode As String = String.Empty

        Try
            gZalrinexLayer.SetPrivateInterface(portname, deviceAddress, 2)

            ReadFromAddress = CreateReadMessageWrap(1, 2002, 8)
            If Not gZalrinexLayer.SetAByteSet(portname, deviceAddress, 2000, ReadFromAddress) Then
                ' just try again
                ReadFromAddress = CreateReadMessageWrap(1, 2002, 8)
                gZalrinexLayer.SetAByteSet(portname, deviceAddress, 2000, ReadFromAddress)
            End If
            ReadCode = gZalrinexLayer.GetAPTCString(portname, deviceAddress)

        Catch ex As Exception
            ReadCode = "Default"
        Finally
            ' Turns the private interface off before the return value is set, on the normal and
            ' exception paths alike.
            gZalrinexLayer.SetPrivateInterface(portname, deviceAddress, 0)
            GetLinearisation = ReadCode
        End Try

    End Function
    ''' <summary>
    ''' Scales a value by fsd / 100 and adds the optional offset of 4 unless gUnitPercentageOfRange
    ''' is set, in which case it is returned as is; both branches pass it through CheckForNan with
    ''' 0. Example: fsd 16, offset on, value 50 gives 4 + 0.16 × 50 = 12.
    ''' </summary>
    Private Function DeviceToPC(ByVal value As Single, ByVal fsd As Single, ByVal is4AOffset As Boolean) As Single
        Dim retVal As Single = 0
        Dim offset As Single = 0
        If is4AOffset Then offset = 4
        If gUnitPercentageOfRange Then
            retVal = CheckForNan(value, 0)
        Else
            retVal = offset + ((fsd / 100) * CheckForNan(value, 0))
        End If
        Return retVal
    End Function
    ''' <summary>
    ''' Inverse of DeviceToPC: 12 with fsd 16 and the offset on gives (12 - 4) × (100 / 16) = 50.
    ''' With gUnitPercentageOfRange set the value is only rounded.
    ''' </summary>
    Private Function PCToDevice(ByVal value As Single, ByVal fsd As Single, ByVal is4AOffset As Boolean) As Single
        Dim retVal As Decimal = Nothing
        Dim offset As Single = 0
        If is4AOffset Then offset = 4
        If gUnitPercentageOfRange Then
            retVal = CDec(value)
        Else
            ' An fsd of 0 makes this product infinite or NaN, as does a NaN or infinite value, and
            ' CDec then throws OverflowException because Decimal cannot hold it.
            retVal = CDec((value - offset) * (100 / fsd))
        End If
        ' Decimal.Round uses its default banker's rounding to three places before converting back
        ' to Single.
        Return System.Convert.ToSingle(Decimal.Round(retVal, 3))
    End Function

#End Region


End Class
