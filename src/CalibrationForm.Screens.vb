' Runs the instrument calibration screens of this form, talking to the device over a serial Modbus
' link through gZalrinexLayer. Each prompt click handler docks its panel to fill the form, sets
' unit labels and ranges, and enables one of Timer1, Timer2 or Timer3 while stopping the other
' two, so only that screen's polling loop uses the port. Every timer tick starts a
' BackgroundWorker only when that timer's worker field is Nothing, and the completed handler sets
' it back to Nothing, so reads from one timer never overlap. DoWork makes the device calls off the
' UI thread, and RunWorkerCompleted then writes results into the form's controls. Four wizard
' buttons share one handler that sets their selection state and then dispatches to a field or
' production zero or calibration setup.
Option Strict On

Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Windows.Forms.DataVisualization.Charting
Imports RalvoTra.Renriren

Partial Public Class CalibrationForm
    Inherits System.Windows.Forms.Form

#Region "Main Code"

    ''' <summary>
    ''' Prepares the zero trim screen. It sets inhibit state 3, drives the manual output to level 0
    ''' and reads the analogue values, then starts Timer2, which repeats that drive-and-read every 5
    ''' s and shows the feedback. On the ZALRINEX path the sub exits before the Try, so the cursor
    ''' and menu state are never changed and the Finally block has nothing to restore.
    ''' </summary>
    Private Sub ZeroAdjustPrompt_Click(sender As System.Object, e As System.EventArgs)

        ' ZALRINEX heads are zeroed from their own control panel, so no output is driven from here.
        If gZalrinexLayer.Identification = "ZALRINEX" Then
            MsgBox(GetAPrompt("UseControlPanel"), MsgBoxStyle.OkOnly)
            Exit Sub

        Else
            Dim NewMeasuredLevel As Single = 0
            Try
                Me.Cursor = Cursors.WaitCursor
                RaiseEvent ShowMessage(GetAPrompt("ReadingDataComplete"))
                RaiseEvent SetMenuState(False)
                ' IRmax output is a current loop, labelled mA; every other identification is
                ' labelled mV.
                If gZalrinexLayer.Identification = "IRmax" Then
                    mAmVPrompt.Text = "mA"
                Else
                    mAmVPrompt.Text = "mV"
                End If
                MoveOffScreen()
                PerformingZero = True
                SetZeroPrompts(True)
                InProcess = False
                ReadZalrinexOutputType()
                ' Blocks here until the sensor reports no warm-up count left, or a warm-up read
                ' fails, before any output is driven.
                CheckZalrinexSensorWarmUpCount()
                ' Zero trim uses inhibit value 3, while gas calibration uses 1.
                gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 3)
                NewMeasuredLevel = 0
                ' Forces the output to the zero point before reading it back, so the first
                ' feedback value matches what Timer2 keeps driving.
                gZalrinexLayer.SetManualOutputLevel(gPortName, gModbusAddress, NewMeasuredLevel)
                gZalrinexLayer.ReadAnalogueValues(gPortName, gModbusAddress)

                ' Typically, the zero level is zero mA so we set the control to be the offset
                ' If the instrument is IRmax then transmitter is live zero to we set the touch
                ' panel value to be 4.

                If gZalrinexLayer.Identification = "IRmax" Then
                    ' IRmax has a live zero of 4 mA, so the trim value starts at 4 instead of 0.
                    AnalogueOutputUpdateValue.Value = 4
                Else 'this ZalriNex assume 0 zero
                    AnalogueOutputUpdateValue.Value = 0
                End If

                ' Stops the gas reading and span loops so that only Timer2's worker talks to the
                ' port while this panel is shown.
                Timer1.Enabled = False
                Timer3.Enabled = False
                'populate the analogue output levels
                ZeroAdjustPanel.Dock = DockStyle.Fill
                ZeroAdjustPanel.Enabled = True
                'Enable the timer to show the AOut Readings

                Timer2.Interval = 5000
                Timer2.Enabled = True
                RaiseEvent ShowMessage(GetAPrompt("Complete"))
            Catch ex As Exception
                RaiseEvent ShowMessage(ex.Message)

            Finally

                RaiseEvent SetMenuState(True)
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Opens the gas calibration screen with the live chart. Inhibit state 1 is written on a
    ''' background worker so the UI thread is not held by the serial call. Timer1 then reads the
    ''' measured gas value every second. The production zero and calibration buttons are shown only
    ''' to service or production users.
    ''' </summary>
    Private Sub GasCalibrationPrompt_Click(sender As System.Object, e As System.EventArgs)
        Try

            Dim bgwInhibit As New BackgroundWorker
            AddHandler bgwInhibit.DoWork, AddressOf Me.bgwInhibit_DoWork
            ' Nothing waits for this worker and it has no completion handler, so the panel set-up
            ' below runs while the inhibit write may still be in progress.
            bgwInhibit.RunWorkerAsync()

            Me.Cursor = Cursors.WaitCursor
            RaiseEvent SetMenuState(False)
            UOMPrompt.Text = gZalrinexLayer.DisplayUnits
            GasName.Text = gZalrinexLayer.DisplayName
            Timer2.Enabled = False
            Timer3.Enabled = False
            Timer1.Interval = 1000
            Timer1.Enabled = True

            MoveOffScreen()
            ' Service or production users see the production buttons during maintenance or an
            ' initial calibration and not otherwise. All other users never see them.
            If gServiceUser Or gProductionUser Then

                If gPerformingMaintenance Then

                    ProductionZeroButton.Visible = True
                    ProductionCalButton.Visible = True


                ElseIf gInitialCalibration = False Then

                    ProductionZeroButton.Visible = False
                    ProductionCalButton.Visible = False

                Else
                    'We are performing an Initial Calibration and
                    'these buttons are needed.
                    ProductionZeroButton.Visible = True
                    ProductionCalButton.Visible = True

                End If
            Else
                ProductionZeroButton.Visible = False
                ProductionCalButton.Visible = False
            End If

            GasCalibrationPanel.Dock = DockStyle.Fill
            GasCalibrationPanel.Enabled = True
            LiveViewPanel.Dock = DockStyle.Fill
            LiveViewPanel.Enabled = True


        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
            ' Runs in Finally so the layout is recomputed after the docking changes, even when an
            ' exception was swallowed above.
            CalibrationForm_Resize(sender, e)
            RaiseEvent SetMenuState(True)
        End Try


    End Sub

    ''' <summary>
    ''' Any failure to set the inhibit state is swallowed, so it is never reported to the user.
    ''' </summary>
    Private Sub bgwInhibit_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the span adjust screen. IRmax gets a -5 to 25 mA range with a default of 20, and other
    ''' heads get 0 to 200 mV with a default of 100. SpanPosition is reset to 0 so the span wizard
    ''' starts at its first step. Timer3 then drives the output at FullScale every 5 s and shows the
    ''' loop feedback.
    ''' </summary>
    Private Sub SpanAdjustPrompt_Click(sender As System.Object, e As System.EventArgs)

        Try
            Me.Cursor = Cursors.WaitCursor
            SpanPosition = 0
            RaiseEvent SetMenuState(False)
            MoveOffScreen()
            PerformingZero = False
            InProcess = False
            If gZalrinexLayer.Identification = "IRmax" Then
                mAPrompt.Text = "mA"
                SpanmA2.Text = "mA"
                SpanUpdateValue.Maximum = 25
                SpanUpdateValue.Minimum = -5
                SpanUpdateValue.Value = 20
                SpanMeasuredLoop.Minimum = -5
                SpanMeasuredLoop.Maximum = 25
            Else
                mAPrompt.Text = "mV"
                SpanmA2.Text = "mV"
                SpanUpdateValue.Maximum = 200
                SpanUpdateValue.Minimum = 0
                SpanUpdateValue.Value = 100
                SpanMeasuredLoop.Minimum = 0
                SpanMeasuredLoop.Maximum = 200
            End If
            If gZalrinexLayer.SpanAdjust Then
            End If
            Timer1.Enabled = False
            Timer2.Enabled = False
            SpanAdjustPanel.Dock = DockStyle.Fill
            SpanAdjustPanel.Enabled = True
            SpanPanel.Dock = DockStyle.Fill
            SpanPanel.Enabled = True
            SpanWizardOne.Dock = DockStyle.Top
            SpanWizardOne.Enabled = True
            Timer3.Interval = 5000
            Timer3.Enabled = True

        Catch ex As Exception
            RaiseEvent ShowMessage(ex.Message)

        Finally
            RaiseEvent ShowMessage(GetAPrompt("Complete"))
            RaiseEvent SetMenuState(True)
            Me.Cursor = Cursors.Default

        End Try

    End Sub


    ''' <summary>
    ''' Handles all four zero and calibration buttons. It stops the live chart, marks the clicked
    ''' button as selected and clears the other three, so exactly one stays selected. It then calls
    ''' the setup routine for that button and re-lays out the form.
    ''' </summary>
    Private Sub Split2Button_Click(sender As System.Object, e As System.EventArgs) _
        Handles FieldZeroButton.Click, _
                FieldCalButton.Click, _
                ProductionZeroButton.Click, _
                ProductionCalButton.Click

        Me.Cursor = Cursors.WaitCursor

        RaiseEvent SetMenuState(False)


        Timer1.Enabled = False
        LiveViewPanel.Dock = DockStyle.None
        LiveViewPanel.Enabled = False

        Dim SenderButton As Renriren.Button
        ' Only the four buttons wired to this handler can reach here, and all of them are
        ' Renriren.Button.
        SenderButton = CType(sender, Renriren.Button)
        SenderButton.Selected = True

        ' set non-active buttons
        If SenderButton IsNot FieldZeroButton Then
            FieldZeroButton.Selected = False
        End If

        If SenderButton IsNot FieldCalButton Then
            FieldCalButton.Selected = False
        End If

        If SenderButton IsNot ProductionZeroButton Then
            ProductionZeroButton.Selected = False
        End If

        If SenderButton IsNot ProductionCalButton Then
            ProductionCalButton.Selected = False
        End If
        'resources self sorting select case method

        Select Case True

            Case sender Is FieldZeroButton
                FieldZeroButton_Click(sender, e)

            Case sender Is FieldCalButton
                FieldCalButton_Click(sender, e)

            Case sender Is ProductionZeroButton
                ProductionZeroButton_Click(sender, e)

            Case sender Is ProductionCalButton
                ProductionCalButton_Click(sender, e)


        End Select

        ' Re-lays out the form after the zero or calibration panel was docked.
        CalibrationForm_Resize(sender, e)

        RaiseEvent SetMenuState(True)

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Field zero differs from production zero only in hiding the obscuration warning and clearing
    ''' isProduction. ZeroScreenPosition 1 marks the first wizard step.
    ''' </summary>
    Private Sub FieldZeroButton_Click(sender As System.Object, e As System.EventArgs)
        Try

            MainZeroPanel.Dock = DockStyle.Fill
            MainZeroPanel.Enabled = True
            MainCalibrationPanel.Dock = DockStyle.None
            MainCalibrationPanel.Enabled = False

            ObscurationWarning.Visible = False


            MoveZeroOffScreen()
            ZeroWizard1.Dock = DockStyle.Top
            ZeroWizard1.Enabled = True
            ZeroScreenPosition = 1

            NextZero.Text = GetAPrompt("Next")
            CancelZero.Text = GetAPrompt("Cancel")
            isProduction = False

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Field calibration sets the same panels as production calibration but clears isProduction.
    ''' CalScreenPosition 1 restarts the calibration wizard at its first step.
    ''' </summary>
    Private Sub FieldCalButton_Click(sender As System.Object, e As System.EventArgs)
        Try

            MainZeroPanel.Dock = DockStyle.None
            MainZeroPanel.Enabled = False
            MainCalibrationPanel.Dock = DockStyle.Fill
            MainCalibrationPanel.Enabled = True

            MoveCalOffScreen()
            CalWizard1.Dock = DockStyle.Top
            CalWizard1.Enabled = True
            isProduction = False
            NextCalPrompt.Text = GetAPrompt("Next")
            CancelCalPrompt.Text = GetAPrompt("Cancel")
            CalScreenPosition = 1

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as the field zero setup, except that the obscuration warning is shown and isProduction
    ''' is set.
    ''' </summary>
    Private Sub ProductionZeroButton_Click(sender As System.Object, e As System.EventArgs)
        Try

            MainZeroPanel.Dock = DockStyle.Fill
            MainZeroPanel.Enabled = True
            MainCalibrationPanel.Dock = DockStyle.None
            MainCalibrationPanel.Enabled = False

            ObscurationWarning.Visible = True

            MoveZeroOffScreen()
            ZeroWizard1.Dock = DockStyle.Top
            ZeroWizard1.Enabled = True
            ZeroScreenPosition = 1


            NextZero.Text = GetAPrompt("Next")
            CancelZero.Text = GetAPrompt("Cancel")
            isProduction = True


        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Same as the field calibration setup, except that isProduction is set.
    ''' </summary>
    Private Sub ProductionCalButton_Click(sender As System.Object, e As System.EventArgs)
        Try

            MainZeroPanel.Dock = DockStyle.None
            MainZeroPanel.Enabled = False
            MainCalibrationPanel.Dock = DockStyle.Fill
            MainCalibrationPanel.Enabled = True

            MoveCalOffScreen()
            CalWizard1.Dock = DockStyle.Top
            CalWizard1.Enabled = True
            NextCalPrompt.Text = GetAPrompt("Next")
            CancelCalPrompt.Text = GetAPrompt("Cancel")
            isProduction = True
            CalScreenPosition = 1

        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Timer1Thread acts as a busy flag. If the previous read has not finished, this tick is
    ''' dropped rather than queued, so a serial read slower than the 1 s interval just lowers the
    ''' plot rate.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If Timer1Thread Is Nothing Then
            Try

                Timer1Thread = New BackgroundWorker
                AddHandler Timer1Thread.DoWork, AddressOf Me.bgwTimer1_DoWork
                AddHandler Timer1Thread.RunWorkerCompleted, AddressOf Me.bgwTimer1_RunWorkerCompleted
                Timer1Thread.RunWorkerAsync()
            Catch ex As Exception
                Console.WriteLine(ex.StackTrace)
            End Try
        End If
    End Sub

    Private Sub bgwTimer1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try

            ' A False return becomes an IOException. It is rethrown below so that the
            ' BackgroundWorker reports it through e.Error.
            If Not gZalrinexLayer.ReadMeasuredValue(gPortName, gModbusAddress) Then Throw New IO.IOException(GetAPrompt("ScanCompleteFailCheck"))
            e.Result = gZalrinexLayer.Measuredvalue

        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Console.WriteLine(ex.StackTrace)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Clears the busy flag first, then plots the new reading and rescales both axes around the
    ''' most recent points.
    ''' </summary>
    Private Sub bgwTimer1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        Try
            Timer1Thread = Nothing
            If e.Error IsNot Nothing Then
                RaiseEvent ShowMessage(e.Error.Message)
                Exit Sub
            End If
            ' Assigning Nothing to a Single gives 0, and one of the branches below always
            ' overwrites it.
            Dim initialHighestReading As Single = Nothing
            Dim isIRMaxSensor As Boolean = False

            ' This check ignores case and surrounding spaces, unlike the exact "IRmax" comparisons
            ' in the click handlers.
            If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then
                isIRMaxSensor = True
            End If
            If isIRMaxSensor Then
                ' The starting top of the Y axis scales inversely with FSD. For IRmax with an FSD
                ' of 20 it is 1600 / 20 = 80. For other heads with an FSD of 100 it is 10000 / 100
                ' = 100.
                initialHighestReading = (1600 / CheckForNan(gZalrinexLayer.FSD, 20))
            Else
                initialHighestReading = (10000 / CheckForNan(gZalrinexLayer.FSD, 100))
            End If

            mHighestReading = initialHighestReading
            mLowestReading = -5

            Dim NumberOfPoints As Integer = 0

            ' mLoopCounter only advances after a successful plot, so X grows by one for each
            ' reading actually added.
            Dim X As Double = mLoopCounter
            ' A failed read returns above, so only successful reads are plotted.
            Dim Y As Double = GetFormatValue(CSng(e.Result), 2)

            RenrirenChart.Series(0).Points.AddXY(X, Y)

            NumberOfPoints = RenrirenChart.Series.First.Points.Count
            'add to loop counter at the end of the cycle
            ' Start at the last point less 20 and loop until the last point
            ' Highest and lowest readings

            For I = Max(0, NumberOfPoints - 21) To NumberOfPoints - 1
                ' The window covers up to the last 21 points, for example indices 9 to 29 when
                ' there are 30. The axis floor can only fall from -5 to 5 below the lowest value,
                ' and the ceiling can only rise from its start to 10 above the highest value. With
                ' a ceiling start of 100, a reading of 95 raises it to 105.
                Dim V As Double = RenrirenChart.Series.First.Points(I).YValues.First

                If mLowestReading > (V - 5) Then
                    mLowestReading = CSng((V - 5))
                End If

                If mHighestReading < (V + 10) Then
                    mHighestReading = CSng((V + 10))
                End If

            Next

            ' Bounds are rounded to whole numbers, so a value of -5.4 gives an axis minimum of -5.
            RenrirenChart.ChartAreas.First.AxisY.Minimum = Round(mLowestReading, 0)
            RenrirenChart.ChartAreas.First.AxisY.Maximum = Round(mHighestReading, 0)

            RenrirenChart.ChartAreas.First.AxisX.Maximum = X
            ' The X axis always shows the newest 20 units, from X - 20 up to X.
            RenrirenChart.ChartAreas.First.AxisX.Minimum = X - 20

            'setting the maker type will only display the latest reading 

            If NumberOfPoints > 1 Then
                ' Removes the marker from the previous point so that only the newest reading
                ' carries a circle.
                RenrirenChart.Series.First.Points(NumberOfPoints - 2).MarkerStyle = MarkerStyle.None
            End If
            RenrirenChart.Series.First.Points(NumberOfPoints - 1).MarkerStyle = MarkerStyle.Circle
            RenrirenChart.Titles.First.Text = Y.ToString("F") + " " + gZalrinexLayer.DisplayUnits + " " + gZalrinexLayer.DisplayName
            mLoopCounter += 1
            ' A NaN obscuration is passed to CheckForNan with 0 as its second argument before
            ' being formatted to one decimal place.
            ObscurationPrompt.Text = GetAPrompt("ObscurationLevel") & ": " & GetFormatValue(CheckForNan(gZalrinexLayer.Obscuration, 0), 1)

        Catch ex As Exception

        End Try
End Sub

    ''' <summary>
    ''' Uses the same busy-flag gating as Timer1, but for the zero trim loop.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            If Timer2Thread Is Nothing Then
                Try

                    Timer2Thread = New BackgroundWorker
                    AddHandler Timer2Thread.DoWork, AddressOf Me.bgwTimer2_DoWork
                    AddHandler Timer2Thread.RunWorkerCompleted, AddressOf Me.bgwTimer2_RunWorkerCompleted
                    Timer2Thread.RunWorkerAsync()
                Catch ex As Exception
                    Console.WriteLine(ex.StackTrace)
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Holds the output at 0 on every tick and reads back the loop. Errors are only logged, so the
    ''' completion handler still runs and shows the last stored AOutFeedback.
    ''' </summary>
    Private Sub bgwTimer2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            gZalrinexLayer.SetManualOutputLevel(gPortName, gModbusAddress, 0)
            gZalrinexLayer.ReadAnalogueValues(gPortName, gModbusAddress)

        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Console.WriteLine(ex.StackTrace)
        End Try

    End Sub

    Private Sub bgwTimer2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Cleared before the Try so that a failing label update cannot leave the gate closed and
        ' stop all later ticks.
        Timer2Thread = Nothing
        Try

            AOutReadingValue.Text = GetAPrompt("InstrumentLoop") & ": " & CStr(gZalrinexLayer.AOutFeedback)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            If Timer3Thread Is Nothing Then

                Try

                    Timer3Thread = New BackgroundWorker

                    AddHandler Timer3Thread.DoWork, AddressOf Me.bgwTimer3_DoWork
                    AddHandler Timer3Thread.RunWorkerCompleted, AddressOf Me.bgwTimer3_RunWorkerCompleted
                    Timer3Thread.RunWorkerAsync()
                Catch ex As Exception
                    Console.WriteLine(ex.StackTrace)
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as the Timer2 worker, but it drives the output at FullScale for span adjustment.
    ''' </summary>
    Private Sub bgwTimer3_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            gZalrinexLayer.SetManualOutputLevel(gPortName, gModbusAddress, FullScale)
            gZalrinexLayer.ReadAnalogueValues(gPortName, gModbusAddress)

        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Console.WriteLine(ex.StackTrace)
        End Try

    End Sub


    Private Sub bgwTimer3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Cleared outside the Try for the same reason as Timer2Thread.
        Timer3Thread = Nothing
        Try

            CurrentSpanValue.Text = GetAPrompt("InstrumentLoop") & ": " & CStr(gZalrinexLayer.AOutFeedback)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same busy-flag gating as the other timers, for the calibration progress reading.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            If Timer4Thread Is Nothing Then
                Try

                    Timer4Thread = New BackgroundWorker
                    AddHandler Timer4Thread.DoWork, AddressOf Me.bgwTimer4_DoWork
                    AddHandler Timer4Thread.RunWorkerCompleted, AddressOf Me.bgwTimer4_RunWorkerCompleted
                    Timer4Thread.RunWorkerAsync()
                Catch ex As Exception
                    Console.WriteLine(ex.StackTrace)
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgwTimer4_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' The return value is ignored here, unlike in the Timer1 worker, so a failed read
            ' still reaches the completion handler and redisplays the previous Measuredvalue.
            gZalrinexLayer.ReadMeasuredValue(gPortName, gModbusAddress)

        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Console.WriteLine(ex.StackTrace)
        End Try
    End Sub

    Private Sub bgwTimer4_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Timer4Thread = Nothing
        Try

            GasReadingValue.Text = GetAPrompt("CurrentGasReading") & ": " & (GetFormatValue(gZalrinexLayer.Measuredvalue, 2)) & " %LEL"
            ' Progress advances by 2 for each completed tick, whether or not the read succeeded.
            CalProgress.Value += 2
            ' A negative obscuration is shown as 0 % rather than as its value.
            If gZalrinexLayer.Obscuration >= 0 Then
                ObscurationLevelPrompt.Text = GetAPrompt("ObscurationLevel") & " " & GetFormatValue(gZalrinexLayer.Obscuration, 2) & " %"
            Else
                ObscurationLevelPrompt.Text = GetAPrompt("ObscurationLevel") & " " & "0 %"
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SetZeroPrompts(ShowZero As Boolean)
        Try
            AnalogueOutputUpdatePrompt.Visible = True
            AnalogueOutputUpdateValue.Visible = True
            PerformTrimButton.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Caches the output type. If reading it throws, the previous value of mZalrinexOutputType is
    ''' kept.
    ''' </summary>
    Private Sub ReadZalrinexOutputType()
        Try

            mZalrinexOutputType = gZalrinexLayer.OutputType
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Polls the warm-up count by recursing. Each call sleeps 500 ms on the calling thread, here
    ''' the UI thread from ZeroAdjustPrompt_Click, and adds one level of recursion. A 30 s warm-up
    ''' therefore means about 60 nested calls. Polling stops when the count reaches 0 or a read
    ''' returns False, and exceptions end it silently.
    ''' </summary>
    Private Sub CheckZalrinexSensorWarmUpCount()
        Try
            If gZalrinexLayer.ReadWarmupValue(gPortName, gModbusAddress) Then

                If gZalrinexLayer.WarmUpCount > 0 Then
                    Thread.Sleep(500)

                    CheckZalrinexSensorWarmUpCount()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
