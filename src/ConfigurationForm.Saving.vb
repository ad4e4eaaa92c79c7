' Builds configuration blocks from the form's controls, writes them to a connected device through
' the shared gZalrinexLayer object, and fills the characterisation list from a local database.
' Each save method packs control values into a byte array in a fixed order and derives a
' verification code from it with ConstructVerificationCode. It then copies the same values into
' gZalrinexLayer properties and calls a write method that receives only the port, address and
' code. The result is read back from gZalrinexLayer.LastError, where 4 means success, and reported
' through the ShowMessage event using GetAPrompt texts. Port and address default to gPortName and
' gModbusAddress, and a successful host save resets the device and updates gModbusAddress.
Partial Public Class ConfigurationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation with No as the default button; only a Yes answer runs DoIModuleSave,
    ''' which is called without arguments so the global port and address are used.
    ''' </summary>
    Private Sub SaveIModuleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveIModuleButton.Click
        ' Check there are no obvious errors with the parameters not saved to the iModule


        If (MessageBox.Show(GetAPrompt("AreYouSure"), GetAPrompt("Save"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)) = Windows.Forms.DialogResult.Yes Then
            ' Use defaults for port and modbus address
            Call DoIModuleSave()
        Else
            ' no
        End If
    End Sub

    ''' <summary>
    ''' Packs the host configuration into a 510-byte block: four scaled levels, the scale factor,
    ''' output type, a 255 byte, two scaled limits, timeout, obscuration level, four 255 bytes, the
    ''' 32-character identification, eight 255 bytes, baud, parity, delay, Modbus address and 423
    ''' bytes of 255. These start at offsets 0, 16, 20, 21, 22, 30, 34, 38, 42, 74, 82, 83, 84, 86
    ''' and 87, so resizing or inserting a field moves every later one and changes the verification
    ''' code.
    ''' </summary>
    Private Sub DoAnalogueSave(Optional ByVal port As String = "", Optional ByVal mbAdd As Integer = 0)
        Dim arrCfgData() As Byte
        Dim arrTemp() As Byte
        Dim i As Integer
        Dim iCursor As Integer
        Dim iverificationCode As UInt32
        ' Next free index in arrCfgData; it starts at 0 and each copy loop advances it, so after
        ' every field it equals the array length.
        Dim j As Integer
        Dim iByteLen As Integer
        Dim iCharLen As Integer
        Dim l As Integer
        Dim s As Single
        Dim sChar As String
        Dim sIdstring As String
        Dim fullScaleDeflection As Single
        Dim bIRMAX As Boolean = False
        Dim fsdFactor As Single

        ' sort out port and modbus if necessary
        If port = "" Then
            ' When no port is given the address argument is ignored too, and both come from the
            ' globals.
            port = gPortName
            mbAdd = gModbusAddress
        End If
        ' check for IRMAX
        If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then
            ' The identification is trimmed and upper-cased before the comparison, so " irmax "
            ' also selects the IRMAX scaling.
            bIRMAX = True
        End If
        Try
            fullScaleDeflection = CheckForNan(Convert.ToSingle(FSDValue.Value), 0)
            fsdFactor = 0
            If bIRMAX Then
                ' Example: with IRMAX and a full scale of 100 the factor starts at 1600 / 100 =
                ' 16; otherwise it is 10000 / 100 = 100.
                fsdFactor = 1600.0F / fullScaleDeflection
            Else
                fsdFactor = 10000.0F / fullScaleDeflection
            End If
            ' The sensor range acts as a percentage: a range of 50 halves the factor, so 100
            ' becomes 50.
            fsdFactor = fsdFactor * (gZalrinexLayer.IModuleSensorRange / 100)
            ' Rounded to three decimals through Decimal and stored back as a Single, so the block
            ' and gZalrinexLayer.FSD both get the rounded value; for example, 10000 / 30 =
            ' 333.333… becomes about 333.333.
            fsdFactor = Decimal.Round(CDec(fsdFactor), 3)
            ' Probably going to see if the module is alive here, before we start with the save.  We cannot do this with function reads anymore.

            Me.Cursor = Cursors.WaitCursor
            ' Raised before packing starts; the wait cursor set above is restored in the Finally
            ' block on every path.
            RaiseEvent ShowMessage(GetAPrompt("SavingToHost"))
            ''Ambient
            sIdstring = ConfigIDValue.Text
            ' Determine length
            iCharLen = sIdstring.Length()
            ' The identification field is fixed at 32 characters: shorter text is padded with
            ' spaces and longer text is cut. For example, "ABC" gains 29 spaces, and text of
            ' exactly 32 characters passes through unchanged.
            If iCharLen < 32 Then
                While sIdstring.Length < 32
                    sIdstring &= " "
                End While
            Else
                If iCharLen = 32 Then
                Else
                    If iCharLen > 32 Then
                        sIdstring = Mid$(sIdstring, 1, 32)
                    End If
                End If
            End If

            ' Each level is converted to device units by PCToDevice with the same factor and IRMAX
            ' flag. Its four bytes from BitConverter are then appended in machine byte order.
            s = PCToDevice(Convert.ToSingle(OperationalInhibitLevelValue.Value), fsdFactor, bIRMAX)
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ' This first ReDim sizes the array to exactly four bytes (upper bound 3); every later
            ' field grows it by the length of its own byte array.
            ReDim Preserve arrCfgData(iByteLen)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ' The startup inhibit level takes bytes 4-7; the error and warning levels follow at
            ' 8-11 and 12-15.
            s = PCToDevice(Convert.ToSingle(StartupInhibitLevelValue.Value), fsdFactor, bIRMAX)
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            s = PCToDevice(Convert.ToSingle(ErrorLevelValue.Value), fsdFactor, bIRMAX)
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            s = PCToDevice(Convert.ToSingle(WarningOutputLevelValue.Value), fsdFactor, bIRMAX)
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ''FSDScaleFactor
            arrTemp = BitConverter.GetBytes(fsdFactor)
            ' The scale factor itself is written as a plain Single at bytes 16-19, without
            ' PCToDevice.
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            '' OutputType
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            ' No selection (-1) is written as 0, since a byte cannot hold -1.
            If Me.OutputTypeValue.SelectedIndex = -1 Then
                arrCfgData(j) = 0
            Else
                arrCfgData(j) = Me.OutputTypeValue.SelectedIndex
            End If
            j = j + 1
            ''DefaultAmbient
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            ' Byte 21 is always 255 and is not taken from the form.
            arrCfgData(j) = 255
            j = j + 1
            ''Limits
            s = PCToDevice(Convert.ToSingle(OutputLimitLowerValue.Value), fsdFactor, bIRMAX)
            ' The lower and upper limits use the same PCToDevice scaling as the levels, at bytes
            ' 22-25 and 26-29.
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            s = PCToDevice(Convert.ToSingle(OutputLimitUpperValue.Value), fsdFactor, bIRMAX)
            arrTemp = BitConverter.GetBytes(s)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ''Timeout
            arrTemp = BitConverter.GetBytes(Convert.ToInt32(OutputHoldTimeoutValue.Value * 60))
            ' The timeout is multiplied by 60 and stored as a 4-byte integer, so 5 gives 300;
            ' Convert.ToInt32 rounds a fractional result to the nearest integer, with halves going
            ' to the even one.
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ''Obscuration
            arrTemp = BitConverter.GetBytes(Convert.ToSingle(ObscurationWarningLevelValue.Value))
            ' Unlike the levels, the obscuration value is written without PCToDevice scaling.
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ''Alarms X 4
            For l = 0 To 3
                ' Four filler bytes of 255 at 38-41; no form value is used.
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = 255
                j = j + 1
            Next l
            ''Identification
            iCharLen = sIdstring.Length()
            ' Asc turns each character into one byte, so the 32-character string fills exactly
            ' bytes 42-73.
            For l = 1 To iCharLen
                sChar = Mid$(sIdstring, l, 1)
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = Asc(sChar)
                j = j + 1
            Next l
            ''pad out with Identification string
            For l = 0 To 7
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = 255
                j = j + 1
            Next l
            ''Baud
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            ' Same -1-to-0 rule as for the output type.
            If Me.BaudRateValue.SelectedIndex = -1 Then
                arrCfgData(j) = 0
            Else
                arrCfgData(j) = Me.BaudRateValue.SelectedIndex
            End If
            j = j + 1
            ''Parity
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            If Me.ParityValue.SelectedIndex = -1 Then
                arrCfgData(j) = 0
            Else
                arrCfgData(j) = Me.ParityValue.SelectedIndex
            End If
            j = j + 1
            ''Delay
            arrTemp = BitConverter.GetBytes(Convert.ToInt16(MessageDelayValue.Value))
            ' The delay is stored as a 2-byte Int16 at 84-85.
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ''modbus address
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            arrCfgData(j) = Me.ModbusAddressValue.Value
            j = j + 1
            ''pad out with Identification string
            For l = 0 To 420 + 2
                ' 0 To 422 runs 423 times, filling bytes 87-509 and bringing the block to 510
                ' bytes.
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = 255
                j = j + 1
            Next l


            'pad out the total length
            j = arrCfgData.GetUpperBound(0) + 1

            ' Only this code goes to WriteCData, not the block itself. The block exists to compute
            ' the code from the same form values that the gZalrinexLayer properties below receive, so
            ' a change to the layout or to a value here must be matched there.
            iverificationCode = ConstructVerificationCode(0, arrCfgData)

            ' PCToDevice runs again here on each control value instead of reusing the packed
            ' bytes, so it must return the same result for the same input.
            gZalrinexLayer.FSD = fsdFactor
            gZalrinexLayer.ModbusAddress = CInt(Me.ModbusAddressValue.Value)
            gZalrinexLayer.BaudRate = Me.BaudRateValue.SelectedIndex
            gZalrinexLayer.Parity = Me.ParityValue.SelectedIndex
            gZalrinexLayer.Delay = CInt(Me.MessageDelayValue.Value)
            gZalrinexLayer.IdentificationString = sIdstring
            gZalrinexLayer.OutputType = Me.OutputTypeValue.SelectedIndex
            gZalrinexLayer.StartupInhibitLevel = PCToDevice(Convert.ToSingle(StartupInhibitLevelValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.OperationalInhibitLevel = PCToDevice(Convert.ToSingle(OperationalInhibitLevelValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.ErrorLevel = PCToDevice(Convert.ToSingle(ErrorLevelValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.WarningOutputLevel = PCToDevice(Convert.ToSingle(WarningOutputLevelValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.OutputLimitLower = PCToDevice(Convert.ToSingle(OutputLimitLowerValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.OutputLimitUpper = PCToDevice(Convert.ToSingle(OutputLimitUpperValue.Value), fsdFactor, bIRMAX)
            gZalrinexLayer.OutputHoldTimeout = Me.OutputHoldTimeoutValue.Value * 60
            gZalrinexLayer.ObscurationWarningOutputLevel = CSng(Me.ObscurationWarningLevelValue.Value)

            ' Uses the port and address chosen at the start, not the new address from the form.
            gZalrinexLayer.WriteCData(port, mbAdd, iverificationCode)

            'in case anything's gone wrong
            s = gZalrinexLayer.LastError
            ' LastError is held in the Single s. 4 takes the success path; 0, 1, 2, 3 and 5 each
            ' add their own prompt after the general failure prompt, and any other code shows only
            ' the failure prompt.
            If s = 4 Then
                Dim ctl As Control
                Dim numericControl As RenrirenNumericUpDown
                Dim comboControl As RalvoTra.Renriren.ComboBox
                Dim deviceControl As RenrirenTextBox
                ' Visits only the direct children of tlpConfigHost; each control of the three
                ' handled types gets ApplyValue after a successful write, and any other control is
                ' skipped.
                For Each ctl In tlpConfigHost.Controls
                    numericControl = TryCast(ctl, RenrirenNumericUpDown)
                    If (numericControl IsNot Nothing) Then
                        numericControl.ApplyValue()
                    End If
                    comboControl = TryCast(ctl, RalvoTra.Renriren.ComboBox)
                    If (comboControl IsNot Nothing) Then
                        comboControl.ApplyValue()
                    End If
                    deviceControl = TryCast(ctl, RenrirenTextBox)
                    If (deviceControl IsNot Nothing) Then
                        deviceControl.ApplyValue()
                    End If
                Next
                ' write succeeded, flag for reset
                gZalrinexLayer.SetPrivateInterface(port, mbAdd, 2)
                ' The reset runs while the private-interface flag is set to 2; the flag is cleared
                ' to 0 after the wait.
                gZalrinexLayer.ResetHost(port, mbAdd)
                ' The address is read back from gZalrinexLayer because the block may have changed
                ' it; mbAdd is updated as well, so the final SetPrivateInterface call reaches the
                ' device at its new address.
                gModbusAddress = gZalrinexLayer.ModbusAddress
                mbAdd = gZalrinexLayer.ModbusAddress
                RaiseEvent ShowMessage(GetAPrompt("RestartingHost"))
                ' Refresh repaints the form before the sleep blocks the UI thread for 15 seconds.
                Me.Refresh()
                ' we need a Thread.Sleep here to ensure that the host has time to come up again
                System.Threading.Thread.Sleep(15000)
                gZalrinexLayer.SetPrivateInterface(port, mbAdd, 0)
            Else
                RaiseEvent ShowMessage(GetAPrompt("ConfigurationFailure"))
                If s = 0 Then
                    RaiseEvent ShowMessage(GetAPrompt("InvalidSection"))
                Else
                    If s = 1 Then
                        RaiseEvent ShowMessage(GetAPrompt("SectionClosed"))
                    Else
                        If s = 2 Then
                            RaiseEvent ShowMessage(GetAPrompt("Busy"))
                        Else
                            If s = 3 Then
                                RaiseEvent ShowMessage(GetAPrompt("VerificationFailure"))
                            Else
                                If s = 5 Then
                                    RaiseEvent ShowMessage(GetAPrompt("Normal"))
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception from packing, conversion or the device calls ends here with one
            ' generic prompt; the exception detail is not shown.
            RaiseEvent ShowMessage(GetAPrompt("OutputError"))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the module block from the UID read from the device, the default decimal point, the
    ''' zero-suppression index, a 16-character name, 16-character units, the calibration level, the
    ''' ambient gas level and 464 bytes of 255. As in the host save, only the verification code from
    ''' this block goes to WriteIData; the values themselves travel through gZalrinexLayer
    ''' properties.
    ''' </summary>
    Private Sub DoIModuleSave(Optional ByVal port As String = "", Optional ByVal mbAdd As Integer = 0)
        Dim arrCfgData() As Byte
        Dim arrTemp() As Byte
        Dim i As Integer
        Dim iCursor As Integer
        Dim iverificationCode As UInt32
        Dim j As Integer
        Dim iByteLen As Integer
        Dim iCharLen As Integer
        Dim l As Integer
        Dim s As Int16
        Dim iResult As Integer

        ' sort out port and modbus if necessary
        If port = "" Then
            port = gPortName
            mbAdd = gModbusAddress
        End If

        Try
            ' write the data

            RaiseEvent ShowMessage(GetAPrompt("SavingToIModule"))


            ' Need to get UID (IData 3-6) and decimal point (Idata 7) from iModule
            gZalrinexLayer.ReadIModule(gPortName, gModbusAddress)
            ' ReadIModule uses gPortName and gModbusAddress whatever port and address were passed.
            ' The number of UID bytes depends on the type of IModuleUID, because
            ' BitConverter.GetBytes picks its overload by type; the same holds for AmbientgasLevel
            ' below.
            arrTemp = BitConverter.GetBytes(gZalrinexLayer.IModuleUID)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(iByteLen)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ' Write back what we have read.....
            s = gZalrinexLayer.DefaultDecimalPointPoint
            ' The decimal point read from the device is written back unchanged; values held in the
            ' Int16 s are narrowed to a byte when stored in arrCfgData.
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            arrCfgData(j) = s
            j = j + 1
            s = Me.ZeroSuppressionValue.SelectedIndex
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
            arrCfgData(j) = s
            j = j + 1
            ' Name
            iCharLen = Me.DisplayNameValue.Text.Length()
            ' The text box itself is cut or space-padded to 16 characters, so the padded text
            ' stays in the form until the trims at the end; for example, "CO" gains 14 spaces.
            If iCharLen > 16 Then
                Me.DisplayNameValue.Text = Mid(Me.DisplayNameValue.Text, 1, 16)
            Else
                If iCharLen < 16 Then
                    For i = iCharLen + 1 To 16
                        Me.DisplayNameValue.Text &= " "
                    Next i
                End If
            End If
            iCharLen = Me.DisplayNameValue.Text.Length()
            For l = 1 To iCharLen
                s = Asc(Mid(Me.DisplayNameValue.Text, l, 1))
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = s
                j = j + 1
            Next l

            ' Units
            iCharLen = Me.DisplayUnitsValue.Text.Length()
            ' Same 16-character rule for the units text.
            If iCharLen > 16 Then
                Me.DisplayUnitsValue.Text = Mid(Me.DisplayUnitsValue.Text, 1, 16)
            Else
                If iCharLen < 16 Then
                    For i = iCharLen + 1 To 16
                        Me.DisplayUnitsValue.Text &= " "
                    Next i
                End If
            End If
            iCharLen = Me.DisplayUnitsValue.Text.Length()
            For l = 1 To iCharLen
                s = Asc(Mid(Me.DisplayUnitsValue.Text, l, 1))
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = s
                j = j + 1
            Next l
            ' The calibration level is appended as a 4-byte Single.
            arrTemp = BitConverter.GetBytes(Convert.ToSingle(Me.CalibrationLevelValue.Value))
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ' The ambient gas level comes from the device read above, not from the form.
            arrTemp = BitConverter.GetBytes(gZalrinexLayer.AmbientgasLevel)
            iCursor = arrTemp.GetLowerBound(0)
            iByteLen = arrTemp.GetUpperBound(0)
            ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + iByteLen + 1)
            For i = iCursor To iByteLen
                arrCfgData(j) = arrTemp(i)
                j = j + 1
            Next i
            ' The remainder are set to 255 instead of 0
            For l = 0 To 463
                ' 0 To 463 adds 464 filler bytes of 255.
                ReDim Preserve arrCfgData(arrCfgData.GetUpperBound(0) + 1)
                arrCfgData(j) = 255
                j = j + 1
            Next l

            'pad out the total length
            j = arrCfgData.GetUpperBound(0) + 1

            iverificationCode = ConstructVerificationCode(0, arrCfgData)

            ' now put in the module 
            gZalrinexLayer.ZeroSuppression = Me.ZeroSuppressionValue.SelectedIndex
            gZalrinexLayer.DefaultCalibrationLevel = Me.CalibrationLevelValue.Value
            gZalrinexLayer.DisplayName = Me.DisplayNameValue.Text
            gZalrinexLayer.DisplayUnits = Me.DisplayUnitsValue.Text
            gZalrinexLayer.WriteIData(port, mbAdd, iverificationCode)

            iResult = gZalrinexLayer.LastError

            ' 4 reports success; the other codes map to the same prompts as in the host save.
            If iResult = 4 Then
                RaiseEvent ShowMessage(GetAPrompt("ConfigurationSuccess"))
            Else
                RaiseEvent ShowMessage(GetAPrompt("ConfigurationFailure"))
                If iResult = 0 Then
                    RaiseEvent ShowMessage(GetAPrompt("InvalidSection"))
                Else
                    If iResult = 1 Then
                        RaiseEvent ShowMessage(GetAPrompt("SectionClosed"))
                    Else
                        If iResult = 2 Then
                            RaiseEvent ShowMessage(GetAPrompt("Busy"))
                        Else
                            If iResult = 3 Then
                                RaiseEvent ShowMessage(GetAPrompt("VerificationFailure"))
                            Else
                                If iResult = 5 Then
                                    RaiseEvent ShowMessage(GetAPrompt("Normal"))
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' LinearisationNumber is included in IModule - set it up here
            gZalrinexLayer.IModuleAlarmLevel1 = CSng(Me.Alarm1LevelValue.Value)
            ' These alarm levels are written by WriteIModule whatever LastError reported for
            ' WriteIData.
            gZalrinexLayer.IModuleAlarmLevel2 = CSng(Me.Alarm2LevelValue.Value)
            gZalrinexLayer.IModuleAlarmLevel3 = CSng(Me.Alarm3LevelValue.Value)
            gZalrinexLayer.WriteIModule(port, mbAdd)

            ' Removes the padding added above; if an exception ends the method earlier, the boxes
            ' keep their 16-character padded text.
            Me.DisplayNameValue.Text = Me.DisplayNameValue.Text.Trim(" "c)
            Me.DisplayUnitsValue.Text = Me.DisplayUnitsValue.Text.Trim(" "c)

        Catch ex As Exception
            ' Unlike the host save, the exception's own message is shown.
            RaiseEvent ShowMessage(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' With bShowMessage False the confirmation is skipped; otherwise only a No answer cancels.
    ''' DoGasSave's Boolean result is discarded.
    ''' </summary>
    Private Sub SaveGasButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal bShowMessage As Boolean = True) Handles SaveGasButton.Click
        ' Check there are no obvious errors with the parameters not saved to the gas

        Dim OK As Boolean = True
        If bShowMessage Then
            If (MessageBox.Show(GetAPrompt("AreYouSure"), GetAPrompt("Save"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)) = Windows.Forms.DialogResult.No Then
                OK = False
            End If
        End If

        If OK Then
            ' Use defaults for port and modbus address
            Call DoGasSave()
        Else
            ' no
        End If
    End Sub

    ''' <summary>
    ''' Runs WriteToIModule only if LoadIModuleShape returns True. It returns False when the load
    ''' fails and WriteToIModule's result otherwise, and bShowMsg both suppresses the error box and
    ''' is passed on.
    ''' </summary>
    Private Function DoGasSave(Optional ByVal portname As String = "", Optional ByVal mbadd As Integer = 0, Optional ByVal bShowMsg As Boolean = True) As Boolean
        Dim OK As Boolean = True

        ' sort out port and modbus if necessary
        If portname = "" Then
            portname = gPortName
            mbadd = gModbusAddress
        End If

        Me.Cursor = Cursors.WaitCursor
        RaiseEvent ShowMessage(GetAPrompt("LoadingData"))

        ' loading the values to the iModule
        If LoadIModuleShape() Then


            OK = WriteToIModule(portname, mbadd, bShowMsg)

        Else
            OK = False
            If bShowMsg Then
                MsgBox(GetAPrompt("LoadGasFail"), MsgBoxStyle.OkOnly, GetAPrompt("Error"))
            End If

        End If


        ' There is no Try here, so this reset is reached only when both calls return normally.
        Me.Cursor = Cursors.Default

        Return OK
    End Function

    ''' <summary>
    ''' Fills CharacterisationList with the distinct InstrumentName values and selects the first;
    ''' returns True only when the query yields at least one row.
    ''' </summary>
    Private Function InitialiseCompensations() As Boolean
        ' initialise the compensation listbox
        Dim oDP As DataProvider = New DataProvider()
        Dim bSuccess As Boolean = False
        Dim sSQL As String = String.Empty
        Dim rs As ADODB.Recordset = New ADODB.Recordset()
        Dim found As Boolean = False

        Try
            ' If the configured connection string fails, a fixed local database connection string
            ' is tried next.
            bSuccess = oDP.ConnectLocal(Me.DatabaseConnectionString)

            ' Temp measure to stop crash
            If bSuccess = False Then
                bSuccess = oDP.ConnectLocal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ProgramData\Renriren\Detectors PC\1.0.0.6\Database\ZalrinexLinearisationsProdRelease.mdb;")
            End If

            If bSuccess Then
                sSQL = "SELECT DISTINCT InstrumentName FROM Instrument"
                rs = oDP.DataSetRead(sSQL)
                If (rs IsNot Nothing) Then
                    If rs.RecordCount > 0 Then
                        rs.MoveFirst()
                        ' The list is cleared only once rows are known to exist, so a null or
                        ' empty result leaves the previous items in place.
                        Me.CharacterisationList.Items.Clear()
                        ' Do…Loop Until runs the body before testing EOF, which works here because
                        ' RecordCount > 0 guarantees a current row after MoveFirst.
                        Do
                            ' Get the data from the fields in the table
                            Me.CharacterisationList.Items.Add(rs.Fields("InstrumentName").Value)
                            found = True
                            rs.MoveNext()
                        Loop Until rs.EOF
                        bSuccess = True
                    Else
                        bSuccess = False
                    End If
                Else
                    bSuccess = False
                End If
            Else
                ' Shown only when both connection attempts fail; bSuccess stays False.
                MsgBox(GetAPrompt("CannotFindDatabase"))
            End If
        Catch ex As Exception
            ' Shows the message and stack trace, and the method then returns False.
            MsgBox(ex.Message & ControlChars.CrLf & ControlChars.CrLf & ex.StackTrace)
            bSuccess = False
        Finally
            ' found is set only after an item is added, so index 0 is never selected on an empty
            ' list; Disconnect runs on every path, even after a failed connect.
            If found Then
                Me.CharacterisationList.SelectedIndex = 0
            End If
            oDP.Disconnect()
        End Try
        Return bSuccess
    End Function

End Class
