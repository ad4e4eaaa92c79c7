' Builds the calibration form's starting state. On load it disables the main menu, undocks and
' disables the six working panels, and fills every caption from GetAPrompt. It then sets up the
' reading chart with an empty 21-second window and a Y range taken from gZalrinexLayer.FSD. A
' BackgroundWorker reads calibration data from the instrument off the UI thread, and its completed
' handler copies the calibration level into the form. Split1Button_Click keeps exactly one of the
' three mode buttons selected and passes the click to that button's own handler.
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class CalibrationForm
    Inherits System.Windows.Forms.Form

    Private InProcess As Boolean = False
    Private mSeriesName As String = String.Empty
    Private mLoopCounter As Integer = 0
    ''' <summary>
    ''' Starting value for the chart's Y maximum; InitialiseValues replaces it with a value derived
    ''' from FSD.
    ''' </summary>
    Private mHighestReading As Single = 70
    Private mLowestReading As Single = -5
    Private PerformingZero As Boolean = False
    Private SpanPosition As Integer = 0
    Private FullScale As Single = 0
    Private ZeroScreenPosition As Integer = 1
    Private isProduction As Boolean = False
    Private CalScreenPosition As Integer = 1
    Private LiveViewMode As Boolean = False
    ''' <summary>
    ''' LiveViewMode must be stored here, because the Load handler reads it when the form is shown,
    ''' after construction.
    ''' </summary>
    Public Sub New(Optional bLiveView As Boolean = False)
        InitializeComponent()
        MoveWindowsWhenUndocked(Me)
        LiveViewMode = bLiveView
    End Sub
    ' LEL related
    Private Sub InitialisePrompts()
        Try
            ' initialise prompts
            ' button prompts
            ZeroAdjustPrompt.Text = GetAPrompt("ZeroSpan")
            GasCalibrationPrompt.Text = GetAPrompt("GasCalibration")
            ' Calibration prompts
            CalibrationLevelPrompt.Text = GetAPrompt("CalibrationLevel")
            ' Zero adjust prompts
            ProductionCalButton.Text = GetAPrompt("ProductionCalibration")
            FieldCalButton.Text = GetAPrompt("FieldCalibration")
            ProductionZeroButton.Text = GetAPrompt("ProductionZero")
            FieldZeroButton.Text = GetAPrompt("FieldZero")
            ' Obscuration level
            ObscurationLevelPrompt.Text = GetAPrompt("ObscurationLevel")
            ' Inhibit State
            InHibitState.Text = GetAPrompt("InhibitOutput")
            ' Analogue Output Updates
            AnalogueOutputUpdatePrompt.Text = GetAPrompt("UpdateAnalogue")
            AnalogueOutputUpdateInfoPrompt.Text = GetAPrompt("UpdateAnalogueInfo")
            ' Perform trim button
            PerformTrimButton.Text = GetAPrompt("PerformTrim")
            ' Span mA adjust
            SpanPrompt.Text = GetAPrompt("Span")
            CurrentSpanOutput.Text = GetAPrompt("SetYourLoopCurrent")
            SpanAdjustPrompt.Text = GetAPrompt("SpanAdjust")
            PerformSpanPrompt.Text = GetAPrompt("Next")
            CancelSpanPrompt.Text = GetAPrompt("Cancel")
            MeasuredSpanPrompt.Text = GetAPrompt("SetMeasuredLoop")
            ' Both warnings deliberately share one prompt key.
            SpanWarning.Text = GetAPrompt("OutputForced")
            ZeroTrimWarning.Text = GetAPrompt("OutputForced")
            ' Spanning wizard
            DonePrompt.Visible = False
            DonePrompt.Text = GetAPrompt("Done")
            AOutReadingValue.Text = GetAPrompt("InstrumentLoop") & ":"
            CurrentSpanValue.Text = GetAPrompt("InstrumentLoop") & ":"
            ObscurationPrompt.Text = GetAPrompt("ObscurationLevel") & ": "
            ' Starts at 0 %LEL before any reading has arrived.
            GasReadingValue.Text = GetAPrompt("CurrentGasReading") & ": 0 %LEL"
            PerformZeroPrompt.Text = GetAPrompt("EnsureZero")
            GasLevelPrompt.Text = GetAPrompt("EnterCalibrationLevel")
            GasSupplyMessage.Text = GetAPrompt("ConnectGasSupply")
            CheckBox1.Text = GetAPrompt("InhibitOutput")
            CleanAirWarning.Text = GetAPrompt("EnsureCleanAir")
            ObscurationWarning.Text = GetAPrompt("FactoryZeroWarning")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The Finally block re-enables the menu and restores the cursor even when a step throws, so
    ''' the form can never leave the menu disabled.
    ''' </summary>
    Private Sub CalibrationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'disable main menu items
            Cursor = Cursors.WaitCursor
            RaiseEvent SetMenuState(False)
            InProcess = False
            ' Panels are undocked and disabled before captions and values are set, so no working
            ' panel is active while the form initialises.
            MoveOffScreen()
            InitialisePrompts()
            InitialiseValues()
            ' This test is case-sensitive and has no trimming, unlike the identification test in
            ' InitialiseValues.
            If gZalrinexLayer.Identification = "IRmax" Then
                SpanAdjustPrompt.Enabled = True
            Else
                SpanAdjustPrompt.Enabled = False
            End If
            ' Live view collapses both left-hand panels and opens gas calibration directly.
            ' Because it calls GasCalibrationPrompt_Click rather than Split1Button_Click, the
            ' buttons' Selected flags are not updated.
            If LiveViewMode Then
                Application.DoEvents()
                spltCalib.Panel1Collapsed = True
                SplitContainer2.Panel1Collapsed = True
                GasCalibrationPrompt_Click(sender, e)
            End If
        Catch ex As Exception

        Finally
            Application.DoEvents()
            RaiseEvent SetMenuState(True)
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Setting Dock to None leaves each panel at its designer position and size instead of filling
    ''' its container. Enabled = False blocks input until a mode turns the panel back on.
    ''' </summary>
    Private Sub MoveOffScreen()
        Try
            SpanAdjustPanel.Dock = DockStyle.None
            SpanAdjustPanel.Enabled = False
            ZeroAdjustPanel.Dock = DockStyle.None
            ZeroAdjustPanel.Enabled = False
            GasCalibrationPanel.Dock = DockStyle.None
            GasCalibrationPanel.Enabled = False

            SpanPanel.Dock = DockStyle.None
            SpanPanel.Enabled = False

            SpanWizardOne.Dock = DockStyle.None
            SpanWizardOne.Enabled = False

            SpanWizardTwo.Dock = DockStyle.None
            SpanWizardTwo.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub InitialiseValues()
        Try

            Dim nHighestReading As Single = 0
            Dim bIRMaxUnit As Boolean = False
            ' The identification is trimmed and upper-cased, so " irmax " also counts as an IRmax
            ' unit here.
            If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then bIRMaxUnit = True

            ' Worked example: an IRmax with FSD 20 gets a maximum of 1600 / 20 = 80; any other
            ' unit with FSD 100 gets 10000 / 100 = 100. The second argument to CheckForNan is the
            ' value used when FSD is not a number.
            If bIRMaxUnit Then
                ' irmax
                nHighestReading = 1600 / CheckForNan(gZalrinexLayer.FSD, 20)
            Else
                ' cms infrared
                nHighestReading = 10000 / CheckForNan(gZalrinexLayer.FSD, 100)
            End If
            mHighestReading = nHighestReading

            mLowestReading = -5
            mSeriesName = gZalrinexLayer.SerialNumber
            RenrirenChart.Series.Clear()
            RenrirenChart.Titles.Add(GetAPrompt("Reading"))
            RenrirenChart.Series.Add(gZalrinexLayer.Identification)
            RenrirenChart.Series(0).ChartType = SeriesChartType.Line
            RenrirenChart.ChartAreas(0).AxisX.MinorGrid.LineColor = Color.White
            RenrirenChart.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.White
            RenrirenChart.ChartAreas(0).AxisY.MinorGrid.LineColor = Color.White
            RenrirenChart.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.White
            RenrirenChart.ChartAreas(0).AxisY.Title = gZalrinexLayer.DisplayUnits
            RenrirenChart.ChartAreas(0).AxisX.Title = GetAPrompt("Seconds")
            ' Adds 21 transparent zero points at X = -21 to -1. This fills the time window without
            ' showing any visible data.
            For i = -21 To -1
                RenrirenChart.Series.First.Points.AddXY(i, 0)
                With RenrirenChart.Series.First.Points.Last
                    .Color = Color.Transparent
                    .MarkerStyle = MarkerStyle.Circle
                End With
            Next

            ' Both axis limits are rounded to one decimal place, so a computed maximum such as
            ' 1600 / 30 becomes 53.3.
            RenrirenChart.ChartAreas(0).AxisY.Minimum = Math.Round(mLowestReading, 1)
            RenrirenChart.ChartAreas(0).AxisY.Maximum = Math.Round(mHighestReading, 1)

            ' Fixes the X axis to the same -21 to -1 seconds span as the placeholder points.
            RenrirenChart.ChartAreas(0).AxisX.Maximum = -1
            RenrirenChart.ChartAreas(0).AxisX.Minimum = -21
            ' create the background worker
            Dim bgwCal As New BackgroundWorker()
            ' attach the events
            AddHandler bgwCal.DoWork, AddressOf Me.bgwCal_DoWork
            ' The worker is started from the UI thread during Load, so RunWorkerCompleted is
            ' raised back on the UI thread and may touch controls.
            AddHandler bgwCal.RunWorkerCompleted, AddressOf Me.bgwCal_RunWorkerCompleted
            ' start the background worker
            bgwCal.RunWorkerAsync()
        Catch ex As Exception
            ' Unlike the other handlers in this class, failures here are written to the console
            ' rather than silently discarded.
            Console.WriteLine(ex.Message)
            Console.WriteLine(ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Runs off the UI thread. A failed read is swallowed, and the completed handler then shows
    ''' whatever calibration level gZalrinexLayer already holds.
    ''' </summary>
    Private Sub bgwCal_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' fetch the caibration info
            gZalrinexLayer.ReadCalibration(gPortName, gModbusAddress)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' DecimalPlaces is set before Value so the level is shown at the instrument's precision. If
    ''' the conversion or the assignment throws, the control keeps its previous value.
    ''' </summary>
    Private Sub bgwCal_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            CalibrationLevelValue.DecimalPlaces = gZalrinexLayer.DefaultDecimalPointPoint
            CalibrationLevelValue.Value = CDec(CheckForNan(gZalrinexLayer.CalibrationLevel, 0))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles the three mode buttons. The clicked button is marked selected and the other two are
    ''' cleared, so exactly one stays highlighted.
    ''' </summary>
    Private Sub Split1Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZeroAdjustPrompt.Click, _
                GasCalibrationPrompt.Click, SpanAdjustPrompt.Click
        ' what button did they click?
        Dim CalibrationButton As Renriren.Button = CType(sender, Renriren.Button)
        ' turn them all off
        CalibrationButton.Selected = True
        If CalibrationButton IsNot ZeroAdjustPrompt Then ZeroAdjustPrompt.Selected = False
        If CalibrationButton IsNot GasCalibrationPrompt Then GasCalibrationPrompt.Selected = False
        If CalibrationButton IsNot SpanAdjustPrompt Then SpanAdjustPrompt.Selected = False
        ' Select Case True runs the first case whose reference comparison is true, passing the
        ' click to that mode's own handler.
        Select Case True
            Case sender Is ZeroAdjustPrompt
                ZeroAdjustPrompt_Click(sender, e)
            Case sender Is GasCalibrationPrompt
                GasCalibrationPrompt_Click(sender, e)
            Case sender Is SpanAdjustPrompt
                SpanAdjustPrompt_Click(sender, e)
        End Select
    End Sub
End Class
