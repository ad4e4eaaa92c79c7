Imports System.Drawing
Imports System.Reflection

''' <summary>Drives Main through its own controls and handlers (its controls and handlers are not public).</summary>
Friend Module MainWindow
    ''' <summary>
    ''' Public and non-public instance members are both searched, so Ctl and Run can reach Main's
    ''' non-public controls and handlers as well as its public ones.
    ''' </summary>
    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Starts Main as the program does (Load runs Init) with no instrument selected.</summary>
    Public Function OpenMain() As Main
        PlaceRunTimeFiles()
        ' Clearing the flag first means a selection made in an earlier test cannot carry over into
        ' this window.
        gInstrumentSelected = False
        Dim m As New Main
        m.Show()
        ' This pumps the messages queued by Show, so the window is laid out before the caller
        ' reads its controls.
        Application.DoEvents()
        Return m
    End Function

    Public Function Ctl(owner As Object, name As String) As Object
        ' Ctl looks the control up as a property and returns it as Object, so callers use late
        ' binding (.Checked, .Text); an unknown name makes GetProperty return Nothing and the call
        ' then throws NullReferenceException.
        Return owner.GetType().GetProperty(name, Members).GetValue(owner)
    End Function

    Public Function Run(owner As Object, name As String, ParamArray args() As Object) As Object
        ' GetMethod by name alone throws AmbiguousMatchException if the method is overloaded, so
        ' Run suits only handlers with one signature.
        Return owner.GetType().GetMethod(name, Members).Invoke(owner, args)
    End Function

    ''' <summary>A click as the mouse makes it (the program's buttons are owner-drawn Controls).</summary>
    Public Sub Click(c As Control)
        ' OnClick raises Click without any mouse messages and without looking at Enabled or
        ' Visible, so a test must check those states itself when they matter.
        GetType(Control).GetMethod("OnClick", Members).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Detect Instruments with the given options; waits until the scan has ended.</summary>
    Public Function Scan(m As Main, full As Boolean, stopOnFirst As Boolean, Optional seconds As Integer = 120) As ListView
        Ctl(m, "PerformScan").Checked = full
        Ctl(m, "StopOnFirst").Checked = stopOnFirst
        Click(Ctl(m, "DetectInstrumentsButton"))
        ' The toolstrip panel being enabled again is taken as the end of the scan; on timeout the
        ' assert message carries the whole log, which shows how far the scan got.
        Assert.True(PumpUntil(Function() Ctl(m, "pnlToolstrip").Enabled, seconds), "scan did not end: " & Log(m))
        Return Ctl(m, "ConfiguredPorts")
    End Function

    Public Function Listed(list As ListView, port As String) As ListViewItem
        ' Sub-item 3 holds the port (see the row checked in the quick-scan test), so a row is
        ' found by port, and Nothing comes back when no row has it.
        Return list.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(3).Text = port)
    End Function

    ''' <summary>Selects the item as a click in the list does; waits for the five reads.</summary>
    Public Sub SelectItem(m As Main, item As ListViewItem)
        ' Setting Selected raises the list's selection handling as a click would; the wait then
        ' needs bgwSelect idle and the toolstrip enabled, up to 30 seconds.
        item.Selected = True
        Assert.True(PumpUntil(Function() Not Ctl(m, "bgwSelect").IsBusy AndAlso Ctl(m, "pnlToolstrip").Enabled, 30))
    End Sub

    Public Function Log(m As Main) As String
        ' The log is the text of theMessage, so tests check it with Contains or EndsWith on the
        ' prompts it gathers.
        Return Ctl(m, "theMessage").Text
    End Function

    ''' <summary>The open page: the MDI child that is shown.</summary>
    Public Function Page(m As Main) As Form
        ' When no child is visible this gives Nothing, which tests use to mean that no page is
        ' open.
        Return m.MdiChildren.LastOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Whether the user sees the control: its native window lies inside Main's client area.</summary>
    Public Function OnScreen(m As Main, c As Control) As Boolean
        ' Only position is tested: the point (1,1) inside the control is mapped to the screen and
        ' must fall in Main's client rectangle, so a control moved out of that area reads False,
        ' but one merely covered by a sibling would still read True.
        Return m.RectangleToScreen(m.ClientRectangle).Contains(c.PointToScreen(New Point(1, 1)))
    End Function

    ''' <summary>Answers the next message box (a modal form) from within its own message loop.</summary>
    Public Sub AnswerMessageBox(answer As DialogResult, Optional asked As List(Of String) = Nothing)
        ' The form Timer ticks on the UI thread, so it still fires inside the message box's own
        ' modal loop; it must be armed before the click that opens the box, since that click does
        ' not return until the box closes.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The list is copied first because closing a form changes
                               ' Application.OpenForms during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal Then
                                       ' Stopping on the first modal form found makes each call
                                       ' answer one box, so a later question needs a new call.
                                       t.Stop()
                                       ' The caption is recorded, and the Home test later checks
                                       ' it against "Confirm".
                                       If asked IsNot Nothing Then asked.Add(f.Text)
                                       ' Setting DialogResult on a modal form ends its ShowDialog,
                                       ' which returns this answer to the code that asked.
                                       f.DialogResult = answer
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub
End Module

''' <summary>The Main window's jobs against the stand-in instruments.</summary>
Public Class MainTests

    <Fact>
    Public Sub QuickScanListsEachInstrumentOnEveryPortWithinAddresses1To5()
        ' Address 2 lies inside the quick scan's range of 1 to 5 and address 7 lies outside it, so
        ' only the near instrument should be listed.
        Using near As New StandIn("--type ZALRINEX --address 2 --serial SI000602"), far As New StandIn("--type IRmax --address 7 --serial SI000607")
            Dim m = OpenMain()
            Try
                Dim list = Scan(m, False, False)
                Dim item = Listed(list, near.Port)
                Assert.NotNull(item)
                ' Sub-item 4 is left out by its index; the seven remaining texts run in column
                ' order, so the address "2" is sub-item 7.
                Assert.Equal({"SI000602", "ZALRINEX", "1", near.Port, "SI000602", "V1.05", "2"}, item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Where(Function(s, i) i <> 4).Select(Function(s) s.Text).ToArray())
                Assert.Null(Listed(list, far.Port))
                Dim ports = My.Computer.Ports.SerialPortNames
                Assert.All(ports, Sub(p) Assert.Contains(GetAPrompt("Scanning") & p, Log(m)))
                ' Each port gets five probe steps and Max has one step more, so with 3 ports Max
                ' is 16 and a finished scan leaves Value at 15.
                Assert.Equal(ports.Count * 5 + 1, Ctl(m, "ProgressBar1").Max)
                Assert.Equal(ports.Count * 5, Ctl(m, "ProgressBar1").Value)
                Assert.Equal(GetAPrompt("DetectedInstruments") & ": " & list.Items.Count, Ctl(m, "DetectedCountPrompt").Text)
                Assert.True(OnScreen(m, list))
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FullScanFindsTheInstrumentAtAddress7()
        Using far As New StandIn("--type IRmax --address 7 --serial SI000607")
            Dim m = OpenMain()
            Try
                ' Stop on first keeps the full scan short: 244 silent addresses take ~100 s a port.
                Dim item = Listed(Scan(m, True, True, 300), far.Port)
                Assert.NotNull(item)
                Assert.Equal("7", item.SubItems(7).Text)
                ' A full scan counts 244 addresses per port, so with 2 ports Max is 2 × 244 + 1 =
                ' 489.
                Assert.Equal(My.Computer.Ports.SerialPortNames.Count * 244 + 1, Ctl(m, "ProgressBar1").Max)
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StopOnFirstEndsTheScanAtTheFirstInstrument()
        ' Both instruments answer at address 1 on their own ports, so without stop on first two
        ' rows would appear; with it the scan cancels after the first and exactly one row remains.
        Using one As New StandIn("--address 1"), two As New StandIn("--type ZALRINEX --address 1")
            Dim m = OpenMain()
            Try
                Assert.Equal(1, Scan(m, False, True).Items.Count)
                Assert.Contains(GetAPrompt("Cancelled"), Log(m))
                Assert.Equal(GetAPrompt("DetectedInstruments") & ": 1", Ctl(m, "DetectedCountPrompt").Text)
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StopScanEndsARunningScan()
        ' Address 200 is reached only by a full scan, and late in it, so stopping early must leave
        ' this instrument unlisted.
        Using instrument As New StandIn("--address 200")
            Dim m = OpenMain()
            Try
                Ctl(m, "PerformScan").Checked = True
                Ctl(m, "StopOnFirst").Checked = False
                Click(Ctl(m, "DetectInstrumentsButton"))
                ' Waiting for three progress steps makes sure the scan is under way before Stop is
                ' clicked.
                Assert.True(PumpUntil(Function() Ctl(m, "ProgressBar1").Value >= 3, 20))
                Click(Ctl(m, "StopScanButton"))
                ' A full scan of every port takes minutes; cancelled, it ends after the probe under way.
                Assert.True(PumpUntil(Function() Ctl(m, "pnlToolstrip").Enabled, 10))
                Assert.Contains(GetAPrompt("Cancelled"), Log(m))
                Assert.Null(Listed(Ctl(m, "ConfiguredPorts"), instrument.Port))
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SelectingTheInstrumentReadsItAndOpensDeviceSummary()
        Using instrument As New StandIn("--type ZALRINEX --address 3 --serial SI000603")
            Dim m = OpenMain()
            Try
                SelectItem(m, Listed(Scan(m, False, False), instrument.Port))
                For i = 1 To 5
                    ' Selection reads the instrument in five steps, and each one logs its own
                    ' "Reading: i/5" line.
                    Assert.Contains(GetAPrompt("Reading") & ": " & i & "/5", Log(m))
                Next
                Dim summary = Assert.IsType(Of QuickInfo)(Page(m))
                Assert.Equal("SI000603", Ctl(summary, "SerialNumberValue").Text)
                Assert.Equal("ZALRINEX", Ctl(summary, "InstrumentTypeValue").Text)
                Assert.Equal("Methane", Ctl(summary, "DisplayNameValue").Text)
                Assert.Equal("3", Ctl(summary, "ModbusAddressValue").Text)
                ' The page is seen: the welcome and list panels no longer cover it.
                Assert.True(OnScreen(m, summary))
                Assert.False(OnScreen(m, Ctl(m, "ConfiguredPanel")))
                Assert.True(Ctl(m, "MenuPanel").Visible)
                Assert.True(Ctl(m, "MenuQuickInfo").Selected)
                ' The header fields show type, serial, version and the user level, in that order.
                Assert.Equal({"ZALRINEX", "SI000603", "V1.05", GetAPrompt("StandardUser")}, {"valType", "valSer", "valVer", "valUser"}.Select(Function(n) CStr(Ctl(m, n).Text)).ToArray())
                Assert.True(gInstrumentSelected)
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAnInstrumentThatNoLongerAnswersShowsTheFailure()
        Using other As New StandIn("--address 5")
            Dim m = OpenMain()
            Try
                Dim item As ListViewItem, list As ListView
                ' The instrument is disposed after the scan but before selection, so its row stays
                ' listed while the reads fail.
                Using instrument As New StandIn("--address 4")
                    list = Scan(m, False, False)
                    item = Listed(list, instrument.Port)
                End Using
                SelectItem(m, item)
                Assert.EndsWith(GetAPrompt("ScanCompleteFailCheck") & vbCrLf, Log(m))
                Assert.False(gInstrumentSelected)
                Assert.Null(Page(m))
                ' Picking the other instrument first clears the failed one's selection.
                SelectItem(m, Listed(list, other.Port))
                Assert.IsType(Of QuickInfo)(Page(m))
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsPageForTheSelectedInstrument()
        Using instrument As New StandIn("--type ZALRINEX --address 5")
            Dim m = OpenMain()
            Try
                SelectItem(m, Listed(Scan(m, False, False), instrument.Port))
                ' The feedback bar's height is taken before any page switch, so the final check
                ' shows that no page resized it.
                Dim barHeight = Ctl(m, "tlpFeedback").Height
                ' menuLive expects CalibrationForm like MenuCalibrate just before it; since the
                ' wait compares form instances, menuLive must show a different CalibrationForm
                ' instance or the wait times out.
                For Each pair In {("MenuConfigure", GetType(ConfigurationForm)), ("MenuCalibrate", GetType(CalibrationForm)),
                                  ("menuFaults", GetType(FaultStatusForm)), ("menuLive", GetType(CalibrationForm)),
                                  ("mnuRamp", GetType(RampSignalForm)), ("MenuQuickInfo", GetType(QuickInfo))}
                    Dim before = Page(m)
                    Click(Ctl(m, pair.Item1))
                    ' MenuPanel must be enabled again as well, so the loop never clicks the next
                    ' button while a page is still opening.
                    Assert.True(PumpUntil(Function() Page(m) IsNot before AndAlso Page(m) IsNot Nothing AndAlso Ctl(m, "MenuPanel").Enabled, 20), pair.Item1)
                    Assert.IsType(pair.Item2, Page(m))
                    Assert.Equal(1, m.MdiChildren.Count(Function(f) f.Visible))
                    Assert.True(Ctl(m, pair.Item1).Selected)
                    Assert.True(OnScreen(m, Page(m)))
                Next
                Assert.Equal(barHeight, Ctl(m, "tlpFeedback").Height)
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub HomeAsksFirstWhenAnInstrumentIsSelected()
        Using instrument As New StandIn("--address 3")
            Dim m = OpenMain()
            Try
                SelectItem(m, Listed(Scan(m, False, False), instrument.Port))
                Dim asked As New List(Of String)
                ' The answer is armed before the click, since the click blocks inside the
                ' confirmation box until the timer answers it.
                AnswerMessageBox(DialogResult.No, asked)
                Click(Ctl(m, "HomeToolStripMenuItem1"))
                Assert.Equal({"Confirm"}, asked)
                Assert.IsType(Of QuickInfo)(Page(m))
                Assert.True(gInstrumentSelected)

                AnswerMessageBox(DialogResult.Yes, asked)
                Click(Ctl(m, "HomeToolStripMenuItem1"))
                ' The second Home click asks again, so the list grows to two captions.
                Assert.Equal(2, asked.Count)
                Assert.Null(Page(m))
                Assert.False(gInstrumentSelected)
                ' With the selection gone the opening screen fills the window again and the detect
                ' button is back in view.
                Assert.Equal(DockStyle.Fill, Ctl(m, "OpeningScreen").Dock)
                Assert.True(OnScreen(m, Ctl(m, "DetectInstrumentsButton")))
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnInstrumentWithAVersionThatIsNotANumberIsReportedAndTheScanEnds()
        Using instrument As New StandIn("--version VB1.05")
            Dim m = OpenMain()
            Try
                Assert.Null(Listed(Scan(m, False, False), instrument.Port))
                ' The log quotes part of the rejected version text, and the scan ends with the
                ' failure prompt instead of listing the instrument.
                Assert.Contains("""B1""", Log(m))
                Assert.EndsWith(GetAPrompt("ScanCompleteFailCheck") & vbCrLf, Log(m))
            Finally
                m.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ClosingKeepsScanOptionsAndWindowPlaceForTheNextStart()
        Dim m = OpenMain()
        Ctl(m, "PerformScan").Checked = True
        Ctl(m, "StopOnFirst").Checked = True
        m.Bounds = New Rectangle(40, 30, 900, 600)
        m.Close()
        m = OpenMain()
        Try
            Assert.True(Ctl(m, "PerformScan").Checked)
            Assert.True(Ctl(m, "StopOnFirst").Checked)
            ' Full scan checked when the window last closed gives gFullAddressScan the value 1
            ' after the next start.
            Assert.Equal(1, gFullAddressScan)
            Assert.Equal(New Rectangle(40, 30, 900, 600), m.Bounds)
        Finally
            ' The options are cleared again so later tests start with a quick scan that does not
            ' stop at the first instrument.
            Ctl(m, "PerformScan").Checked = False
            Ctl(m, "StopOnFirst").Checked = False
            m.Close()
        End Try
        ' A run that ended without closing kept its language but no window place.
        Using common = Application.UserAppDataRegistry.OpenSubKey("ZALRINEX\Common", True)
            For Each name In {"MainLeft", "MainTop", "MainWidth", "MainHeight", "MainState"}
                ' DeleteValue throws when a value is missing, so this step also confirms that
                ' closing wrote all five placement values.
                common.DeleteValue(name)
            Next
        End Using
        m = OpenMain()
        Try
            ' With no stored placement, the window opens at 10,10 with a size of 1000 by 650.
            Assert.Equal(New Rectangle(10, 10, 1000, 650), m.Bounds)
        Finally
            m.Close()
        End Try
    End Sub

End Class
