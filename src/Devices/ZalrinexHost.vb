Imports RalvoTra

Namespace Global.DetectorsPC.Devices

    ''' <summary>
    ''' The host: a cache filled by the Read... methods, and one small command per caller member.
    ''' Every value is a host parameter (ModbusClass); the C and I data travel as raw
    ''' little-endian images, all other values most significant byte first.
    ''' </summary>
    Public Class ZalrinexHost
        ''' <summary>
        ''' Raised only by GetTimeLeft, with the value it has just read, before that value is
        ''' returned.
        ''' </summary>
        Public Event ShowFeedback(ByVal thestatus As Integer)

        ''' <summary>
        ''' Every transaction in this class goes through this one instance; ModbusClass serialises
        ''' access to each port, so calls from different threads on one port run one after another.
        ''' </summary>
        Private ReadOnly theModbus As New ModbusClass

        ''' <summary>
        ''' Filled from the C data block by ReadCData and written back at the same offset by
        ''' WriteCData, so an edit here reaches the device only through a later WriteCData.
        ''' </summary>
        Public Property IdentificationString As String = ""
        ''' <summary>
        ''' The settable values are a cache. WriteCData and WriteIData send every field of their
        ''' block, so a field that was never read goes out as its default (0 or an empty string);
        ''' run the matching Read... method before changing and writing.
        ''' </summary>
        Public Property FSD As Single
        Public Property ModbusAddress As Integer
        Public Property BaudRate As Integer
        Public Property Parity As Integer
        Public Property Delay As Integer
        Public Property OutputType As Integer
        Public Property StartupInhibitLevel As Single
        Public Property OperationalInhibitLevel As Single
        Public Property ErrorLevel As Single
        Public Property WarningOutputLevel As Single
        Public Property OutputLimitLower As Single
        Public Property OutputLimitUpper As Single
        Public Property OutputHoldTimeout As Integer
        Public Property ObscurationWarningOutputLevel As Single
        Public Property ZeroSuppression As Integer
        Public Property DefaultCalibrationLevel As Single
        Public Property DisplayName As String = ""
        Public Property DisplayUnits As String = ""
        Public Property IModuleAlarmLevel1 As Single
        Public Property IModuleAlarmLevel2 As Single
        Public Property IModuleAlarmLevel3 As Single
        Public Property CalibrationLevel As Single
        ''' <summary>
        ''' Sent as an unsigned two-register value by WriteCalibration; LastZeroTime goes the same
        ''' way to its own parameter.
        ''' </summary>
        Public Property LastCalibratedTime As UInteger
        Public Property LastCalibrateBy As String = ""
        Public Property LastZeroTime As UInteger
        Public Property LastZeroBy As String = ""

        ''' <summary>
        ''' Read-only to callers; the Read... methods set them through their backing fields, such as
        ''' _Identification, and nothing in this class writes them to the device except IModuleUID,
        ''' DefaultDecimalPointPoint and AmbientgasLevel inside WriteIData.
        ''' </summary>
        Public ReadOnly Property Identification As String = ""
        Public ReadOnly Property SerialNumber As String = ""
        Public ReadOnly Property IModuleSensorRange As Single
        Public ReadOnly Property IModuleSoftwareIssue As Integer
        Public ReadOnly Property IModuleUID As Integer
        Public ReadOnly Property DefaultDecimalPointPoint As Integer
        Public ReadOnly Property AmbientgasLevel As Single
        Public ReadOnly Property Measuredvalue As Single
        Public ReadOnly Property Obscuration As Single
        Public ReadOnly Property AOutFeedback As Single
        Public ReadOnly Property WarmUpCount As Integer
        Public ReadOnly Property StatusFlags1 As UInteger
        Public ReadOnly Property iModuleStatus1 As UInteger
        Public ReadOnly Property iModuleStatus2 As UInteger
        Public ReadOnly Property LastError As Integer

        ''' <summary>
        ''' The comparison is exact and case-sensitive against the trimmed text from
        ''' ReadIdentification, so "IRMAX" or "irmax" gives False here.
        ''' </summary>
        Public ReadOnly Property SpanAdjust As Boolean
            Get
                Return Identification = "IRmax"
            End Get
        End Property

#Region " Reads"

        ''' <summary>
        ''' Eight registers give 16 bytes per string. If the serial number read fails, the method
        ''' returns False but Identification keeps the value it has just been given.
        ''' </summary>
        Public Function ReadIdentification(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                ' Rd throws when there is no valid answer, so a silent device lands in the Catch
                ' and becomes False rather than an empty string.
                _Identification = StringFromBytes(Rd(portName, address, 1, 8), 0, 16).Trim()
                _SerialNumber = StringFromBytes(Rd(portName, address, 4, 8), 0, 16).Trim()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadCData(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                ' 44 registers are 88 bytes. BitConverter reads in machine byte order, which is
                ' why this block is treated as a raw image instead of going through FloatFromBytes
                ' like the single parameters.
                Dim b As Byte() = Rd(portName, address, 1001, 44)
                OperationalInhibitLevel = BitConverter.ToSingle(b, 0)
                StartupInhibitLevel = BitConverter.ToSingle(b, 4)
                ErrorLevel = BitConverter.ToSingle(b, 8)
                WarningOutputLevel = BitConverter.ToSingle(b, 12)
                FSD = BitConverter.ToSingle(b, 16)
                ' Byte 21 is skipped: OutputLimitLower starts at 22, so the singles after the
                ' output type byte sit on even offsets.
                OutputType = b(20)
                OutputLimitLower = BitConverter.ToSingle(b, 22)
                OutputLimitUpper = BitConverter.ToSingle(b, 26)
                OutputHoldTimeout = BitConverter.ToInt32(b, 30)
                ObscurationWarningOutputLevel = BitConverter.ToSingle(b, 34)
                ' Bytes 38 to 41 are not read into any property; WriteCData sends them as 255.
                IdentificationString = StringFromBytes(b, 42, 32)
                BaudRate = b(82)
                Parity = b(83)
                Delay = BitConverter.ToInt16(b, 84)
                ModbusAddress = b(86)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadIData(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                ' 23 registers are 46 bytes. Bytes 0 to 4 hold the iModule UID and decimal point,
                ' which are not taken from here; the cached values from ReadIModule are used when
                ' WriteIData rebuilds the block.
                Dim b As Byte() = Rd(portName, address, 1002, 23)
                ZeroSuppression = b(5)
                DisplayName = StringFromBytes(b, 6, 16)
                DisplayUnits = StringFromBytes(b, 22, 16)
                DefaultCalibrationLevel = BitConverter.ToSingle(b, 38)
                _AmbientgasLevel = BitConverter.ToSingle(b, 42)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadIModule(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                ' Each single is its own two-register parameter, read one transaction at a time;
                ' the first failure throws out of Rd and leaves the later properties unchanged.
                _IModuleSensorRange = RdSingle(portName, address, 1401)
                IModuleAlarmLevel1 = RdSingle(portName, address, 1402)
                IModuleAlarmLevel2 = RdSingle(portName, address, 1403)
                IModuleAlarmLevel3 = RdSingle(portName, address, 1404)
                _IModuleSoftwareIssue = RdInteger(portName, address, 1405)
                ' The UID is two registers read as a signed 32-bit integer, unlike the unsigned
                ' status words in ReadStatusBits.
                _IModuleUID = IntegerFromBytes(Rd(portName, address, 1406, 2), InputType.eInt32)
                _DefaultDecimalPointPoint = RdInteger(portName, address, 1407)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadCalibration(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                CalibrationLevel = RdSingle(portName, address, 1501)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadMeasuredValue(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                _Measuredvalue = RdSingle(portName, address, 1601)
                _Obscuration = RdSingle(portName, address, 1602)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadAnalogueValues(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                _AOutFeedback = RdSingle(portName, address, 1603)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadWarmupValue(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                _WarmUpCount = RdInteger(portName, address, 1604)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadStatusBits(ByVal portName As String, ByVal address As Integer) As Boolean
            Try
                _StatusFlags1 = RdUInteger(portName, address, 1605)
                _iModuleStatus1 = RdUInteger(portName, address, 1606)
                _iModuleStatus2 = RdUInteger(portName, address, 1607)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadRuntime(ByVal portName As String, ByVal address As Integer) As Boolean
            ' Uses And, not AndAlso, so all three reads run even when an earlier one fails; the
            ' result is True only if each succeeded.
            Return ReadMeasuredValue(portName, address) And ReadAnalogueValues(portName, address) And ReadStatusBits(portName, address)
        End Function

#End Region

#Region " Writes and commands"

        Public Function WriteCData(ByVal portName As String, ByVal address As Integer, ByVal verificationCode As UInteger) As Boolean
            Try
                ' Same layout as the block the form hashed; a combo index of -1 goes as 0.
                Dim b As Byte() = Enumerable.Repeat(CByte(255), 88).ToArray()
                BitConverter.GetBytes(OperationalInhibitLevel).CopyTo(b, 0)
                BitConverter.GetBytes(StartupInhibitLevel).CopyTo(b, 4)
                BitConverter.GetBytes(ErrorLevel).CopyTo(b, 8)
                BitConverter.GetBytes(WarningOutputLevel).CopyTo(b, 12)
                BitConverter.GetBytes(FSD).CopyTo(b, 16)
                ' Math.Max lifts a value of -1 to 0, but a value above 255 makes CByte throw,
                ' which the Catch turns into False with LastError -1 before anything is sent.
                b(20) = CByte(Math.Max(OutputType, 0))
                BitConverter.GetBytes(OutputLimitLower).CopyTo(b, 22)
                BitConverter.GetBytes(OutputLimitUpper).CopyTo(b, 26)
                BitConverter.GetBytes(OutputHoldTimeout).CopyTo(b, 30)
                BitConverter.GetBytes(ObscurationWarningOutputLevel).CopyTo(b, 34)
                AddStringToArray(b, 42, PadtheString(IdentificationString, 32))
                b(82) = CByte(Math.Max(BaudRate, 0))
                b(83) = CByte(Math.Max(Parity, 0))
                ' Delay must fit a 16-bit signed value; outside -32768 to 32767 CShort throws and
                ' nothing is written.
                BitConverter.GetBytes(CShort(Delay)).CopyTo(b, 84)
                ' Unlike the bytes above, this has no Math.Max, so a negative address throws
                ' before sending.
                b(86) = CByte(ModbusAddress)
                Return WriteSection(portName, address, 1, 1001, b, verificationCode)
            Catch ex As Exception
                _LastError = -1
                Return False
            End Try
        End Function

        Public Function WriteIData(ByVal portName As String, ByVal address As Integer, ByVal verificationCode As UInteger) As Boolean
            Try
                ' The 46-byte image matches the 23 registers ReadIData reads from parameter 1002.
                Dim b As Byte() = Enumerable.Repeat(CByte(255), 46).ToArray()
                ' IModuleUID and DefaultDecimalPointPoint come from ReadIModule, and
                ' AmbientgasLevel from ReadIData; without those reads the block is written with
                ' zeros there.
                BitConverter.GetBytes(IModuleUID).CopyTo(b, 0)
                b(4) = CByte(DefaultDecimalPointPoint)
                b(5) = CByte(ZeroSuppression)
                AddStringToArray(b, 6, PadtheString(DisplayName, 16))
                AddStringToArray(b, 22, PadtheString(DisplayUnits, 16))
                BitConverter.GetBytes(DefaultCalibrationLevel).CopyTo(b, 38)
                BitConverter.GetBytes(AmbientgasLevel).CopyTo(b, 42)
                Return WriteSection(portName, address, 2, 1002, b, verificationCode)
            Catch ex As Exception
                _LastError = -1
                Return False
            End Try
        End Function

        Public Function WriteIModule(ByVal portName As String, ByVal address As Integer) As Boolean
            ' And, not AndAlso, so each of the three alarm levels is attempted even if an earlier
            ' write fails. The sensor range at 1401 is not written.
            Return WrSingle(portName, address, 1402, IModuleAlarmLevel1) And
                WrSingle(portName, address, 1403, IModuleAlarmLevel2) And
                WrSingle(portName, address, 1404, IModuleAlarmLevel3)
        End Function

        Public Function WriteCalibrationLevel(ByVal portName As String, ByVal address As Integer) As Boolean
            Return WrSingle(portName, address, 1501, CalibrationLevel)
        End Function

        Public Function WriteCalibration(ByVal portName As String, ByVal address As Integer, ByVal isZero As Boolean) As Boolean
            ' A zero writes parameters 1504 and 1505, a calibration 1502 and 1503. AndAlso means
            ' the user name is not sent if the time write fails.
            If isZero Then
                Return WrInteger(portName, address, 1504, 2, LastZeroTime) AndAlso WrString(portName, address, 1505, LastZeroBy)
            End If
            Return WrInteger(portName, address, 1502, 2, LastCalibratedTime) AndAlso WrString(portName, address, 1503, LastCalibrateBy)
        End Function

        Public Function SetPrivateInterface(ByVal portName As String, ByVal address As Integer, ByVal mode As Integer) As Boolean
            Return WrInteger(portName, address, 2501, 1, mode)
        End Function

        Public Function ResetHost(ByVal portName As String, ByVal address As Integer) As Boolean
            ' Parameter 2504 is a command parameter: this sends code 7, and the Start... methods
            ' below send 1 to 4 to the same parameter.
            Return WrInteger(portName, address, 2504, 1, 7)
        End Function

        Public Function SetInHibitState(ByVal portName As String, ByVal address As Integer, ByVal state As Integer) As Boolean
            Return WrInteger(portName, address, 2502, 1, state)
        End Function

        Public Function GetInHibitState(ByVal portName As String, ByVal address As Integer) As Integer
            ' Reads back the parameter SetInHibitState writes. Rd throws on no answer and this
            ' method does not catch, so callers get an IOException rather than a value.
            Return RdInteger(portName, address, 2502)
        End Function

        Public Function SetManualOutputLevel(ByVal portName As String, ByVal address As Integer, ByVal level As Single) As Boolean
            Return WrSingle(portName, address, 2503, level)
        End Function

        Public Function GetZeroOffset(ByVal portName As String, ByVal address As Integer) As Single
            ' Reads and writes share parameter 2507; per the summary on SetZeroOffset, a write
            ' adds to the host's total rather than replacing it.
            Return RdSingle(portName, address, 2507)
        End Function

        ''' <summary>The host adds trim to its accumulated zero trim.</summary>
        Public Function SetZeroOffset(ByVal portName As String, ByVal address As Integer, ByVal trim As Single) As Boolean
            Return WrSingle(portName, address, 2507, trim)
        End Function

        Public Function SetSpanAdjustment(ByVal portName As String, ByVal address As Integer, ByVal adjustment As Single) As Boolean
            Return WrSingle(portName, address, 2508, adjustment)
        End Function

        Public Function StartProductionZero(ByVal portName As String, ByVal address As Integer) As Boolean
            Return WrInteger(portName, address, 2504, 1, 1)
        End Function

        Public Function StartFieldZero(ByVal portName As String, ByVal address As Integer) As Boolean
            Return WrInteger(portName, address, 2504, 1, 2)
        End Function

        Public Function StartProductionCal(ByVal portName As String, ByVal address As Integer) As Boolean
            Return WrInteger(portName, address, 2504, 1, 3)
        End Function

        Public Function StartFieldCal(ByVal portName As String, ByVal address As Integer) As Boolean
            Return WrInteger(portName, address, 2504, 1, 4)
        End Function

        Public Function GetProductionZero(ByVal portName As String, ByVal address As Integer) As Integer
            ' GetProductionZero, GetFieldZero, GetProductionCal and GetFieldCal all read parameter
            ' 2505 with no argument that differs, so each returns the same value at a given
            ' moment. Like the other Get... methods, they throw on a failed read.
            Return RdInteger(portName, address, 2505)
        End Function

        Public Function GetFieldZero(ByVal portName As String, ByVal address As Integer) As Integer
            Return RdInteger(portName, address, 2505)
        End Function

        Public Function GetProductionCal(ByVal portName As String, ByVal address As Integer) As Integer
            Return RdInteger(portName, address, 2505)
        End Function

        Public Function GetFieldCal(ByVal portName As String, ByVal address As Integer) As Integer
            Return RdInteger(portName, address, 2505)
        End Function

        Public Function GetTimeLeft(ByVal portName As String, ByVal address As Integer) As Integer
            ' One register read as signed 16-bit, so values above 32767 come back negative. If the
            ' read throws, ShowFeedback is not raised.
            Dim timeLeft As Integer = IntegerFromBytes(Rd(portName, address, 2506, 1), InputType.eInt16)
            RaiseEvent ShowFeedback(timeLeft)
            Return timeLeft
        End Function

#End Region

#Region " Pass-through to the iModule (host parameter 2000)"

        Public Function SetAByteSet(ByVal portName As String, ByVal address As Integer, ByVal register As Integer, ByVal data As Byte()) As Boolean
            ' Goes straight to ModbusClass, which returns False without sending when data has
            ' fewer than 2 bytes.
            Return theModbus.WriteRegisters(portName, address, register, data)
        End Function

        Public Function SetAnInteger(ByVal portName As String, ByVal address As Integer, ByVal register As Integer, ByVal length As Integer, ByVal value As Integer) As Boolean
            ' length 1 sends an unsigned 16-bit value and any other length a 32-bit one; a value
            ' that does not fit, such as 70000 with length 1, makes WrInteger return False without
            ' sending.
            Return WrInteger(portName, address, register, length, value)
        End Function

        Public Function GetAPTCString(ByVal portName As String, ByVal address As Integer) As String
            Dim data As Byte() = ReadPassThroughReply(portName, address)
            ' The literal "Error" is returned in place of data, so a caller cannot tell it apart
            ' from a device string with that text.
            If data Is Nothing Then Return "Error"
            Return StringFromBytes(data, 0, data.Length)
        End Function

        Public Function GetAPTCUInteger(ByVal portName As String, ByVal address As Integer) As UInteger
            Dim data As Byte() = ReadPassThroughReply(portName, address)
            ' Two data bytes are read as an unsigned 16-bit value, four as an unsigned 32-bit
            ' value; any other length, or no reply, throws.
            If data IsNot Nothing AndAlso data.Length = 2 Then Return CUInt(IntegerFromBytes(data, InputType.eUInt16))
            If data IsNot Nothing AndAlso data.Length = 4 Then Return ToUInteger(data)
            Throw New IO.IOException(GetAPrompt("FailedToReadResult"))
        End Function

        ''' <summary>Data bytes of the iModule's answer (slave 1, FC03) kept at 2000, or Nothing.</summary>
        Private Function ReadPassThroughReply(ByVal portName As String, ByVal address As Integer) As Byte()
            Try
                ' 64 registers give 128 bytes, which hold the iModule's wrapped answer: a two-byte
                ' length, most significant byte first, then the frame itself.
                Dim b As Byte() = theModbus.ReadRegisters(portName, address, 2000, 64)
                If b Is Nothing Then Return Nothing
                Dim frame As Byte() = ModbusClass.UnwrapFrame(b)
                ' A frame is slave, function code, byte count, data and two CRC bytes, so with 4
                ' data bytes frame(2) is 4 and the frame must be 9 bytes long.
                If Not ModbusClass.CheckCRC(frame) OrElse frame(0) <> 1 OrElse frame(1) <> 3 OrElse frame(2) + 5 <> frame.Length Then Return Nothing
                Return CropArray(frame, 3, frame(2))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

#End Region

#Region " Parameter helpers"

        ''' <summary>Erase, image, code, commit, status: LastError is the status, -1 on a failed transaction.</summary>
        Private Function WriteSection(ByVal portName As String, ByVal address As Integer, ByVal section As Integer, ByVal param As Integer, ByVal image As Byte(), ByVal verificationCode As UInteger) As Boolean
            ' Starts at -1 so that any failed step, or a failed status read, leaves -1 and the
            ' method returns False.
            _LastError = -1
            ' The order is fixed: choose the section at 1301, send 1 to 1303, write the image,
            ' send the verification code to 1302 as two registers, then send 2 to 1303. AndAlso
            ' stops at the first failed write and skips the rest.
            If WrInteger(portName, address, 1301, 1, section) AndAlso WrInteger(portName, address, 1303, 1, 1) AndAlso
                theModbus.WriteRegisters(portName, address, param, image) AndAlso
                WrInteger(portName, address, 1302, 2, verificationCode) AndAlso WrInteger(portName, address, 1303, 1, 2) Then
                Try
                    ' The status read goes through Rd, which throws on no answer; the empty Catch
                    ' keeps LastError at -1 in that case.
                    _LastError = RdInteger(portName, address, 1304)
                Catch ex As Exception
                End Try
            End If
            ' Only a status of 4 counts as success. A status of 3, for example, returns False with
            ' LastError left at 3 for the caller to inspect.
            Return _LastError = 4
        End Function

        Private Function Rd(ByVal portName As String, ByVal address As Integer, ByVal param As Integer, ByVal count As Integer) As Byte()
            Dim data As Byte() = theModbus.ReadRegisters(portName, address, param, count)
            ' Turning Nothing into an exception lets each Read... method drop out at its first
            ' failed parameter and report False from its Catch.
            If data Is Nothing Then Throw New IO.IOException(GetAPrompt("ScanCompleteFailCheck"))
            Return data
        End Function

        Private Function RdInteger(ByVal portName As String, ByVal address As Integer, ByVal param As Integer) As Integer
            ' One register read as unsigned 16-bit, so results range from 0 to 65535 and are never
            ' negative.
            Return IntegerFromBytes(Rd(portName, address, param, 1), InputType.eUInt16)
        End Function

        Private Function RdSingle(ByVal portName As String, ByVal address As Integer, ByVal param As Integer) As Single
            ' Two registers, so the single arrives as four bytes, most significant first, as the
            ' class summary states for single parameters.
            Return FloatFromBytes(Rd(portName, address, param, 2), InputType.eSingle)
        End Function

        Private Function RdUInteger(ByVal portName As String, ByVal address As Integer, ByVal param As Integer) As UInteger
            Return ToUInteger(Rd(portName, address, param, 2))
        End Function

        Private Shared Function ToUInteger(ByVal data As Byte()) As UInteger
            ' The Long mask widens the result before CUInt, so a negative 32-bit result such as -1
            ' becomes 4294967295 instead of making CUInt overflow.
            Return CUInt(IntegerFromBytes(data, InputType.eInt32) And &HFFFFFFFFL)
        End Function

        ''' <summary>An unsigned value of 1 or 2 registers; False on failure, never throws.</summary>
        Private Function WrInteger(ByVal portName As String, ByVal address As Integer, ByVal param As Integer, ByVal count As Integer, ByVal value As Long) As Boolean
            Try
                ' count is in registers, so count 1 gives a 2-byte buffer and count 2 gives 4
                ' bytes.
                Dim data(2 * count - 1) As Byte
                ' A negative value, or one too large for the chosen width, makes CUShort or CUInt
                ' throw; the Catch returns False and nothing is sent.
                If count = 1 Then AddUInt16ToArray(data, 0, CUShort(value)) Else AddUInt32ToArray(data, 0, CUInt(value))
                Return theModbus.WriteRegisters(portName, address, param, data)
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Function WrSingle(ByVal portName As String, ByVal address As Integer, ByVal param As Integer, ByVal value As Single) As Boolean
            ' Four bytes are two registers; unlike WrInteger and WrString there is no Try here.
            Dim data(3) As Byte
            AddFloatToArray(data, 0, value)
            Return theModbus.WriteRegisters(portName, address, param, data)
        End Function

        Private Function WrString(ByVal portName As String, ByVal address As Integer, ByVal param As Integer, ByVal value As String) As Boolean
            Try
                ' Strings always go as 16 bytes, that is 8 registers, padded by PadtheString to
                ' that length.
                Dim data(15) As Byte
                AddStringToArray(data, 0, PadtheString(value, 16))
                Return theModbus.WriteRegisters(portName, address, param, data)
            Catch ex As Exception
                Return False
            End Try
        End Function

#End Region

    End Class

End Namespace
