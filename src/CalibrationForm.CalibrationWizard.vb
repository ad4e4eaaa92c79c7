' Runs a six-step calibration wizard, moving between panels on each click of NextCalPrompt and
' sending commands to the device through gZalrinexLayer with gPortName and gModbusAddress.
' CalScreenPosition is the shared step counter: the click handler advances it, a failed step moves
' it back, and step 6 hands off to CancelCalPrompt_Click. Steps 4 and 5 block inside the handler
' while pumping messages, step 4 until CalProgress reaches 90 and step 5 until the device stops
' reporting status 1. The inhibit checkbox is sent to the device when it is toggled and again at
' the end of every wizard step.
Imports RalvoTra.Renriren

Partial Public Class CalibrationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Signatures for the two notifications raised here: ShowMessage carries one status string, and
    ''' SetMenuState carries False while a step runs and True once it ends.
    ''' </summary>
    Public Delegate Sub ShowMessageEventHandler(ByVal aMessage As String)
    Public Delegate Sub SetMenuStateEventHandler(ByVal SetMenuOn As Boolean)

    ''' <summary>
    ''' Set only while InHibitState_CheckedChanged flips the box back after a failed send; the flip
    ''' raises CheckedChanged again, and this flag makes that nested call return at once instead of
    ''' sending the reverted state.
    ''' </summary>
    Private mRevertingInhibit As Boolean = False


    ''' <summary>
    ''' Each click moves the wizard forward one screen. A step that fails moves CalScreenPosition
    ''' back so it runs again; otherwise the steps run in order 1 to 6, and any value past 6 matches no case.
    ''' </summary>
    Private Sub NextCalPrompt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NextCalPrompt.Click
        Dim CalResult As String = String.Empty
        Dim TimeLeft As Integer = -10
        Dim CalStatus As Integer = 0

        Try

            Me.Cursor = Cursors.WaitCursor
            ' Menus stay disabled until the Finally block turns them back on, so no other command
            ' reaches the device during a step.
            RaiseEvent SetMenuState(False)

            ' The counter is advanced before the Select, so the case chosen is the step being
            ' entered; the first click from 0 shows CalWizard1.
            CalScreenPosition += 1
            Select Case CalScreenPosition
                Case 1
                    MoveCalOffScreen()
                    CalWizard1.Dock = DockStyle.Fill
                    CalWizard1.Enabled = True
                Case 2
                    MoveCalOffScreen()
                    CalWizard2.Dock = DockStyle.Fill
                    CalWizard2.Enabled = True
                Case 3
                    MoveCalOffScreen()
                    calWizard3.Dock = DockStyle.Fill
                    calWizard3.Enabled = True
                Case 4
                    ApplyingGasPrompt.Text = GetAPrompt("WaitingSensorsSettle")
                    MoveCalOffScreen()
                    CalWizard4.Dock = DockStyle.Fill
                    CalWizard4.Enabled = True
                    NextCalPrompt.Enabled = False
                    RaiseEvent ShowMessage(GetAPrompt("ApplyingGas"))
                    CalProgress.Max = 100
                    Timer4.Interval = 2000
                    Timer4.Enabled = True
                    CalProgress.Value = 0
                    CalProgress.Visible = True
                    ' Nothing in this loop changes CalProgress.Value, so it ends only when code
                    ' run from the message pump raises it to 90 or more.
                    Do
                        Application.DoEvents()
                    Loop While CalProgress.Value < 90
                    CalProgress.Visible = False
                    Timer4.Enabled = False
                    NextCalPrompt.Enabled = True
                    ApplyingGasPrompt.Text = GetAPrompt("ClickNextCalibrate")
                    GasReadingValue.Text = String.Empty
                    ObscurationLevelPrompt.Text = String.Empty
                    RaiseEvent ShowMessage(GetAPrompt("GasApplicationComplete"))
                Case 5 'WaitingCalibrate
                    MoveCalOffScreen()
                    CalWizard4.Dock = DockStyle.Fill
                    CalWizard4.Enabled = True
                    NextCalPrompt.Enabled = False
                    Me.Refresh()
                    TimeLeft = -10
                    ' The chosen level is written to the device before calibration starts.
                    gZalrinexLayer.CalibrationLevel = CType(CalibrationLevelValue.Value, Single)
                    gZalrinexLayer.WriteCalibrationLevel(gPortName, gModbusAddress)
                    RaiseEvent ShowMessage(GetAPrompt("StartingCalibration"))
                    ' The private interface stays at 2 for the run and is set back to 0
                    ' afterwards, also from the Catch if this step fails.
                    gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 2)
                    ApplyingGasPrompt.Text = GetAPrompt("WaitingCalibrate")
                    Me.Refresh()
                    CalProgress.Visible = True
                    ' Production and field runs differ only in their start and status calls; both
                    ' poll every 500 ms until the status is no longer 1.
                    If isProduction = True Then
                        gZalrinexLayer.StartProductionCal(gPortName, gModbusAddress)

                        Do
                            CalStatus = gZalrinexLayer.GetProductionCal(gPortName, gModbusAddress)
                            ' The first poll sizes CalProgress.Max from the remaining time, so
                            ' progress counts up from 0: if the device first reports 120 and later
                            ' 30, Max is 120 and Value becomes 90.
                            If TimeLeft = -10 Then
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                                CalProgress.Max = TimeLeft
                            Else
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                            End If
                            CalProgress.Value = CalProgress.Max - TimeLeft
                            Threading.Thread.Sleep(500)
                            Application.DoEvents()
                        Loop While CalStatus = 1
                    Else
                        gZalrinexLayer.StartFieldCal(gPortName, gModbusAddress)
                        Do
                            CalStatus = gZalrinexLayer.GetFieldCal(gPortName, gModbusAddress)
                            If TimeLeft = -10 Then
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                                CalProgress.Max = TimeLeft
                            Else
                                TimeLeft = gZalrinexLayer.GetTimeLeft(gPortName, gModbusAddress)
                            End If
                            CalProgress.Value = CalProgress.Max - TimeLeft
                            Threading.Thread.Sleep(500)
                            Application.DoEvents()
                        Loop While CalStatus = 1
                    End If

                    CalProgress.Visible = False
                    gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 0) 'turn off private if in production
                    CalResult = GetCalResult(CalStatus)


                    ' A pass is detected by text: GetCalResult must return exactly the
                    ' PassedCalibration prompt, and only then is the calibration record written.
                    If CalResult = GetAPrompt("PassedCalibration") Then

                        ' Stored as whole seconds from the epoch literal to the local clock, cast
                        ' to UInt32.
                        gZalrinexLayer.LastCalibratedTime = CType(DateDiff(DateInterval.Second, #1/1/1970#, Now), UInt32)
                        gZalrinexLayer.LastCalibrateBy = Environment.UserName
                        gZalrinexLayer.WriteCalibration(gPortName, gModbusAddress, False)
                    End If
                    NextCalPrompt.Enabled = True
                    NextCalPrompt.Text = GetAPrompt("Finish")
                    ApplyingGasPrompt.Text = CalResult
                    RaiseEvent ShowMessage(CalResult)
                Case 6 '// finish
                    MoveCalOffScreen()
                    CancelCalPrompt_Click(sender, e)
            End Select
        Catch ex As Exception
            ' The position steps back after an error, so the next click repeats this step
            ' rather than moving on. The Finally block still runs.
            If CalScreenPosition = 5 Then
                ' Only a failure during calibration can leave the private interface on; an error
                ' while resetting it is swallowed so the original message is shown.
                Try
                    gZalrinexLayer.SetPrivateInterface(gPortName, gModbusAddress, 0)
                Catch
                End Try
                CalProgress.Visible = False
            End If
            CalScreenPosition -= 1
            NextCalPrompt.Enabled = True
            NextCalPrompt.Visible = True
            RaiseEvent ShowMessage(ex.Message)
        Finally
            Timer4.Enabled = False
            ' Every step ends by sending the inhibit state the checkbox shows, whether it succeeded
            ' or failed: 2 when checked and 1 when unchecked, the same values InHibitState sends.
            ' Finish leaves the wizard, so it keeps the 1 that CancelCalPrompt_Click sent.
            Try
                ' If step 6 throws, the Catch has already moved the position back to 5, so the
                ' checked state is sent rather than 1.
                If InHibitState.Checked And CalScreenPosition < 6 Then
                    gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 2)
                Else
                    gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
                End If
            Catch ex As Exception
                RaiseEvent ShowMessage(ex.Message)
            End Try
            RaiseEvent SetMenuState(True)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checked sends inhibit state 2 and unchecked sends 1. On a communication error the box is
    ''' set back and the error is shown.
    ''' </summary>
    Private Sub InHibitState_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles InHibitState.CheckedChanged
        If mRevertingInhibit Then Exit Sub
        Try

            If InHibitState.CheckState = CheckState.Checked Then
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 2)
            Else
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            End If

        Catch ex As Exception
            mRevertingInhibit = True
            InHibitState.Checked = Not InHibitState.Checked
            mRevertingInhibit = False
            RaiseEvent ShowMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Centres each Cancel and Next pair at a fixed height of 333, 10 pixels either side of the
    ''' middle: with a 400-wide panel and a 75-wide Cancel, Cancel sits at X 115 and Next at X 210.
    ''' Layout errors are ignored.
    ''' </summary>
    Private Sub CalibrationForm_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Dim pt As New Point
        Try
            pt.Y = 333
            pt.X = MainCalibrationPanel.Size.Width / 2 - (CancelCalPrompt.Size.Width + 10)
            CancelCalPrompt.Location = pt
            pt.X = CInt(MainCalibrationPanel.Size.Width / 2 + 10)
            NextCalPrompt.Location = pt

            pt.X = MainZeroPanel.Size.Width / 2 - (CancelZero.Size.Width + 10)
            CancelZero.Location = pt
            pt.X = CInt(MainZeroPanel.Size.Width / 2 + 10)
            NextZero.Location = pt

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With the four timers disabled, none of them raises another Tick while the form closes.
    ''' </summary>
    Private Sub CalibrationForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' close this page up
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Timer4.Enabled = False
    End Sub


End Class
