' Runs the zero, span and trim calibration steps of CalibrationForm against the device reached
' through gZalrinexLayer at gPortName and gModbusAddress, and shows the outcome through the
' ShowMessage event and message boxes. Button handlers read the form's numeric inputs, work out an
' offset or output level, and write it to the device. Zero calibration is a wizard driven by
' ZeroScreenPosition, where each NextZero click moves one step. Its second step starts the zero,
' polls until the status is no longer busy, and on a pass stores the time and user in device
' registers through WriteIModUInt32 and WriteIModString. Span uses two clicks keyed on
' SpanPosition, and the cancel handlers bring back the live view and write inhibit state 1.
Imports System.Threading

Partial Public Class CalibrationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a text label for the device's reported Aout state. The label comes from the first
    ''' read that is neither 0 nor 4, and any exception while reading gives "Unknown Aout State".
    ''' </summary>
    Private Function CheckZalrinexAoutState(ByVal StateToCheckFor As Integer) As String
        Dim rtn As String
        Dim result As Int64 = 0
        Dim statestring As String = String.Empty
        Try
            result = gZalrinexLayer.getInHibitState(gPortName, gModbusAddress)
            ' Re-reads every 100 ms for as long as the device reports 0 or 4. The method returns
            ' only after some other value arrives or a read throws, and the UI thread blocks while
            ' it waits.
            Do While result = 0 OrElse result = 4
                Thread.Sleep(100)
                result = gZalrinexLayer.getInHibitState(gPortName, gModbusAddress)
            Loop

            ' Only 1, 2 and 3 get their own label. Every other value, negative ones included,
            ' falls to Case Else.
            Select Case result

                Case 1
                    statestring = "Aout OK State"
                Case 2
                    statestring = "Aout State Inhibit"
                Case 3
                    statestring = "Aout State Manual"
                Case Else
                    statestring = "Unknown Aout State"

            End Select
        Catch ex As Exception
            statestring = "Unknown Aout State"
        Finally
            rtn = statestring
        End Try

        Return rtn

    End Function

#Region "Variables"

#End Region


#Region "Calibration"

    ''' <summary>
    ''' Hides the four calibration wizard pages by undocking them, disabling them and moving them
    ''' far to the left of any visible area.
    ''' </summary>
    Private Sub MoveCalOffScreen()
        Dim thepos As New Point
        Try

            thepos.X = -20000
            thepos.Y = 0
            ' Dock must be None before the Location assignment, because a docked control's
            ' position comes from its Dock setting and not from Location.
            CalWizard1.Dock = System.Windows.Forms.DockStyle.None
            CalWizard1.Enabled = False
            CalWizard1.Location = thepos
            CalWizard2.Dock = System.Windows.Forms.DockStyle.None
            CalWizard2.Enabled = False
            CalWizard2.Location = thepos
            calWizard3.Dock = System.Windows.Forms.DockStyle.None
            calWizard3.Enabled = False
            calWizard3.Location = thepos
            CalWizard4.Dock = System.Windows.Forms.DockStyle.None
            CalWizard4.Enabled = False
            CalWizard4.Location = thepos
        Catch ex As Exception

        End Try
    End Sub

#Region "Select tab"

    ''' <summary>
    ''' CheckStateChanged fires on every change to the check state, including changes made from
    ''' code, so setting InHibitState.Checked programmatically also writes to the device.
    ''' </summary>
    Private Sub InHibitState_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InHibitState.CheckStateChanged
        Try

            'Write to detector message
            If InHibitState.Checked Then
                ' Checked writes 2, which CheckZalrinexAoutState reports as inhibit; unchecked here
                ' writes 1, as CheckBox1 does.
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 2)
            Else
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Cal Wizard"
    ''' <summary>
    ''' Works out how far the analogue output is from its target, adds that to the device's current
    ''' zero offset, and writes the new trim only if the accumulated total stays within ±3.
    ''' </summary>
    Private Sub PerformTrimButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformTrimButton.Click
        Dim BaseTrim As Single = 0.0
        Dim NewTrim As Single = 0.0
        Dim AccumulatedTrim As Single
        Try
            Me.Cursor = Cursors.WaitCursor
            RaiseEvent ShowMessage(GetAPrompt("ZeroSpan"))
            ' Targets differ by device type: 4 for the matched Identification and 0 otherwise. For
            ' example, an entered value of 4.5 gives NewTrim = 4 - 4.5 = -0.5 on the matched
            ' device, or -4.5 on others.
            If gZalrinexLayer.Identification = "IRmax" Then
                NewTrim = Convert.ToSingle(4 - AnalogueOutputUpdateValue.Value)
            Else
                NewTrim = Convert.ToSingle(0 - AnalogueOutputUpdateValue.Value)
            End If
            BaseTrim = gZalrinexLayer.GetZeroOffset(gPortName, gModbusAddress)
            AccumulatedTrim = BaseTrim + NewTrim
            ' Both limits are inclusive, so exactly 3 or -3 passes. With BaseTrim 1.0 and NewTrim
            ' -0.5, AccumulatedTrim is 0.5 and the write goes ahead; with BaseTrim 2.8 and NewTrim
            ' 0.5 it is 3.3 and is refused.
            If AccumulatedTrim <= 3 And AccumulatedTrim >= -3 Then
                ' Sends NewTrim, the increment, not AccumulatedTrim. The message box shows the
                ' total that results from adding it to BaseTrim.
                gZalrinexLayer.SetZeroOffset(gPortName, gModbusAddress, NewTrim)
                MsgBox("Trim adjusted from " & BaseTrim.ToString & " to " & AccumulatedTrim.ToString)
                RaiseEvent ShowMessage(GetAPrompt("Complete"))
            ElseIf AccumulatedTrim >= 3 Then
                ' Out-of-range results change nothing on the device. The message reports NewTrim,
                ' not the accumulated value that broke the limit.
                RaiseEvent ShowMessage("Accumulated trim is above of the allowed range of +3. Current trim level is " & CStr(NewTrim))
            ElseIf AccumulatedTrim <= -3 Then
                RaiseEvent ShowMessage("Accumulated trim is below of the allowed range of -3. Current trim level is " & CStr(NewTrim))
            End If

        Catch ex As Exception
            RaiseEvent ShowMessage(ex.Message)

        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' First click (SpanPosition 0) drives the output to a manual level taken from the entered span
    ''' value and shows the second page. A click at SpanPosition 1 compares the entered and measured
    ''' loop values and sends a span adjustment.
    ''' </summary>
    Private Sub PerformSpanPrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformSpanPrompt.Click
        Dim SpanLevel As Single = 0.0
        Dim GasFactor As Single = 0.0
        Try
            Me.Cursor = Cursors.WaitCursor
            If SpanPosition = 0 Then
                ' Only the first step advances SpanPosition. Later clicks while it is 1 repeat the
                ' adjustment step with whatever values are entered at the time.
                SpanPosition = SpanPosition + 1
                SpanWizardOne.Dock = System.Windows.Forms.DockStyle.None
                SpanWizardOne.Enabled = False

                If gZalrinexLayer.Identification = "IRmax" Then
                    ' Converts the entered value to a percentage of the range. With value 12 and
                    ' FSD 16 on the matched device, 12 / (16 + 4) * 100 = 60; with value 12 and
                    ' FSD 20 on other devices, 12 / 20 * 100 = 60.
                    SpanLevel = CSng(SpanUpdateValue.Value) / (gZalrinexLayer.FSD + 4) * 100
                Else
                    SpanLevel = CSng(SpanUpdateValue.Value) / (gZalrinexLayer.FSD) * 100
                End If
                ' FullScale keeps the percentage that was sent so other code in the form can read
                ' it.
                FullScale = SpanLevel
                gZalrinexLayer.SetManualOutputLevel(gPortName, gModbusAddress, SpanLevel)
                gZalrinexLayer.ReadAnalogueValues(gPortName, gModbusAddress)
                ' Reset to 0 so the user must enter the measured loop value; if it is left at 0,
                ' the division below throws and the catch reports the error.
                SpanMeasuredLoop.Value = 0
                SpanWizardTwo.Dock = System.Windows.Forms.DockStyle.Top
                SpanWizardTwo.Enabled = True

            ElseIf SpanPosition = 1 Then
                ' InputDiff is the entered value minus the measured loop value. GasFactor scales
                ' it by their ratio, and on the matched device both values are taken relative to 4
                ' first.
                Dim InputDiff As Single = CSng(SpanUpdateValue.Value - SpanMeasuredLoop.Value)
                If gZalrinexLayer.Identification = "IRmax" Then
                    ' Example: entered 12, measured 11 gives InputDiff 1 and GasFactor (12 - 4) /
                    ' (11 - 4) ≈ 1.143, so SpanLevel ≈ 1.143. On other devices 12 / 11 ≈ 1.091, so
                    ' SpanLevel ≈ 1.091.
                    GasFactor = CSng((SpanUpdateValue.Value - 4) / (SpanMeasuredLoop.Value - 4))
                Else
                    GasFactor = CSng(SpanUpdateValue.Value / SpanMeasuredLoop.Value)
                End If

                SpanLevel = InputDiff * GasFactor

                gZalrinexLayer.SetSpanAdjustment(gPortName, gModbusAddress, SpanLevel)
                MsgBox("Span adjusted by " & SpanLevel)
                RaiseEvent ShowMessage(GetAPrompt("Complete"))
            End If


        Catch ex As Exception
            RaiseEvent ShowMessage(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Stops Timer2 and undocks and disables ZeroAdjustPanel. Nothing is written to the device
    ''' here.
    ''' </summary>
    Private Sub DonePrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonePrompt.Click
        Try
            Timer2.Enabled = False
            ZeroAdjustPanel.Dock = System.Windows.Forms.DockStyle.None
            ZeroAdjustPanel.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Stops Timer3 and undocks and disables all four span panels. Nothing is written to the device
    ''' here.
    ''' </summary>
    Private Sub CancelSpanPrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelSpanPrompt.Click
        Try
            Timer3.Enabled = False
            SpanWizardOne.Dock = System.Windows.Forms.DockStyle.None
            SpanWizardOne.Enabled = False
            SpanWizardTwo.Dock = System.Windows.Forms.DockStyle.None
            SpanWizardTwo.Enabled = False
            SpanPanel.Dock = System.Windows.Forms.DockStyle.None
            SpanPanel.Enabled = False
            SpanAdjustPanel.Dock = System.Windows.Forms.DockStyle.None
            SpanAdjustPanel.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Zero"
    ''' <summary>
    ''' Leaves the zero wizard and returns to the live view. It stops Timer2 to Timer4, restarts
    ''' Timer1, writes inhibit state 1 and clears the selection on the four mode buttons.
    ''' </summary>
    Private Sub CancelZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelZero.Click
        Try

            ' The menu is disabled for the whole teardown, and the Finally turns it back on even
            ' when a step throws.
            RaiseEvent SetMenuState(False)
            Timer1.Enabled = True
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            MainZeroPanel.Dock = System.Windows.Forms.DockStyle.None
            MainZeroPanel.Enabled = False
            LiveViewPanel.Dock = System.Windows.Forms.DockStyle.Fill
            LiveViewPanel.Enabled = True

            FieldZeroButton.Selected = False
            FieldCalButton.Selected = False
            ProductionZeroButton.Selected = False
            ProductionCalButton.Selected = False

        Catch ex As Exception

        Finally
            RaiseEvent SetMenuState(True)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the zero wizard on one step per click. Step 1 shows the first page, step 2 runs and
    ''' polls the zero, and step 3 hands over to CancelZero_Click, which is why step 2 relabels
    ''' NextZero as Finish.
    ''' </summary>
    Private Sub NextZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextZero.Click
        Const TimeLeftNotRead As Integer = -10

        Dim ZeroStatus As Integer = 0
        Dim ZeroResult As String = String.Empty
        Dim TimeLeft As Integer = TimeLeftNotRead
        Dim zerotime As UInt32 = 0
        Try
            Me.Cursor = Cursors.WaitCursor
            RaiseEvent SetMenuState(False)

            ' ZeroScreenPosition is only increased here, so the step order depends on where it
            ' stood before this click.
            ZeroScreenPosition += 1
            Select Case ZeroScreenPosition
                Case 1
                    MoveZeroOffScreen()
                    ZeroWizard1.Dock = System.Windows.Forms.DockStyle.Top
                    ZeroWizard1.Enabled = True
                    NextZero.Enabled = True
                Case 2
                    FinishPrompt.Text = GetAPrompt("StartingZero")
                    FinishPrompt.Visible = True
                    MoveZeroOffScreen()
                    ZeroWizard2.Dock = System.Windows.Forms.DockStyle.Top
                    ZeroWizard2.Enabled = True
                    RaiseEvent ShowMessage(GetAPrompt("StartingZero"))
                    ZeroProgress.Visible = True
                    NextZero.Enabled = False
                    CancelZero.Enabled = False
                    Me.Refresh()
                    ' Private interface 2 is set before the zero starts, and it is put back to 0
                    ' after the result in both the normal path and the Catch.
                    gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 2)
                    If isProduction Then
                        gZalrinexLayer.StartProductionZero(gPortName, gModbusAddress)
                        Do
                            ZeroStatus = gZalrinexLayer.GetProductionZero(gPortName, gModbusAddress)
                            ' TimeLeft starts at TimeLeftNotRead (-10) as a first-pass marker:
                            ' only the first poll sets the progress bar maximum, later polls only
                            ' move the bar.
                            If TimeLeft = TimeLeftNotRead Then
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                                ' A -1 read is replaced with 1 so that the progress maximum is
                                ' never negative.
                                If TimeLeft = -1 Then TimeLeft = 1
                                ZeroProgress.Max = TimeLeft
                            Else
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                            End If
                            Thread.Sleep(500)
                            ' Progress shows elapsed time. For example, with Max 60 and 45 left
                            ' the bar stands at 15.
                            ZeroProgress.Value = ZeroProgress.Max - TimeLeft
                            ' Keeps the form painting during the 500 ms polling loop; NextZero and
                            ' CancelZero were disabled above so this pump cannot start a second
                            ' zero or close the wizard.
                            Application.DoEvents()
                        Loop While ZeroStatus = 1 'busy/ or done 

                    Else
                        gZalrinexLayer.StartFieldZero(gPortName, gModbusAddress)
                        Do
                            ' Polling stops on any status other than 1. GetZeroResult maps 1 to
                            ' Busy, 0 to a pass and every other value to a failure text.
                            ZeroStatus = gZalrinexLayer.GetFieldZero(gPortName, gModbusAddress)

                            If TimeLeft = TimeLeftNotRead Then
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                                If TimeLeft = -1 Then TimeLeft = 1
                                ZeroProgress.Max = TimeLeft
                            Else
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                            End If
                            Thread.Sleep(500)
                            ZeroProgress.Value = ZeroProgress.Max - TimeLeft
                            Application.DoEvents()

                        Loop While ZeroStatus = 1 'busy/ or done

                        'If result=passed then set zero done flag.

                    End If
                    ' The pass check below compares prompt text, so it works only if
                    ' GetAPrompt("PassedZero") returns the same string on both calls.
                    ZeroResult = GetZeroResult(ZeroStatus)
                    ZeroProgress.Visible = False
                    CancelZero.Enabled = True
                    If ZeroResult = GetAPrompt("PassedZero") Then
                        ' DateDiff counts whole seconds from midnight 1970-01-01 to the local
                        ' clock's Now(), and that count is stored in the UInt32 zerotime.
                        zerotime = DateDiff(DateInterval.Second, New Date(1970, 1, 1), Now())
                        gZalrinexLayer.LastZeroTime = zerotime
                        gZalrinexLayer.LastZeroBy = Environment.UserName

                        'Write zero time in seconds
                        gZalrinexLayer.WriteCalibration(gPortName, gModbusAddress, True)
                        gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 2)
                        ' Both writes go through helpers that try once more if the first send
                        ' reports failure. Their Boolean results are not checked here.
                        WriteIModUInt32(gPortName, gModbusAddress, 1201, 2, gZalrinexLayer.LastZeroTime)
                        WriteIModString(gPortName, gModbusAddress, 1207, 8, gZalrinexLayer.LastZeroBy)

                    End If
                    gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 0)

                    FinishPrompt.Text = GetAPrompt("FinishToExit")
                    FinishPrompt.Visible = True
                    NextZero.Enabled = True
                    NextZero.Text = GetAPrompt("Finish") 'Next becomes finish

                    RaiseEvent ShowMessage(ZeroResult)
                Case 3
                    ' Calls the cancel handler directly, which restores the live view and timers
                    ' and raises SetMenuState(False) then SetMenuState(True) again.
                    CancelZero_Click(sender, e)
            End Select

        Catch ex As Exception
            FinishPrompt.Visible = True
            NextZero.Enabled = True
            CancelZero.Enabled = True
            RaiseEvent ShowMessage(GetAPrompt("FailedZero") & " " & ex.Message)
            ' The inner Try keeps a second communication failure during cleanup from escaping the
            ' outer Catch after the failure message has already been raised.
            Try
                gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 0)
            Catch
            End Try

        Finally
            ' Runs after every click, including step 1, so each wizard step leaves the device at
            ' inhibit state 1.
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            RaiseEvent SetMenuState(True)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sends a string as one byte per character to the given register address, padding it first to
    ''' length * 2 characters. For example, "ab" becomes bytes 97 and 98 before padding.
    ''' </summary>
    Private Function WriteIModString(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal aString As String) As Boolean
        Dim lowByte As Short = 0
        Dim bytes As Byte()
        Dim success As Boolean = False
        Dim theValue() As Byte = Nothing

        ' length counts registers, so the padded text is two characters per register; length
        ' itself is passed on unchanged to CreateWriteMessageWrap.
        aString = PadtheString(aString, length * 2)

        ' Mid is 1-based, while theValue is 0-based. ReDim Preserve grows the array by one element
        ' on each pass and keeps the bytes already stored.
        For i As Integer = 1 To aString.Length
            ' Asc returns the character's code in the current ANSI code page, and the value is
            ' then stored as a byte.
            lowByte = Asc(CChar(Mid(aString, i, 1))) 'Asc("a") = 97 '"a" 0x61
            ReDim Preserve theValue(i - 1)
            theValue(i - 1) = lowByte
        Next i


        bytes = CreateWriteMessageWrap(theValue, 1, address, length)
        success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, bytes)
        ' Builds the message again and makes one more attempt. The result of that second attempt
        ' is what gets returned.
        If Not success Then
            bytes = CreateWriteMessageWrap(theValue, 1, address, length)
            success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, bytes)
        End If
        Return success
    End Function

    ''' <summary>
    ''' Writes a 32-bit value to the given register address with the most significant byte first,
    ''' trying once more if the first send reports failure.
    ''' </summary>
    Private Function WriteIModUInt32(ByVal portname As String, ByVal mbadd As Integer, ByVal address As Integer, ByVal length As Integer, ByVal theValue As UInt32) As Boolean
        Dim bytes() As Byte
        Dim bytestoSend() As Byte
        Dim success As Boolean = False
        ' On a little-endian host, BitConverter gives the least significant byte first. The loop
        ' reverses the order, so 0x01020304 comes out as [04,03,02,01] and is sent as
        ' [01,02,03,04].
        bytes = System.BitConverter.GetBytes(CInt(theValue))
        ReDim bytestoSend(bytes.GetUpperBound(0))
        For i As Integer = bytes.GetLowerBound(0) To bytes.GetUpperBound(0)
            bytestoSend(bytes.GetUpperBound(0) - i) = bytes(i)
        Next

        bytes = CreateWriteMessageWrap(bytestoSend, 1, address, length)
        success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, bytes)
        If Not success Then
            bytes = CreateWriteMessageWrap(bytestoSend, 1, address, length)
            success = gZalrinexLayer.SetAByteSet(portname, mbadd, 2000, bytes)
        End If
        Return success
    End Function

    ''' <summary>
    ''' Hides both zero wizard pages the same way MoveCalOffScreen hides the calibration pages:
    ''' undock, disable and move them to X = -20000.
    ''' </summary>
    Private Sub MoveZeroOffScreen()
        Dim thepos As New Point

        Try

            thepos.X = -20000
            thepos.Y = 0
            ZeroWizard1.Dock = System.Windows.Forms.DockStyle.None
            ZeroWizard1.Enabled = False
            ZeroWizard1.Location = thepos
            ZeroWizard2.Dock = System.Windows.Forms.DockStyle.None
            ZeroWizard2.Enabled = False
            ZeroWizard2.Location = thepos
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Writes the same device values as InHibitState: 2 when checked and 1 otherwise. Indeterminate
    ''' counts as not checked here.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try

            'Write to detector message
            If CheckBox1.CheckState = CheckState.Checked Then
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 2)
            Else
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns a zero status code into display text. Code 0 gives the pass prompt, and every other
    ''' code, including those above 12, gives the failure prompt with a reason appended.
    ''' </summary>
    Private Function GetZeroResult(ByVal calNumber As Integer) As String
        Dim ZeroResult As String = String.Empty
        Try

            Select Case calNumber
                Case 0 : ZeroResult = GetAPrompt("PassedZero")
                Case 1 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("Busy")
                Case 2 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("WarmingUp")
                Case 3 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("SignalError")
                Case 4 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("GainWarning")
                Case 5 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("LampFailure")
                Case 6 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("DetectorFailure")
                Case 7 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("OpticsObscurred")
                Case 8 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("GainError")
                Case 9 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("GainLow")
                Case 10 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("GainHigh")
                Case 11 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("IModuleError")
                Case 12 : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("GenericFailure")
                Case Else : ZeroResult = GetAPrompt("FailedZero") & GetAPrompt("UnknownFailure")
            End Select
        Catch ex As Exception
            ' If a prompt lookup throws, the fixed text "Error" is returned. NextZero then treats
            ' the zero as not passed.
            ZeroResult = "Error"
        Finally
            GetZeroResult = ZeroResult

        End Try

    End Function

    ''' <summary>
    ''' Turns a calibration status code into display text. The numbering differs from GetZeroResult,
    ''' for example 4 means OpticsObscurred here but GainWarning for a zero.
    ''' </summary>
    Private Function GetCalResult(ByVal calNumber As Integer) As String
        Dim CalResult As String = String.Empty
        Try

            Select Case calNumber
                Case 0 : CalResult = GetAPrompt("PassedCalibration")
                Case 1 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("Busy")
                Case 2 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("Warmingup")
                Case 3 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("Signalerror")
                Case 4 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("OpticsObscurred")
                Case 5 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("InsufficientGas")
                Case 6 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("GainError")
                Case 7 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("GainLow")
                Case 8 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("GainHigh")
                Case 9 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("NoProdCal")
                Case 10 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("LampFailure")
                Case 11 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("DetectorFailure")
                Case 12 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("iModuleError")
                Case 13 : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("GenericFailure")
                Case Else : CalResult = GetAPrompt("FailedCalibration") & GetAPrompt("UnknownFailure")
            End Select
        Catch ex As Exception
            CalResult = "Error"
        Finally
            GetCalResult = CalResult

        End Try

    End Function

    ''' <summary>
    ''' Does the same teardown as CancelZero_Click but hides MainCalibrationPanel instead of
    ''' MainZeroPanel, and keeps the menu disabled until the Finally re-enables it.
    ''' </summary>
    Private Sub CancelCalPrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelCalPrompt.Click
        Try
            RaiseEvent SetMenuState(False)
            Timer1.Enabled = True
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer4.Enabled = False
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            MainCalibrationPanel.Dock = System.Windows.Forms.DockStyle.None
            MainCalibrationPanel.Enabled = False
            LiveViewPanel.Dock = System.Windows.Forms.DockStyle.Fill
            LiveViewPanel.Enabled = True

            FieldZeroButton.Selected = False
            FieldCalButton.Selected = False
            ProductionZeroButton.Selected = False
            ProductionCalButton.Selected = False

        Catch ex As Exception

        Finally
            RaiseEvent SetMenuState(True)
        End Try
    End Sub

#End Region

End Class
