Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' The Calibrate page (CalibrationForm(False)) and the Live Gas View page (CalibrationForm(True))
''' against the stand-in instrument.
''' </summary>
Public Class CalibrationTests
    Implements IDisposable

    ''' <summary>
    ''' Texts raised through the page's ShowMessage event, in order; they are kept apart from
    ''' message boxes, which Answered collects.
    ''' </summary>
    Private ReadOnly mMessages As New List(Of String)

    ''' <summary>
    ''' Runs after each test: it clears the service-user flag that one test sets and closes the open
    ''' forms, so the next test starts with no page or leftover dialog.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        gServiceUser = False
        ' ToList takes a copy first because closing a form removes it from Application.OpenForms
        ' during the loop.
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : Next
    End Sub

    <Fact>
    Public Sub LiveGasViewChartsTheReadingsWithValueUnitsAndGasName()
        Using instrument As New StandIn("--serial SI000801 --gas 37.5 --obscuration 12")
            Dim page = Open(instrument, "SI000801", True)
            Assert.True(page.spltCalib.Panel1Collapsed)
            Dim points = page.RenrirenChart.Series(0).Points
            ' The chart fills only as the page polls, so the test waits with messages pumped; the
            ' last point must then carry the --gas value 37.5.
            Assert.True(PumpUntil(Function() points.Count >= 23, 10))
            Assert.Equal(37.5, points.Last.YValues.First)
            ' The title shows the reading to two decimals (37.5 gives 37.50), then a space, the
            ' units and the gas name, each followed by padding spaces.
            Assert.Matches("^37\.50 %LEL +Methane +$", page.RenrirenChart.Titles.First.Text)
            Assert.Equal("%LEL", page.RenrirenChart.ChartAreas(0).AxisY.Title.Trim())
            Assert.Equal("Obscuration level: 12", page.ObscurationPrompt.Text)
            ' The live view leaves the inhibit state at 1, the same value it has after a finished
            ' calibration below.
            Assert.Equal(1, New ZalrinexHost().GetInHibitState(instrument.Port, 1))
            ' With the instrument gone, each poll reports it and plots nothing.
            instrument.Dispose()
            ' Waits for the scan-failure prompt, then notes the count; PumpUntil with a condition
            ' that is never true keeps the page running for the whole timeout, during which no
            ' point may be added.
            Assert.True(PumpUntil(Function() mMessages.Contains(GetAPrompt("ScanCompleteFailCheck")), 10))
            Dim plotted = points.Count
            PumpUntil(Function() False, 3)
            Assert.Equal(plotted, points.Count)
        End Using
    End Sub

    <Fact>
    Public Sub GasCalibrationShowsTheLiveReadingAndOnlyTheFieldChoicesToAStandardUser()
        Using instrument As New StandIn("--serial SI000802 --gas 20")
            Dim page = Open(instrument, "SI000802", False)
            Click(page.GasCalibrationPrompt)
            Assert.Equal(DockStyle.Fill, page.LiveViewPanel.Dock)
            Assert.Equal("Methane", page.GasName.Text.Trim())
            ' gServiceUser is False here (Dispose resets it), so only the field buttons show; And
            ' and Or evaluate both sides, so every button is checked.
            Assert.True(page.FieldZeroButton.Visible And page.FieldCalButton.Visible)
            Assert.False(page.ProductionZeroButton.Visible Or page.ProductionCalButton.Visible)
            ' With --gas 20, the title, formatted to two decimals, begins with 20.00 once the
            ' first reading arrives.
            Assert.True(PumpUntil(Function() page.RenrirenChart.Titles.First.Text.StartsWith("20.00"), 10))
        End Using
    End Sub

    <Fact>
    Public Sub ZeroTrimForcesZeroAndAddsTheMeasuredDifferenceWithinThreeOnly()
        Using instrument As New StandIn("--serial SI000803")
            Dim page = Open(instrument, "SI000803", False)
            Click(page.ZeroAdjustPrompt)
            Assert.Equal(DockStyle.Fill, page.ZeroAdjustPanel.Dock)
            Assert.Equal(3, New ZalrinexHost().GetInHibitState(instrument.Port, 1))
            Assert.Equal(0.0F, Register(instrument.Port, 2503))

            page.AnalogueOutputUpdateValue.Value = 4.5D
            Assert.Contains("Trim adjusted from 0 to -0.5", String.Join("|", Answered(Sub() Click(page.PerformTrimButton))))
            Assert.Equal(-0.5F, Register(instrument.Port, 2507))
            ' A measured 7 mA would take the accumulated trim to -3.5: refused, nothing written.
            page.AnalogueOutputUpdateValue.Value = 7
            ' A refused trim shows no message box; its reason arrives through ShowMessage instead,
            ' and 2507 keeps -0.5.
            Assert.Empty(Answered(Sub() Click(page.PerformTrimButton)))
            Assert.Contains(mMessages, Function(m) m.StartsWith("Accumulated trim is below"))
            Assert.Equal(-0.5F, Register(instrument.Port, 2507))
        End Using
    End Sub

    <Fact>
    Public Sub ZeroTrimOnAZalrinexHeadOnlyPointsToTheControlPanel()
        Using instrument As New StandIn("--type ZALRINEX --serial SI000804")
            Dim page = Open(instrument, "SI000804", False)
            ' On a ZALRINEX head the control-panel prompt is the only box shown; nothing is docked
            ' or forced, and span adjust stays disabled.
            Assert.Equal({GetAPrompt("UseControlPanel")}, Answered(Sub() Click(page.ZeroAdjustPrompt)))
            Assert.Equal(DockStyle.None, page.ZeroAdjustPanel.Dock)
            Assert.Equal(1, New ZalrinexHost().GetInHibitState(instrument.Port, 1))
            Assert.False(page.SpanAdjustPrompt.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FieldZeroPassesWritesTimeAndUserAndFinishReturnsToTheLiveView()
        Using instrument As New StandIn("--serial SI000805")
            Dim page = Open(instrument, "SI000805", False)
            Click(page.GasCalibrationPrompt)
            Click(page.FieldZeroButton)
            Assert.Equal(DockStyle.Top, page.ZeroWizard1.Dock)
            ' Seconds since the start of 1970 by the local clock, taken just before the zero; the
            ' stamp the page writes to 1504 must fall within 30 seconds after it.
            Dim before = DateDiff(DateInterval.Second, New Date(1970, 1, 1), Now)
            Click(page.NextZero)
            Assert.Contains(GetAPrompt("PassedZero"), mMessages)
            ' Two registers (4 bytes, most significant first) hold the stamp; 1505 is read as 8
            ' registers, which are 16 ASCII bytes, with the padding trimmed.
            Assert.InRange(ToUInteger(Read(instrument.Port, 1504, 2)), CUInt(before), CUInt(before + 30))
            Assert.Equal(Environment.UserName, StringFromBytes(Read(instrument.Port, 1505, 8), 0, 16).Trim())
            ' After a pass the Next button becomes Finish, and a second click leaves the wizard
            ' for the live view with Timer1 polling again.
            Assert.Equal(GetAPrompt("Finish"), page.NextZero.Text)
            Click(page.NextZero)
            Assert.Equal(DockStyle.Fill, page.LiveViewPanel.Dock)
            Assert.True(page.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ProductionZeroIsOfferedToAServiceUserAndCancelReturnsToTheLiveView()
        ' This is set before the page opens, so the page sees a service user; Dispose sets it back
        ' to False for the other tests.
        gServiceUser = True
        Using instrument As New StandIn("--serial SI000806")
            Dim page = Open(instrument, "SI000806", False)
            Click(page.GasCalibrationPrompt)
            Assert.True(page.ProductionZeroButton.Visible And page.ProductionCalButton.Visible)
            Click(page.ProductionZeroButton)
            Assert.True(page.ObscurationWarning.Visible)
            Click(page.NextZero)
            Assert.Contains(GetAPrompt("PassedZero"), mMessages)
            Assert.Equal(Environment.UserName, StringFromBytes(Read(instrument.Port, 1505, 8), 0, 16).Trim())
            ' Cancel after a pass still returns to the live view: the zero panel is undocked and
            ' the live panel fills the page again.
            Click(page.CancelZero)
            Assert.Equal(DockStyle.None, page.MainZeroPanel.Dock)
            Assert.Equal(DockStyle.Fill, page.LiveViewPanel.Dock)
        End Using
    End Sub

    <Fact>
    Public Sub FieldCalibrationWritesTheGasLevelAndOnPassTimeAndUser()
        Using instrument As New StandIn("--serial SI000807 --gas 60")
            Dim page = Open(instrument, "SI000807", False)
            Click(page.GasCalibrationPrompt)
            Click(page.FieldCalButton)
            Click(page.NextCalPrompt)
            Assert.Equal(DockStyle.Fill, page.CalWizard2.Dock)
            ' The page's own read of the stored level (50) lands first, so it cannot overwrite the typed one.
            Assert.True(PumpUntil(Function() page.CalibrationLevelValue.Value = 50, 10))
            page.CalibrationLevelValue.Value = 60
            ' A checked inhibit (2) lasts through the wizard's steps until Finish.
            page.InHibitState.Checked = True
            Click(page.NextCalPrompt)
            Assert.Equal(DockStyle.Fill, page.calWizard3.Dock)
            Assert.Equal(2, New ZalrinexHost().GetInHibitState(instrument.Port, 1))
            ' Gas settling takes 45 readings 2 s apart: the same readings, closer together.
            Dim reading = ""
            ' Its ticks run only while the Click below pumps messages; each tick sets Timer4 back
            ' to 20 ms and keeps the last non-empty reading text, so a blank label at the end does
            ' not lose it.
            Dim faster As New Timer With {.Interval = 100}
            AddHandler faster.Tick, Sub()
                                        page.Timer4.Interval = 20
                                        If page.GasReadingValue.Text <> "" Then reading = page.GasReadingValue.Text
                                    End Sub
            faster.Start()
            Click(page.NextCalPrompt)
            faster.Dispose()
            Assert.Equal("Current gas reading: 60 %LEL", reading)
            Assert.Equal(GetAPrompt("ClickNextCalibrate"), page.ApplyingGasPrompt.Text)
            Dim before = DateDiff(DateInterval.Second, New Date(1970, 1, 1), Now)
            Click(page.NextCalPrompt)
            Assert.Equal(GetAPrompt("PassedCalibration"), page.ApplyingGasPrompt.Text)
            ' A pass stores the typed level 60 in 1501 (50 before), the time stamp in 1502 and the
            ' user name in 1503, which are read like 1504 and 1505 above.
            Assert.Equal(60.0F, Register(instrument.Port, 1501))
            Assert.InRange(ToUInteger(Read(instrument.Port, 1502, 2)), CUInt(before), CUInt(before + 30))
            Assert.Equal(Environment.UserName, StringFromBytes(Read(instrument.Port, 1503, 8), 0, 16).Trim())
            Click(page.NextCalPrompt)
            Assert.Equal(DockStyle.Fill, page.LiveViewPanel.Dock)
            ' Finish drops the checked inhibit state (2) back to 1.
            Assert.Equal(1, New ZalrinexHost().GetInHibitState(instrument.Port, 1))
        End Using
    End Sub

    <Fact>
    Public Sub SpanAdjustForcesTheFullScaleOutputThenSendsTheAdjustment()
        Using instrument As New StandIn("--serial SI000808")
            Dim page = Open(instrument, "SI000808", False)
            Assert.True(page.SpanAdjustPrompt.Enabled)
            Click(page.SpanAdjustPrompt)
            ' Span adjust expects 20, the full-scale loop, and forces output level 100 into 2503.
            Assert.Equal(20D, page.SpanUpdateValue.Value)
            Click(page.PerformSpanPrompt)
            Assert.Equal(100.0F, Register(instrument.Port, 2503))
            Assert.Equal(DockStyle.Top, page.SpanWizardTwo.Dock)
            page.SpanMeasuredLoop.Value = 19
            Assert.Equal({"Span adjusted by " & CSng(1 * 16 / 15)}, Answered(Sub() Click(page.PerformSpanPrompt)))
            Assert.Equal(CSng(16 / 15), Register(instrument.Port, 2508))
        End Using
    End Sub

    ''' <summary>Selects the instrument with Main.SelectItem, then creates and shows the page as Main does.</summary>
    Private Function Open(instrument As StandIn, serial As String, liveView As Boolean) As CalibrationForm
        PlaceRunTimeFiles()
        ' Main.Init loads the default language, then the chosen one (GetAPrompt needs both).
        GetPromptsFromFile(Application.StartupPath & "\Resources\English.lng", True)
        GetPromptsFromFile(Application.StartupPath & "\Resources\English.lng")
        Dim item As New ListViewItem({serial, "", "", instrument.Port, "", "", "", "1"})
        Using main As New Main
            ' SelectItem is private, so reflection calls it, and it must return True. The worker
            ' is only passed, never run, with progress on because BackgroundWorker refuses
            ' ReportProgress otherwise. The page gets only a Boolean, so Main itself need not be
            ' kept.
            Assert.True(CBool(GetType(Main).GetMethod("SelectItem", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {item, New BackgroundWorker With {.WorkerReportsProgress = True}})))
        End Using
        Dim page As New CalibrationForm(liveView)
        ' Subscribing before Show catches the messages raised while the page loads.
        AddHandler page.ShowMessage, AddressOf mMessages.Add
        page.Show()
        Return page
    End Function

    ''' <summary>Raises a control's Click as a mouse click does (the page's buttons are plain Controls).</summary>
    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so reflection calls it; this raises Click with no mouse event, no
        ' focus change and no check of Enabled.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action, answering each message box it shows; returns their texts.</summary>
    Private Shared Function Answered(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using answer As New Timer With {.Interval = 100}
            AddHandler answer.Tick,
                Sub()
                    ' Mono shows a message box as a form of type MessageBoxForm that holds its
                    ' text in the private field msgbox_text; each box found is read and then
                    ' closed, so the action can go on.
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            answer.Start()
            ' The action runs on this thread, and a box it opens blocks until a tick closes it;
            ' Using stops the timer before the texts are returned, and the list is empty if no box
            ' appeared.
            action()
        End Using
        Return texts
    End Function

    Private Shared Function Read(port As String, param As Integer, count As Integer) As Byte()
        ' The returned register bytes come most significant first, which is why the helpers below
        ' reverse them.
        Return New ModbusClass().ReadRegisters(port, 1, param, count)
    End Function

    Private Shared Function Register(port As String, param As Integer) As Single
        ' Two registers give 4 bytes, most significant first; reversing them suits BitConverter on
        ' a little-endian machine.
        Return BitConverter.ToSingle(Read(port, param, 2).Reverse().ToArray(), 0)
    End Function

    Private Shared Function ToUInteger(data As Byte()) As UInteger
        ' Uses the same byte order as Register; the tests use it for the 32-bit time stamps in
        ' 1502 and 1504.
        Return BitConverter.ToUInt32(data.Reverse().ToArray(), 0)
    End Function
End Class
