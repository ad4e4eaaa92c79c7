' Reads an instrument's stored configuration from the local database into the form's
' aLinearisation object, and exchanges strings with a connected module through gZalrinexLayer.
' LoadIModuleShape opens the database and runs one joined query keyed on the name shown in
' CharacterisationList. It copies the last matching row into a new Linearisation and disconnects
' before reporting whether that worked. ReadIModString sends a read request built by
' CommonFunctions and then collects the reply text. WriteIModString turns a padded string into
' bytes, sends them, and appends the same bytes to a verification buffer owned by the caller; each
' port exchange is tried at most twice.
Option Strict On

Partial Public Class ConfigurationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a connection opened, the query returned at least one row, and every
    ''' field lookup and conversion finished. Any exception, such as a missing column name, a DBNull
    ''' value or an out-of-range number, ends in the Catch and returns False.
    ''' </summary>
    Private Function LoadIModuleShape() As Boolean
        'Loads the IModule from the database
        Dim localDataLayer As New DataProvider
        Dim connected As Boolean = False
        Dim queryString As String = String.Empty
        Dim resultSet As New ADODB.Recordset
        Dim CharacterisationListChanged As Boolean = False

        Try
            ' The configured connection string is tried first. The fixed Jet 4.0 database file is
            ' tried only if ConnectLocal reports failure; if both fail, the query block is skipped
            ' and False is returned.
            connected = localDataLayer.ConnectLocal(DatabaseConnectionString)
            If connected = False Then
                connected = localDataLayer.ConnectLocal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ProgramData\Renriren\Detectors PC\1.0.0.6\Database\ZalrinexLinearisationsProdRelease.mdb;")
            End If

            If connected Then
                If connected Then
                    ' SELECT * over all five joined tables returns CompensationID from both
                    ' Compensation and Instrument, so the compensation check further down names
                    ' the Instrument copy explicitly.
                    queryString = "SELECT Instrument.*, Characterisation.*, DefaultZalrinex.*, Compensation.*, Linearisation.*"
                    ' Every join is INNER, so a row comes back only when the instrument's
                    ' CompensationID, CharacterisationKey and LinearisationKey, and its
                    ' characterisation's DefaultName, each match a row in the related table. An
                    ' instrument missing any of these yields no row, and the method returns False.
                    queryString = queryString & " FROM (((Compensation INNER JOIN Instrument ON Compensation.CompensationID = Instrument.CompensationID) INNER JOIN Characterisation ON Instrument.CharacterisationKey = Characterisation.CharacterisationID) INNER JOIN DefaultZalrinex ON Characterisation.DefaultName = DefaultZalrinex.DefaultID) INNER JOIN Linearisation ON Instrument.LinearisationKey = Linearisation.LinearisationID"
                    ' Single quotes in the selected name are doubled so the literal stays intact;
                    ' for example, ab'c becomes 'ab''c' in the WHERE clause.
                    queryString = queryString & " WHERE Instrument.InstrumentName = '" & Replace(Me.CharacterisationList.Text, "'", "''") & "'"
                    resultSet = localDataLayer.DataSetRead(queryString)

                    ' A Nothing result from DataSetRead is treated as failure, the same as an
                    ' empty result.
                    If Not resultSet Is Nothing Then
                        If resultSet.RecordCount > 0 Then
                            ' MoveLast positions on the final row, so if several instruments share
                            ' the name, the last one returned is used. A RecordCount of -1, which
                            ' ADO reports when it cannot count rows, also fails the test above and
                            ' is treated as no data.
                            resultSet.MoveLast()
                            ' The form-level aLinearisation is replaced before any field is read.
                            ' If a conversion throws partway, it holds a new object with only the
                            ' fields read so far, while the method returns False.
                            aLinearisation = New Linearisation()
                            With aLinearisation
                                ' Each value goes through an explicit conversion because Option
                                ' Strict is on. A DBNull column makes the conversion throw, and a
                                ' value outside the target range (0 to 65535 for CUShort) raises
                                ' an overflow; both end in the Catch.
                                .ModuleSubType = CUShort(resultSet.Fields("ModuleSubType").Value)
                                .ModuleDescription = CStr(resultSet.Fields("ModuleDescription").Value)
                                .ProdConfigRevision = CUShort(resultSet.Fields("ProdConfigRevision").Value)
                                .OffCurrent = CUShort(resultSet.Fields("OffCurrent").Value)
                                .OnCurrent = CUShort(resultSet.Fields("OnCurrent").Value)
                                .Parity = CUShort(resultSet.Fields("Parity").Value)
                                .BaudRate = CUShort(resultSet.Fields("BaudRate").Value)
                                .ADCRefVoltage = CSng(resultSet.Fields("ADCRefVoltage").Value)
                                .ProcessorVCCHigh = CUShort(resultSet.Fields("ProcessorVccHigh").Value)
                                .ProcessorVCCLow = CUShort(resultSet.Fields("ProcessorVccLow").Value)
                                .PowerControl = CUShort(resultSet.Fields("PowerControl").Value)
                                ' Several columns are read under names that differ from the
                                ' property they fill: TransferedCompleteTime, MessageDelay,
                                ' NominalLife, LinearisationName, and the Compensation columns
                                ' that feed the Concentration properties. A rename on either side
                                ' must be matched here.
                                .TransferredConfigCompleteTime = CUShort(resultSet.Fields("TransferedCompleteTime").Value)
                                .ModbusMessageTurnaroudDelay = CUShort(resultSet.Fields("MessageDelay").Value)

                                ' A CharacterisationKey of zero skips every characterisation
                                ' field, including the default-set block nested inside it. Those
                                ' properties are then left as a new Linearisation sets them.
                                If CInt(resultSet.Fields("CharacterisationKey").Value) <> 0 Then
                                    .ModuleType = CUShort(resultSet.Fields("ModuleType").Value)
                                    .UniqueModuleType = CUInt(resultSet.Fields("UniqueModuleType").Value)
                                    .CharacterisationConfigVersion = CUShort(resultSet.Fields("ConfigurationVersion").Value)
                                    .ColdStartTime = CUShort(resultSet.Fields("ColdstartTime").Value)
                                    .WarmStartTime = CUShort(resultSet.Fields("WarmStartTime").Value)
                                    .UpdateTime = CSng(resultSet.Fields("UpdateTime").Value)
                                    .DampingLevel = CUShort(resultSet.Fields("DampingLevel").Value)
                                    ' Temperature limits use CShort, so a negative limit such as
                                    ' -20 is accepted, where CUShort would overflow and fail the
                                    ' whole load.
                                    .TempHighLimit = CShort(resultSet.Fields("TemperatureHighLimit").Value)
                                    .TempLowLimit = CShort(resultSet.Fields("TemperatureLowLimit").Value)
                                    .NominalLifeInMonths = CUShort(resultSet.Fields("NominalLife").Value)
                                    .ObscurationFaultLevel = CSng(resultSet.Fields("ObscurationFaultLevel").Value)
                                    .SpanFaultLevel = CSng(resultSet.Fields("SpanFaultLevel").Value)
                                    .ZeroDisabled = CUShort(resultSet.Fields("ZeroDisabled").Value)
                                    .ZeroFaultLevel = CSng(resultSet.Fields("ZeroFaultLevel").Value)

                                    ' The default-level fields below are read only when the
                                    ' Characterisation table's DefaultName link is non-zero, and
                                    ' only inside the characterisation branch.
                                    If CInt(resultSet.Fields("Characterisation.DefaultName").Value) <> 0 Then
                                        .BumpCalLevel = CSng(resultSet.Fields("BumpCalLevel").Value)
                                        ' Each AlarmN column fills the matching AlarmOne, AlarmTwo
                                        ' or AlarmThree property. The order of these assignments
                                        ' has no effect on the result.
                                        .AlarmOneLevel = CSng(resultSet.Fields("Alarm1Level").Value)
                                        .AlarmOneType = CUShort(resultSet.Fields("Alarm1Type").Value)
                                        .AlarmThreeLevel = CSng(resultSet.Fields("Alarm3Level").Value)
                                        .AlarmThreeType = CUShort(resultSet.Fields("Alarm3Type").Value)
                                        .AlarmTwoLevel = CSng(resultSet.Fields("Alarm2Level").Value)
                                        .AlarmTwoType = CUShort(resultSet.Fields("Alarm2Type").Value)
                                        .DisplayDecimalPoint = CUShort(resultSet.Fields("DisplayDecimalPoint").Value)
                                        .ZeroSuppression = CUShort(resultSet.Fields("ZeroSuppression").Value)
                                        .DisplayName = CStr(resultSet.Fields("DisplayName").Value)
                                        .DisplayUnits = CStr(resultSet.Fields("DisplayUnits").Value)
                                        .BumpTestPassHighLevel = CSng(resultSet.Fields("BumpTestPassHighLevel").Value)
                                        .BumpTestPassLowLevel = CSng(resultSet.Fields("BumpTestPassLowLevel").Value)
                                        .DefaultCalibrationLevel = CSng(resultSet.Fields("DefaultCalibrationLevel").Value)
                                        .STWAAlarmLevel = CSng(resultSet.Fields("STWAAlarmLevel").Value)
                                        .LTWAAlarmLevel = CSng(resultSet.Fields("LTWAAlarmLevel").Value)
                                        .AutoZeroSpan = CSng(resultSet.Fields("AutoZeroSpan").Value)
                                        .AmbientGasLevel = CSng(resultSet.Fields("AmbientGasLevel").Value)
                                        .PellistorSaverLevel = CSng(resultSet.Fields("PellistorSaverLevel").Value)
                                        .STWATime = CUShort(resultSet.Fields("STWATime").Value)
                                    End If



                                End If

                                ' The compensation table is copied only when the instrument's own
                                ' CompensationID is non-zero.
                                If CInt(resultSet.Fields("Instrument.CompensationID").Value) <> 0 Then
                                    .TableIssue = CUShort(resultSet.Fields("TableIssue").Value)
                                    ' NumberOfPoints is stored but does not limit reading: all ten
                                    ' temperature points are converted every time. Unused points
                                    ' must therefore still hold values that fit a Short.
                                    .NoTemperaturePoints = CUShort(resultSet.Fields("NumberOfPoints").Value)
                                    .TemperaturePoint1 = CShort(resultSet.Fields("TemperaturePoint1").Value)
                                    .TemperaturePoint2 = CShort(resultSet.Fields("TemperaturePoint2").Value)
                                    .TemperaturePoint3 = CShort(resultSet.Fields("TemperaturePoint3").Value)
                                    .TemperaturePoint4 = CShort(resultSet.Fields("TemperaturePoint4").Value)
                                    .TemperaturePoint5 = CShort(resultSet.Fields("TemperaturePoint5").Value)
                                    .TemperaturePoint6 = CShort(resultSet.Fields("TemperaturePoint6").Value)
                                    .TemperaturePoint7 = CShort(resultSet.Fields("TemperaturePoint7").Value)
                                    .TemperaturePoint8 = CShort(resultSet.Fields("TemperaturePoint8").Value)
                                    .TemperaturePoint9 = CShort(resultSet.Fields("TemperaturePoint9").Value)
                                    .TemperaturePoint10 = CShort(resultSet.Fields("TemperaturePoint10").Value)
                                    ' NumberOfCompensations likewise does not limit reading. All
                                    ' five groups of ten Compensation values are copied, 5 × 10 =
                                    ' 50 singles, each into the Concentration property with the
                                    ' same two indices.
                                    .NoGasConcentrations = CUShort(resultSet.Fields("NumberOfCompensations").Value)
                                    .Concentration1Temperature1 = CSng(resultSet.Fields("Compensation1Temperature1").Value)
                                    .Concentration1Temperature2 = CSng(resultSet.Fields("Compensation1Temperature2").Value)
                                    .Concentration1Temperature3 = CSng(resultSet.Fields("Compensation1Temperature3").Value)
                                    .Concentration1Temperature4 = CSng(resultSet.Fields("Compensation1Temperature4").Value)
                                    .Concentration1Temperature5 = CSng(resultSet.Fields("Compensation1Temperature5").Value)
                                    .Concentration1Temperature6 = CSng(resultSet.Fields("Compensation1Temperature6").Value)
                                    .Concentration1Temperature7 = CSng(resultSet.Fields("Compensation1Temperature7").Value)
                                    .Concentration1Temperature8 = CSng(resultSet.Fields("Compensation1Temperature8").Value)
                                    .Concentration1Temperature9 = CSng(resultSet.Fields("Compensation1Temperature9").Value)
                                    .Concentration1Temperature10 = CSng(resultSet.Fields("Compensation1Temperature10").Value)
                                    .Concentration2Temperature1 = CSng(resultSet.Fields("Compensation2Temperature1").Value)
                                    .Concentration2Temperature2 = CSng(resultSet.Fields("Compensation2Temperature2").Value)
                                    .Concentration2Temperature3 = CSng(resultSet.Fields("Compensation2Temperature3").Value)
                                    .Concentration2Temperature4 = CSng(resultSet.Fields("Compensation2Temperature4").Value)
                                    .Concentration2Temperature5 = CSng(resultSet.Fields("Compensation2Temperature5").Value)
                                    .Concentration2Temperature6 = CSng(resultSet.Fields("Compensation2Temperature6").Value)
                                    .Concentration2Temperature7 = CSng(resultSet.Fields("Compensation2Temperature7").Value)
                                    .Concentration2Temperature8 = CSng(resultSet.Fields("Compensation2Temperature8").Value)
                                    .Concentration2Temperature9 = CSng(resultSet.Fields("Compensation2Temperature9").Value)
                                    .Concentration2Temperature10 = CSng(resultSet.Fields("Compensation2Temperature10").Value)
                                    .Concentration3Temperature1 = CSng(resultSet.Fields("Compensation3Temperature1").Value)
                                    .Concentration3Temperature2 = CSng(resultSet.Fields("Compensation3Temperature2").Value)
                                    .Concentration3Temperature3 = CSng(resultSet.Fields("Compensation3Temperature3").Value)
                                    .Concentration3Temperature4 = CSng(resultSet.Fields("Compensation3Temperature4").Value)
                                    .Concentration3Temperature5 = CSng(resultSet.Fields("Compensation3Temperature5").Value)
                                    .Concentration3Temperature6 = CSng(resultSet.Fields("Compensation3Temperature6").Value)
                                    .Concentration3Temperature7 = CSng(resultSet.Fields("Compensation3Temperature7").Value)
                                    .Concentration3Temperature8 = CSng(resultSet.Fields("Compensation3Temperature8").Value)
                                    .Concentration3Temperature9 = CSng(resultSet.Fields("Compensation3Temperature9").Value)
                                    .Concentration3Temperature10 = CSng(resultSet.Fields("Compensation3Temperature10").Value)
                                    .Concentration4Temperature1 = CSng(resultSet.Fields("Compensation4Temperature1").Value)
                                    .Concentration4Temperature2 = CSng(resultSet.Fields("Compensation4Temperature2").Value)
                                    .Concentration4Temperature3 = CSng(resultSet.Fields("Compensation4Temperature3").Value)
                                    .Concentration4Temperature4 = CSng(resultSet.Fields("Compensation4Temperature4").Value)
                                    .Concentration4Temperature5 = CSng(resultSet.Fields("Compensation4Temperature5").Value)
                                    .Concentration4Temperature6 = CSng(resultSet.Fields("Compensation4Temperature6").Value)
                                    .Concentration4Temperature7 = CSng(resultSet.Fields("Compensation4Temperature7").Value)
                                    .Concentration4Temperature8 = CSng(resultSet.Fields("Compensation4Temperature8").Value)
                                    .Concentration4Temperature9 = CSng(resultSet.Fields("Compensation4Temperature9").Value)
                                    .Concentration4Temperature10 = CSng(resultSet.Fields("Compensation4Temperature10").Value)
                                    .Concentration5Temperature1 = CSng(resultSet.Fields("Compensation5Temperature1").Value)
                                    .Concentration5Temperature2 = CSng(resultSet.Fields("Compensation5Temperature2").Value)
                                    .Concentration5Temperature3 = CSng(resultSet.Fields("Compensation5Temperature3").Value)
                                    .Concentration5Temperature4 = CSng(resultSet.Fields("Compensation5Temperature4").Value)
                                    .Concentration5Temperature5 = CSng(resultSet.Fields("Compensation5Temperature5").Value)
                                    .Concentration5Temperature6 = CSng(resultSet.Fields("Compensation5Temperature6").Value)
                                    .Concentration5Temperature7 = CSng(resultSet.Fields("Compensation5Temperature7").Value)
                                    .Concentration5Temperature8 = CSng(resultSet.Fields("Compensation5Temperature8").Value)
                                    .Concentration5Temperature9 = CSng(resultSet.Fields("Compensation5Temperature9").Value)
                                    .Concentration5Temperature10 = CSng(resultSet.Fields("Compensation5Temperature10").Value)
                                    ' UseIdealGasLaw is the only field converted with CInt. If the
                                    ' column is a Boolean, True arrives as -1 and False as 0.
                                    .UseIdealGasLaw = CInt(resultSet.Fields("UseIdealGasLaw").Value)
                                End If


                                ' The linearisation curve and its identifying data are copied only
                                ' when the instrument's LinearisationKey is non-zero.
                                If CInt(resultSet.Fields("LinearisationKey").Value) <> 0 Then
                                    .IdentifyingName = CStr(resultSet.Fields("LinearisationName").Value)
                                    .IdentifyingUnits = CStr(resultSet.Fields("IdentifyingUnits").Value)
                                    .IdentifyingVersion = CUShort(resultSet.Fields("IdentifyingVersion").Value)
                                    .Range = CSng(resultSet.Fields("Range").Value)
                                    .IdealGain = CSng(resultSet.Fields("IdealGain").Value)
                                    .FieldCalLowerLimit = CSng(resultSet.Fields("FieldCalLowerLimit").Value)
                                    .FieldCalUpperLimit = CSng(resultSet.Fields("FieldCalUpperLimit").Value)
                                    .ProdCalLowerLimit = CSng(resultSet.Fields("ProdCalLowerLimit").Value)
                                    .ProdCalUpperLimit = CSng(resultSet.Fields("ProdCalUpperLimit").Value)
                                    .ZeroShiftFraction = CSng(resultSet.Fields("ZeroShiftFraction").Value)
                                    .DefaultCalLevel = CSng(resultSet.Fields("DefaultCalLevel").Value)
                                    ' NumberOfLinearizationPoints is stored alongside the points
                                    ' but is not used to limit reading. All 20 actual and 20
                                    ' apparent points, 40 values in total, are always converted.
                                    .NoLinearizationPoints = CUShort(resultSet.Fields("NumberOfLinearizationPoints").Value)
                                    .ActualGasPoint1 = CSng(resultSet.Fields("ActualGasPoint1").Value)
                                    .ActualGasPoint2 = CSng(resultSet.Fields("ActualGasPoint2").Value)
                                    .ActualGasPoint3 = CSng(resultSet.Fields("ActualGasPoint3").Value)
                                    .ActualGasPoint4 = CSng(resultSet.Fields("ActualGasPoint4").Value)
                                    .ActualGasPoint5 = CSng(resultSet.Fields("ActualGasPoint5").Value)
                                    .ActualGasPoint6 = CSng(resultSet.Fields("ActualGasPoint6").Value)
                                    .ActualGasPoint7 = CSng(resultSet.Fields("ActualGasPoint7").Value)
                                    .ActualGasPoint8 = CSng(resultSet.Fields("ActualGasPoint8").Value)
                                    .ActualGasPoint9 = CSng(resultSet.Fields("ActualGasPoint9").Value)
                                    .ActualGasPoint10 = CSng(resultSet.Fields("ActualGasPoint10").Value)
                                    .ActualGasPoint11 = CSng(resultSet.Fields("ActualGasPoint11").Value)
                                    .ActualGasPoint12 = CSng(resultSet.Fields("ActualGasPoint12").Value)
                                    .ActualGasPoint13 = CSng(resultSet.Fields("ActualGasPoint13").Value)
                                    .ActualGasPoint14 = CSng(resultSet.Fields("ActualGasPoint14").Value)
                                    .ActualGasPoint15 = CSng(resultSet.Fields("ActualGasPoint15").Value)
                                    .ActualGasPoint16 = CSng(resultSet.Fields("ActualGasPoint16").Value)
                                    .ActualGasPoint17 = CSng(resultSet.Fields("ActualGasPoint17").Value)
                                    .ActualGasPoint18 = CSng(resultSet.Fields("ActualGasPoint18").Value)
                                    .ActualGasPoint19 = CSng(resultSet.Fields("ActualGasPoint19").Value)
                                    .ActualGasPoint20 = CSng(resultSet.Fields("ActualGasPoint20").Value)
                                    .ApparentGasPoint1 = CSng(resultSet.Fields("ApparentGasPoint1").Value)
                                    .ApparentGasPoint2 = CSng(resultSet.Fields("ApparentGasPoint2").Value)
                                    .ApparentGasPoint3 = CSng(resultSet.Fields("ApparentGasPoint3").Value)
                                    .ApparentGasPoint4 = CSng(resultSet.Fields("ApparentGasPoint4").Value)
                                    .ApparentGasPoint5 = CSng(resultSet.Fields("ApparentGasPoint5").Value)
                                    .ApparentGasPoint6 = CSng(resultSet.Fields("ApparentGasPoint6").Value)
                                    .ApparentGasPoint7 = CSng(resultSet.Fields("ApparentGasPoint7").Value)
                                    .ApparentGasPoint8 = CSng(resultSet.Fields("ApparentGasPoint8").Value)
                                    .ApparentGasPoint9 = CSng(resultSet.Fields("ApparentGasPoint9").Value)
                                    .ApparentGasPoint10 = CSng(resultSet.Fields("ApparentGasPoint10").Value)
                                    .ApparentGasPoint11 = CSng(resultSet.Fields("ApparentGasPoint11").Value)
                                    .ApparentGasPoint12 = CSng(resultSet.Fields("ApparentGasPoint12").Value)
                                    .ApparentGasPoint13 = CSng(resultSet.Fields("ApparentGasPoint13").Value)
                                    .ApparentGasPoint14 = CSng(resultSet.Fields("ApparentGasPoint14").Value)
                                    .ApparentGasPoint15 = CSng(resultSet.Fields("ApparentGasPoint15").Value)
                                    .ApparentGasPoint16 = CSng(resultSet.Fields("ApparentGasPoint16").Value)
                                    .ApparentGasPoint17 = CSng(resultSet.Fields("ApparentGasPoint17").Value)
                                    .ApparentGasPoint18 = CSng(resultSet.Fields("ApparentGasPoint18").Value)
                                    .ApparentGasPoint19 = CSng(resultSet.Fields("ApparentGasPoint19").Value)
                                    .ApparentGasPoint20 = CSng(resultSet.Fields("ApparentGasPoint20").Value)
                                End If

                            End With
                        Else
                            ' Reached when the query matched no rows, or when the row count is
                            ' unknown.
                            connected = False
                        End If
                    Else
                        connected = False
                    End If
                Else
                    connected = False
                End If
            End If

        Catch ex As Exception
            ' The exception is discarded, so callers see only False and cannot tell a connection
            ' failure from a bad field value.
            connected = False
        Finally
            If CharacterisationListChanged = True Then
                Me.CharacterisationList.SelectedIndex = 0
            End If
            ' Disconnect runs on every path, including when neither connection attempt succeeded
            ' and when a conversion threw midway through the row.
            localDataLayer.Disconnect()
        End Try
        Return connected
    End Function

    ''' <summary>
    ''' Returns the module's reply text for the given address and length. It returns the literal
    ''' "Error" if no send succeeded or if both reads failed. The declared type is Object, but every
    ''' path returns a String.
    ''' </summary>
    Private Function ReadIModString(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer) As Object
        'Reads a string from the IModule
        Dim success As Boolean = False
        ' "Error" is the sentinel that the read loop tests for, and it is what the caller receives
        ' when the request could not be sent at all.
        Dim zalrinexResponse As String = "Error"
        Dim tries As Integer
        Dim requestMessage() As Byte

        ' The request is rebuilt on each attempt, with the same 2000 argument that WriteIModString
        ' passes. The loop ends after the first successful send or after two attempts, whichever
        ' comes first.
        Do
            requestMessage = CommonFunctions.CreateReadMessageWrap(1, address, length)
            success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, requestMessage)
            tries += 1
        Loop While ((tries < 2) And (success = False))

        If success = True Then
            ' Resetting tries gives the read phase its own two attempts. Without the reset, the
            ' count left by the send phase (1 or 2) would allow at most one read.
            tries = 0
            ' The reply is read at most twice, matching the send attempts above. It stops early
            ' once the module answers with text that is neither "Error" nor blank.
            Do
                zalrinexResponse = gZalrinexLayer.GetAPTCString(portname, mbadd)
                tries += 1
            Loop While ((tries < 2) And (zalrinexResponse = "Error" Or Len(Trim$(LTrim$(zalrinexResponse))) = 0))
        End If
        ' If the second read still returns "Error" or blank text, that value is returned as it is,
        ' so a caller can receive a blank string as well as the sentinel.
        Return zalrinexResponse
    End Function

    ''' <summary>
    ''' Sends aString, padded to length * 2 characters, to the given address and returns whether the
    ''' send succeeded. Each byte sent is also appended to VerificationCode starting at
    ''' AddedCounter, which is advanced past them. Consecutive calls therefore build one continuous
    ''' buffer of everything written.
    ''' </summary>
    Private Function WriteIModString(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal aString As String, ByRef VerificationCode As Byte(), ByRef AddedCounter As Integer) As Boolean
        'Writes a string to the IModule
        Dim cVal As Short = 0
        Dim message() As Byte
        Dim success As Boolean = False
        Dim passedString() As Byte = Nothing

        ' The string is padded before conversion, so the number of bytes sent and appended is the
        ' padded length, not the length of the text passed in.
        aString = CommonFunctions.PadtheString(aString, length * 2)

        For loopIndex = 1 To aString.Length
            ' Asc gives the character code for the current code page. CByte throws for any code
            ' outside 0 to 255; with no Try here, that exception reaches the caller after earlier
            ' bytes have already been appended.
            cVal = CShort(Asc(CChar(Mid$(aString, loopIndex, 1))))
            ' ReDim Preserve sets the upper bound to exactly AddedCounter and also works when
            ' VerificationCode is Nothing. For example, with AddedCounter 0 and length 4, the
            ' eight bytes land at indices 0 to 7 and AddedCounter ends at 8. A following call with
            ' length 2 fills indices 8 to 11.
            ReDim Preserve VerificationCode(AddedCounter)
            VerificationCode(AddedCounter) = CByte(cVal)

            ' passedString holds only this call's bytes, starting at index 0, and is what gets
            ' sent. VerificationCode, by contrast, carries bytes from earlier calls.
            ReDim Preserve passedString(loopIndex - 1)
            passedString(loopIndex - 1) = CByte(cVal)

            AddedCounter += 1

        Next loopIndex

        ' The unpadded length is passed to the builder, while passedString holds length * 2 bytes.
        message = CommonFunctions.CreateWriteMessageWrap(passedString, 1, address, length)
        success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, message)
        ' A single retry with a rebuilt message is made, and the second attempt's result is the
        ' one returned.
        If success = False Then
            message = CommonFunctions.CreateWriteMessageWrap(passedString, 1, address, length)
            success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, message)
        End If

        ' The verification bytes have already been appended whether or not the send succeeded. A
        ' caller that retries after False would append them a second time unless it restores
        ' AddedCounter first.
        Return success
    End Function

End Class
