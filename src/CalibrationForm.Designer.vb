Partial Class CalibrationForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim OrangeSet1 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeSet9 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeSet10 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeDialogSet4 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet6 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeSet3 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeSet4 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeSet6 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeSet7 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim OrangeDialogSet2 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet5 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet7 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet8 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet9 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim OrangeDialogSet10 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Me.spltCalib = New System.Windows.Forms.SplitContainer()
        Me.ZeroAdjustPanel = New System.Windows.Forms.Panel()
        Me.tlpZeroAdjust = New System.Windows.Forms.TableLayoutPanel()
        Me.AnalogueOutputUpdatePrompt = New System.Windows.Forms.Label()
        Me.AOutReadingValue = New System.Windows.Forms.Label()
        Me.mAmVPrompt = New System.Windows.Forms.Label()
        Me.AnalogueOutputUpdateValue = New System.Windows.Forms.NumericUpDown()
        Me.ZeroTrimWarning = New System.Windows.Forms.Label()
        Me.AnalogueOutputUpdateInfoPrompt = New System.Windows.Forms.Label()
        Me.GasCalibrationPanel = New System.Windows.Forms.Panel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.MainCalibrationPanel = New System.Windows.Forms.Panel()
        Me.tlpCalibrationPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CalWizardPanel = New System.Windows.Forms.Panel()
        Me.CalWizard1 = New System.Windows.Forms.Panel()
        Me.tlpCalWizard1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PerformZeroPrompt = New System.Windows.Forms.Label()
        Me.CalWizard2 = New System.Windows.Forms.Panel()
        Me.tlpCalWizard2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UOMPrompt = New System.Windows.Forms.Label()
        Me.CalibrationLevelValue = New System.Windows.Forms.NumericUpDown()
        Me.GasName = New System.Windows.Forms.Label()
        Me.CalibrationLevelPrompt = New System.Windows.Forms.Label()
        Me.GasLevelPrompt = New System.Windows.Forms.Label()
        Me.InHibitState = New System.Windows.Forms.CheckBox()
        Me.calWizard3 = New System.Windows.Forms.Panel()
        Me.tlpCalWizard3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GasSupplyMessage = New System.Windows.Forms.Label()
        Me.CalWizard4 = New System.Windows.Forms.Panel()
        Me.tlpCalWizard4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ApplyingGasPrompt = New System.Windows.Forms.Label()
        Me.GasReadingValue = New System.Windows.Forms.Label()
        Me.ObscurationLevelPrompt = New System.Windows.Forms.Label()
        Me.MainZeroPanel = New System.Windows.Forms.Panel()
        Me.tlpZeroMain = New System.Windows.Forms.TableLayoutPanel()
        Me.ZeroPanel = New System.Windows.Forms.Panel()
        Me.ZeroWizard1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CleanAirWarning = New System.Windows.Forms.Label()
        Me.ObscurationWarning = New System.Windows.Forms.Label()
        Me.ZeroWizard2 = New System.Windows.Forms.Panel()
        Me.tlpZeroWiz2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FinishPrompt = New System.Windows.Forms.Label()
        Me.LiveViewPanel = New System.Windows.Forms.Panel()
        Me.RenrirenChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ObscurationPrompt = New System.Windows.Forms.Label()
        Me.SpanAdjustPanel = New System.Windows.Forms.Panel()
        Me.SpanPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SpanWarning = New System.Windows.Forms.Label()
        Me.SpanWizardPanel = New System.Windows.Forms.Panel()
        Me.SpanWizardOne = New System.Windows.Forms.Panel()
        Me.tlpSpanWizardOne = New System.Windows.Forms.TableLayoutPanel()
        Me.SpanPrompt = New System.Windows.Forms.Label()
        Me.mAPrompt = New System.Windows.Forms.Label()
        Me.SpanUpdateValue = New System.Windows.Forms.NumericUpDown()
        Me.CurrentSpanOutput = New System.Windows.Forms.Label()
        Me.SpanWizardTwo = New System.Windows.Forms.Panel()
        Me.tlpSpanWizardTwo = New System.Windows.Forms.TableLayoutPanel()
        Me.CurrentSpanValue = New System.Windows.Forms.Label()
        Me.MeasuredSpanPrompt = New System.Windows.Forms.Label()
        Me.SpanMeasuredLoop = New System.Windows.Forms.NumericUpDown()
        Me.SpanmA2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.SpanAdjustPrompt = New RalvoTra.Renriren.Button()
        Me.GasCalibrationPrompt = New RalvoTra.Renriren.Button()
        Me.ZeroAdjustPrompt = New RalvoTra.Renriren.Button()
        Me.DonePrompt = New RalvoTra.Renriren.Button()
        Me.PerformTrimButton = New RalvoTra.Renriren.Button()
        Me.FieldCalButton = New RalvoTra.Renriren.Button()
        Me.ProductionCalButton = New RalvoTra.Renriren.Button()
        Me.FieldZeroButton = New RalvoTra.Renriren.Button()
        Me.ProductionZeroButton = New RalvoTra.Renriren.Button()
        Me.CancelCalPrompt = New RalvoTra.Renriren.Button()
        Me.NextCalPrompt = New RalvoTra.Renriren.Button()
        Me.CalProgress = New RalvoTra.Renriren.ProgressBar()
        Me.NextZero = New RalvoTra.Renriren.Button()
        Me.CancelZero = New RalvoTra.Renriren.Button()
        Me.ZeroProgress = New RalvoTra.Renriren.ProgressBar()
        Me.CancelSpanPrompt = New RalvoTra.Renriren.Button()
        Me.PerformSpanPrompt = New RalvoTra.Renriren.Button()
        CType(Me.spltCalib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltCalib.Panel1.SuspendLayout()
        Me.spltCalib.Panel2.SuspendLayout()
        Me.spltCalib.SuspendLayout()
        Me.ZeroAdjustPanel.SuspendLayout()
        Me.tlpZeroAdjust.SuspendLayout()
        CType(Me.AnalogueOutputUpdateValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GasCalibrationPanel.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.MainCalibrationPanel.SuspendLayout()
        Me.tlpCalibrationPanel.SuspendLayout()
        Me.CalWizardPanel.SuspendLayout()
        Me.CalWizard1.SuspendLayout()
        Me.tlpCalWizard1.SuspendLayout()
        Me.CalWizard2.SuspendLayout()
        Me.tlpCalWizard2.SuspendLayout()
        CType(Me.CalibrationLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.calWizard3.SuspendLayout()
        Me.tlpCalWizard3.SuspendLayout()
        Me.CalWizard4.SuspendLayout()
        Me.tlpCalWizard4.SuspendLayout()
        Me.MainZeroPanel.SuspendLayout()
        Me.tlpZeroMain.SuspendLayout()
        Me.ZeroPanel.SuspendLayout()
        Me.ZeroWizard1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.ZeroWizard2.SuspendLayout()
        Me.tlpZeroWiz2.SuspendLayout()
        Me.LiveViewPanel.SuspendLayout()
        CType(Me.RenrirenChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpanAdjustPanel.SuspendLayout()
        Me.SpanPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SpanWizardPanel.SuspendLayout()
        Me.SpanWizardOne.SuspendLayout()
        Me.tlpSpanWizardOne.SuspendLayout()
        CType(Me.SpanUpdateValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpanWizardTwo.SuspendLayout()
        Me.tlpSpanWizardTwo.SuspendLayout()
        CType(Me.SpanMeasuredLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'spltCalib
        '
        Me.spltCalib.BackColor = System.Drawing.Color.White
        Me.spltCalib.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltCalib.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spltCalib.IsSplitterFixed = True
        Me.spltCalib.Location = New System.Drawing.Point(0, 0)
        Me.spltCalib.Name = "spltCalib"
        '
        'spltCalib.Panel1
        '
        Me.spltCalib.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.spltCalib.Panel1.Controls.Add(Me.SpanAdjustPrompt)
        Me.spltCalib.Panel1.Controls.Add(Me.GasCalibrationPrompt)
        Me.spltCalib.Panel1.Controls.Add(Me.ZeroAdjustPrompt)
        '
        'spltCalib.Panel2
        '
        Me.spltCalib.Panel2.Controls.Add(Me.ZeroAdjustPanel)
        Me.spltCalib.Panel2.Controls.Add(Me.GasCalibrationPanel)
        Me.spltCalib.Panel2.Controls.Add(Me.SpanAdjustPanel)
        Me.spltCalib.Size = New System.Drawing.Size(823, 526)
        Me.spltCalib.SplitterDistance = 208
        Me.spltCalib.SplitterWidth = 1
        Me.spltCalib.TabIndex = 0
        '
        'ZeroAdjustPanel
        '
        Me.ZeroAdjustPanel.Controls.Add(Me.tlpZeroAdjust)
        Me.ZeroAdjustPanel.Location = New System.Drawing.Point(-20000, 0)
        Me.ZeroAdjustPanel.Name = "ZeroAdjustPanel"
        Me.ZeroAdjustPanel.Size = New System.Drawing.Size(1025, 557)
        Me.ZeroAdjustPanel.TabIndex = 15
        '
        'tlpZeroAdjust
        '
        Me.tlpZeroAdjust.AutoSize = True
        Me.tlpZeroAdjust.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpZeroAdjust.ColumnCount = 7
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tlpZeroAdjust.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpZeroAdjust.Controls.Add(Me.AnalogueOutputUpdatePrompt, 1, 2)
        Me.tlpZeroAdjust.Controls.Add(Me.AOutReadingValue, 1, 1)
        Me.tlpZeroAdjust.Controls.Add(Me.mAmVPrompt, 5, 2)
        Me.tlpZeroAdjust.Controls.Add(Me.AnalogueOutputUpdateValue, 4, 2)
        Me.tlpZeroAdjust.Controls.Add(Me.ZeroTrimWarning, 1, 5)
        Me.tlpZeroAdjust.Controls.Add(Me.DonePrompt, 3, 4)
        Me.tlpZeroAdjust.Controls.Add(Me.PerformTrimButton, 4, 4)
        Me.tlpZeroAdjust.Controls.Add(Me.AnalogueOutputUpdateInfoPrompt, 1, 3)
        Me.tlpZeroAdjust.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpZeroAdjust.Location = New System.Drawing.Point(0, 0)
        Me.tlpZeroAdjust.Name = "tlpZeroAdjust"
        Me.tlpZeroAdjust.RowCount = 7
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroAdjust.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpZeroAdjust.Size = New System.Drawing.Size(1025, 557)
        Me.tlpZeroAdjust.TabIndex = 19
        '
        'AnalogueOutputUpdatePrompt
        '
        Me.AnalogueOutputUpdatePrompt.AutoSize = True
        Me.tlpZeroAdjust.SetColumnSpan(Me.AnalogueOutputUpdatePrompt, 3)
        Me.AnalogueOutputUpdatePrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnalogueOutputUpdatePrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalogueOutputUpdatePrompt.Location = New System.Drawing.Point(220, 52)
        Me.AnalogueOutputUpdatePrompt.Name = "AnalogueOutputUpdatePrompt"
        Me.AnalogueOutputUpdatePrompt.Size = New System.Drawing.Size(414, 31)
        Me.AnalogueOutputUpdatePrompt.TabIndex = 2
        Me.AnalogueOutputUpdatePrompt.Text = "PROMPT"
        Me.AnalogueOutputUpdatePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AOutReadingValue
        '
        Me.AOutReadingValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AOutReadingValue.AutoSize = True
        Me.tlpZeroAdjust.SetColumnSpan(Me.AOutReadingValue, 4)
        Me.AOutReadingValue.Location = New System.Drawing.Point(220, 33)
        Me.AOutReadingValue.Name = "AOutReadingValue"
        Me.AOutReadingValue.Size = New System.Drawing.Size(514, 19)
        Me.AOutReadingValue.TabIndex = 17
        Me.AOutReadingValue.Text = "PROMPT: 0"
        Me.AOutReadingValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AOutReadingValue.Visible = False
        '
        'mAmVPrompt
        '
        Me.mAmVPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mAmVPrompt.AutoSize = True
        Me.mAmVPrompt.Location = New System.Drawing.Point(740, 58)
        Me.mAmVPrompt.Name = "mAmVPrompt"
        Me.mAmVPrompt.Size = New System.Drawing.Size(64, 19)
        Me.mAmVPrompt.TabIndex = 14
        Me.mAmVPrompt.Text = "PROMPT"
        '
        'AnalogueOutputUpdateValue
        '
        Me.AnalogueOutputUpdateValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnalogueOutputUpdateValue.DecimalPlaces = 3
        Me.AnalogueOutputUpdateValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.AnalogueOutputUpdateValue.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.AnalogueOutputUpdateValue.Location = New System.Drawing.Point(640, 55)
        Me.AnalogueOutputUpdateValue.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.AnalogueOutputUpdateValue.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.AnalogueOutputUpdateValue.Name = "AnalogueOutputUpdateValue"
        Me.AnalogueOutputUpdateValue.Size = New System.Drawing.Size(94, 25)
        Me.AnalogueOutputUpdateValue.TabIndex = 3
        '
        'ZeroTrimWarning
        '
        Me.ZeroTrimWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpZeroAdjust.SetColumnSpan(Me.ZeroTrimWarning, 5)
        Me.ZeroTrimWarning.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.ZeroTrimWarning.ForeColor = System.Drawing.Color.Red
        Me.ZeroTrimWarning.Location = New System.Drawing.Point(220, 151)
        Me.ZeroTrimWarning.Name = "ZeroTrimWarning"
        Me.ZeroTrimWarning.Size = New System.Drawing.Size(584, 150)
        Me.ZeroTrimWarning.TabIndex = 15
        Me.ZeroTrimWarning.Text = "PROMPT"
        Me.ZeroTrimWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZeroTrimWarning.Visible = False
        '
        'AnalogueOutputUpdateInfoPrompt
        '
        Me.AnalogueOutputUpdateInfoPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnalogueOutputUpdateInfoPrompt.AutoSize = True
        Me.tlpZeroAdjust.SetColumnSpan(Me.AnalogueOutputUpdateInfoPrompt, 4)
        Me.AnalogueOutputUpdateInfoPrompt.Location = New System.Drawing.Point(220, 83)
        Me.AnalogueOutputUpdateInfoPrompt.Name = "AnalogueOutputUpdateInfoPrompt"
        Me.AnalogueOutputUpdateInfoPrompt.Size = New System.Drawing.Size(514, 19)
        Me.AnalogueOutputUpdateInfoPrompt.TabIndex = 19
        Me.AnalogueOutputUpdateInfoPrompt.Text = "PROMPT"
        Me.AnalogueOutputUpdateInfoPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AnalogueOutputUpdateInfoPrompt.Visible = False
        '
        'GasCalibrationPanel
        '
        Me.GasCalibrationPanel.Controls.Add(Me.SplitContainer2)
        Me.GasCalibrationPanel.Location = New System.Drawing.Point(-20000, 0)
        Me.GasCalibrationPanel.Name = "GasCalibrationPanel"
        Me.GasCalibrationPanel.Size = New System.Drawing.Size(1041, 557)
        Me.GasCalibrationPanel.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel1.Controls.Add(Me.FieldCalButton)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProductionCalButton)
        Me.SplitContainer2.Panel1.Controls.Add(Me.FieldZeroButton)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProductionZeroButton)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.MainCalibrationPanel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.MainZeroPanel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LiveViewPanel)
        Me.SplitContainer2.Size = New System.Drawing.Size(1041, 557)
        Me.SplitContainer2.SplitterDistance = 175
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 16
        '
        'MainCalibrationPanel
        '
        Me.MainCalibrationPanel.Controls.Add(Me.tlpCalibrationPanel)
        Me.MainCalibrationPanel.Location = New System.Drawing.Point(-20000, 0)
        Me.MainCalibrationPanel.Name = "MainCalibrationPanel"
        Me.MainCalibrationPanel.Size = New System.Drawing.Size(840, 557)
        Me.MainCalibrationPanel.TabIndex = 18
        '
        'tlpCalibrationPanel
        '
        Me.tlpCalibrationPanel.ColumnCount = 6
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalibrationPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpCalibrationPanel.Controls.Add(Me.CancelCalPrompt, 2, 2)
        Me.tlpCalibrationPanel.Controls.Add(Me.NextCalPrompt, 3, 2)
        Me.tlpCalibrationPanel.Controls.Add(Me.CalWizardPanel, 1, 1)
        Me.tlpCalibrationPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCalibrationPanel.Location = New System.Drawing.Point(0, 0)
        Me.tlpCalibrationPanel.Name = "tlpCalibrationPanel"
        Me.tlpCalibrationPanel.RowCount = 4
        Me.tlpCalibrationPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpCalibrationPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalibrationPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalibrationPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpCalibrationPanel.Size = New System.Drawing.Size(840, 557)
        Me.tlpCalibrationPanel.TabIndex = 6
        '
        'CalWizardPanel
        '
        Me.tlpCalibrationPanel.SetColumnSpan(Me.CalWizardPanel, 4)
        Me.CalWizardPanel.Controls.Add(Me.CalWizard1)
        Me.CalWizardPanel.Controls.Add(Me.CalWizard2)
        Me.CalWizardPanel.Controls.Add(Me.calWizard3)
        Me.CalWizardPanel.Controls.Add(Me.CalWizard4)
        Me.CalWizardPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalWizardPanel.Location = New System.Drawing.Point(50, 33)
        Me.CalWizardPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.CalWizardPanel.Name = "CalWizardPanel"
        Me.CalWizardPanel.Size = New System.Drawing.Size(740, 300)
        Me.CalWizardPanel.TabIndex = 3
        '
        'CalWizard1
        '
        Me.CalWizard1.Controls.Add(Me.tlpCalWizard1)
        Me.CalWizard1.Location = New System.Drawing.Point(-20000, 0)
        Me.CalWizard1.Name = "CalWizard1"
        Me.CalWizard1.Size = New System.Drawing.Size(885, 280)
        Me.CalWizard1.TabIndex = 0
        '
        'tlpCalWizard1
        '
        Me.tlpCalWizard1.ColumnCount = 1
        Me.tlpCalWizard1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalWizard1.Controls.Add(Me.PerformZeroPrompt, 0, 0)
        Me.tlpCalWizard1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCalWizard1.Location = New System.Drawing.Point(0, 0)
        Me.tlpCalWizard1.Name = "tlpCalWizard1"
        Me.tlpCalWizard1.RowCount = 1
        Me.tlpCalWizard1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalWizard1.Size = New System.Drawing.Size(885, 280)
        Me.tlpCalWizard1.TabIndex = 1
        '
        'PerformZeroPrompt
        '
        Me.PerformZeroPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PerformZeroPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.PerformZeroPrompt.Location = New System.Drawing.Point(3, 0)
        Me.PerformZeroPrompt.Name = "PerformZeroPrompt"
        Me.PerformZeroPrompt.Size = New System.Drawing.Size(879, 280)
        Me.PerformZeroPrompt.TabIndex = 0
        Me.PerformZeroPrompt.Text = "PROMPT"
        Me.PerformZeroPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalWizard2
        '
        Me.CalWizard2.Controls.Add(Me.tlpCalWizard2)
        Me.CalWizard2.Location = New System.Drawing.Point(-20000, 0)
        Me.CalWizard2.Name = "CalWizard2"
        Me.CalWizard2.Size = New System.Drawing.Size(906, 333)
        Me.CalWizard2.TabIndex = 3
        '
        'tlpCalWizard2
        '
        Me.tlpCalWizard2.ColumnCount = 3
        Me.tlpCalWizard2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.66666!))
        Me.tlpCalWizard2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpCalWizard2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpCalWizard2.Controls.Add(Me.UOMPrompt, 2, 2)
        Me.tlpCalWizard2.Controls.Add(Me.CalibrationLevelValue, 1, 2)
        Me.tlpCalWizard2.Controls.Add(Me.GasName, 0, 1)
        Me.tlpCalWizard2.Controls.Add(Me.CalibrationLevelPrompt, 0, 2)
        Me.tlpCalWizard2.Controls.Add(Me.GasLevelPrompt, 0, 0)
        Me.tlpCalWizard2.Controls.Add(Me.InHibitState, 1, 3)
        Me.tlpCalWizard2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCalWizard2.Location = New System.Drawing.Point(0, 0)
        Me.tlpCalWizard2.Name = "tlpCalWizard2"
        Me.tlpCalWizard2.RowCount = 5
        Me.tlpCalWizard2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard2.Size = New System.Drawing.Size(906, 333)
        Me.tlpCalWizard2.TabIndex = 16
        '
        'UOMPrompt
        '
        Me.UOMPrompt.AutoSize = True
        Me.UOMPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UOMPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UOMPrompt.Location = New System.Drawing.Point(640, 74)
        Me.UOMPrompt.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.UOMPrompt.Name = "UOMPrompt"
        Me.UOMPrompt.Size = New System.Drawing.Size(263, 28)
        Me.UOMPrompt.TabIndex = 11
        Me.UOMPrompt.Text = "PROMPT"
        Me.UOMPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalibrationLevelValue
        '
        Me.CalibrationLevelValue.AutoSize = True
        Me.CalibrationLevelValue.DecimalPlaces = 2
        Me.CalibrationLevelValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalibrationLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CalibrationLevelValue.Location = New System.Drawing.Point(540, 77)
        Me.CalibrationLevelValue.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.CalibrationLevelValue.Name = "CalibrationLevelValue"
        Me.CalibrationLevelValue.Size = New System.Drawing.Size(94, 25)
        Me.CalibrationLevelValue.TabIndex = 4
        '
        'GasName
        '
        Me.GasName.AutoSize = True
        Me.tlpCalWizard2.SetColumnSpan(Me.GasName, 3)
        Me.GasName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GasName.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasName.Location = New System.Drawing.Point(3, 45)
        Me.GasName.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.GasName.Name = "GasName"
        Me.GasName.Size = New System.Drawing.Size(900, 19)
        Me.GasName.TabIndex = 15
        Me.GasName.Text = "PROMPT"
        Me.GasName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalibrationLevelPrompt
        '
        Me.CalibrationLevelPrompt.AutoSize = True
        Me.CalibrationLevelPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalibrationLevelPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalibrationLevelPrompt.Location = New System.Drawing.Point(3, 74)
        Me.CalibrationLevelPrompt.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.CalibrationLevelPrompt.Name = "CalibrationLevelPrompt"
        Me.CalibrationLevelPrompt.Size = New System.Drawing.Size(531, 28)
        Me.CalibrationLevelPrompt.TabIndex = 3
        Me.CalibrationLevelPrompt.Text = "PROMPT"
        Me.CalibrationLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GasLevelPrompt
        '
        Me.GasLevelPrompt.AutoSize = True
        Me.tlpCalWizard2.SetColumnSpan(Me.GasLevelPrompt, 3)
        Me.GasLevelPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GasLevelPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GasLevelPrompt.Location = New System.Drawing.Point(3, 10)
        Me.GasLevelPrompt.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.GasLevelPrompt.Name = "GasLevelPrompt"
        Me.GasLevelPrompt.Size = New System.Drawing.Size(900, 25)
        Me.GasLevelPrompt.TabIndex = 14
        Me.GasLevelPrompt.Text = "PROMPT"
        Me.GasLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InHibitState
        '
        Me.InHibitState.AutoSize = True
        Me.InHibitState.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InHibitState.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InHibitState.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHibitState.Location = New System.Drawing.Point(540, 115)
        Me.InHibitState.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.InHibitState.Name = "InHibitState"
        Me.InHibitState.Size = New System.Drawing.Size(94, 23)
        Me.InHibitState.TabIndex = 13
        Me.InHibitState.Text = "PROMPT"
        Me.InHibitState.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InHibitState.UseVisualStyleBackColor = True
        '
        'calWizard3
        '
        Me.calWizard3.Controls.Add(Me.tlpCalWizard3)
        Me.calWizard3.Location = New System.Drawing.Point(-20000, 0)
        Me.calWizard3.Name = "calWizard3"
        Me.calWizard3.Size = New System.Drawing.Size(799, 333)
        Me.calWizard3.TabIndex = 4
        '
        'tlpCalWizard3
        '
        Me.tlpCalWizard3.ColumnCount = 1
        Me.tlpCalWizard3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalWizard3.Controls.Add(Me.GasSupplyMessage, 0, 0)
        Me.tlpCalWizard3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCalWizard3.Location = New System.Drawing.Point(0, 0)
        Me.tlpCalWizard3.Name = "tlpCalWizard3"
        Me.tlpCalWizard3.RowCount = 1
        Me.tlpCalWizard3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpCalWizard3.Size = New System.Drawing.Size(799, 333)
        Me.tlpCalWizard3.TabIndex = 1
        '
        'GasSupplyMessage
        '
        Me.GasSupplyMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GasSupplyMessage.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GasSupplyMessage.Location = New System.Drawing.Point(3, 0)
        Me.GasSupplyMessage.Name = "GasSupplyMessage"
        Me.GasSupplyMessage.Size = New System.Drawing.Size(793, 333)
        Me.GasSupplyMessage.TabIndex = 0
        Me.GasSupplyMessage.Text = "PROMPT"
        Me.GasSupplyMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalWizard4
        '
        Me.CalWizard4.Controls.Add(Me.tlpCalWizard4)
        Me.CalWizard4.Location = New System.Drawing.Point(-20000, 0)
        Me.CalWizard4.Name = "CalWizard4"
        Me.CalWizard4.Size = New System.Drawing.Size(896, 333)
        Me.CalWizard4.TabIndex = 5
        '
        'tlpCalWizard4
        '
        Me.tlpCalWizard4.ColumnCount = 1
        Me.tlpCalWizard4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCalWizard4.Controls.Add(Me.ApplyingGasPrompt, 0, 0)
        Me.tlpCalWizard4.Controls.Add(Me.CalProgress, 0, 3)
        Me.tlpCalWizard4.Controls.Add(Me.GasReadingValue, 0, 2)
        Me.tlpCalWizard4.Controls.Add(Me.ObscurationLevelPrompt, 0, 1)
        Me.tlpCalWizard4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCalWizard4.Location = New System.Drawing.Point(0, 0)
        Me.tlpCalWizard4.Name = "tlpCalWizard4"
        Me.tlpCalWizard4.RowCount = 4
        Me.tlpCalWizard4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpCalWizard4.Size = New System.Drawing.Size(896, 333)
        Me.tlpCalWizard4.TabIndex = 10
        '
        'ApplyingGasPrompt
        '
        Me.ApplyingGasPrompt.AutoSize = True
        Me.ApplyingGasPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ApplyingGasPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ApplyingGasPrompt.Location = New System.Drawing.Point(3, 10)
        Me.ApplyingGasPrompt.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.ApplyingGasPrompt.Name = "ApplyingGasPrompt"
        Me.ApplyingGasPrompt.Size = New System.Drawing.Size(890, 25)
        Me.ApplyingGasPrompt.TabIndex = 1
        Me.ApplyingGasPrompt.Text = "PROMPT"
        Me.ApplyingGasPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GasReadingValue
        '
        Me.GasReadingValue.AutoSize = True
        Me.GasReadingValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GasReadingValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasReadingValue.Location = New System.Drawing.Point(3, 94)
        Me.GasReadingValue.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.GasReadingValue.Name = "GasReadingValue"
        Me.GasReadingValue.Size = New System.Drawing.Size(890, 19)
        Me.GasReadingValue.TabIndex = 2
        Me.GasReadingValue.Text = "PROMPT"
        Me.GasReadingValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObscurationLevelPrompt
        '
        Me.ObscurationLevelPrompt.AutoSize = True
        Me.ObscurationLevelPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObscurationLevelPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObscurationLevelPrompt.Location = New System.Drawing.Point(3, 55)
        Me.ObscurationLevelPrompt.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.ObscurationLevelPrompt.Name = "ObscurationLevelPrompt"
        Me.ObscurationLevelPrompt.Size = New System.Drawing.Size(890, 19)
        Me.ObscurationLevelPrompt.TabIndex = 9
        Me.ObscurationLevelPrompt.Text = "PROMPT"
        Me.ObscurationLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainZeroPanel
        '
        Me.MainZeroPanel.Controls.Add(Me.tlpZeroMain)
        Me.MainZeroPanel.Location = New System.Drawing.Point(-13146, 0)
        Me.MainZeroPanel.Name = "MainZeroPanel"
        Me.MainZeroPanel.Size = New System.Drawing.Size(906, 624)
        Me.MainZeroPanel.TabIndex = 17
        '
        'tlpZeroMain
        '
        Me.tlpZeroMain.ColumnCount = 6
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpZeroMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpZeroMain.Controls.Add(Me.NextZero, 3, 2)
        Me.tlpZeroMain.Controls.Add(Me.CancelZero, 2, 2)
        Me.tlpZeroMain.Controls.Add(Me.ZeroPanel, 1, 1)
        Me.tlpZeroMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpZeroMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpZeroMain.Name = "tlpZeroMain"
        Me.tlpZeroMain.RowCount = 4
        Me.tlpZeroMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpZeroMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpZeroMain.Size = New System.Drawing.Size(906, 624)
        Me.tlpZeroMain.TabIndex = 4
        '
        'ZeroPanel
        '
        Me.tlpZeroMain.SetColumnSpan(Me.ZeroPanel, 4)
        Me.ZeroPanel.Controls.Add(Me.ZeroWizard1)
        Me.ZeroPanel.Controls.Add(Me.ZeroWizard2)
        Me.ZeroPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZeroPanel.Location = New System.Drawing.Point(53, 36)
        Me.ZeroPanel.Name = "ZeroPanel"
        Me.ZeroPanel.Size = New System.Drawing.Size(800, 275)
        Me.ZeroPanel.TabIndex = 3
        '
        'ZeroWizard1
        '
        Me.ZeroWizard1.Controls.Add(Me.TableLayoutPanel3)
        Me.ZeroWizard1.Location = New System.Drawing.Point(-20000, 0)
        Me.ZeroWizard1.Name = "ZeroWizard1"
        Me.ZeroWizard1.Size = New System.Drawing.Size(906, 183)
        Me.ZeroWizard1.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox1, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.CleanAirWarning, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ObscurationWarning, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(906, 183)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(411, 122)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(83, 23)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "PROMPT"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CleanAirWarning
        '
        Me.CleanAirWarning.AutoSize = True
        Me.CleanAirWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CleanAirWarning.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.CleanAirWarning.Location = New System.Drawing.Point(3, 10)
        Me.CleanAirWarning.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.CleanAirWarning.Name = "CleanAirWarning"
        Me.CleanAirWarning.Size = New System.Drawing.Size(900, 25)
        Me.CleanAirWarning.TabIndex = 0
        Me.CleanAirWarning.Text = "PROMPT"
        Me.CleanAirWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ObscurationWarning
        '
        Me.ObscurationWarning.AutoSize = True
        Me.ObscurationWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObscurationWarning.ForeColor = System.Drawing.Color.Red
        Me.ObscurationWarning.Location = New System.Drawing.Point(3, 55)
        Me.ObscurationWarning.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.ObscurationWarning.Name = "ObscurationWarning"
        Me.ObscurationWarning.Size = New System.Drawing.Size(900, 19)
        Me.ObscurationWarning.TabIndex = 2
        Me.ObscurationWarning.Text = "PROMPT"
        Me.ObscurationWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZeroWizard2
        '
        Me.ZeroWizard2.Controls.Add(Me.tlpZeroWiz2)
        Me.ZeroWizard2.Location = New System.Drawing.Point(-20000, 0)
        Me.ZeroWizard2.Name = "ZeroWizard2"
        Me.ZeroWizard2.Size = New System.Drawing.Size(694, 327)
        Me.ZeroWizard2.TabIndex = 3
        '
        'tlpZeroWiz2
        '
        Me.tlpZeroWiz2.ColumnCount = 1
        Me.tlpZeroWiz2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpZeroWiz2.Controls.Add(Me.FinishPrompt, 0, 0)
        Me.tlpZeroWiz2.Controls.Add(Me.ZeroProgress, 0, 1)
        Me.tlpZeroWiz2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpZeroWiz2.Location = New System.Drawing.Point(0, 0)
        Me.tlpZeroWiz2.Name = "tlpZeroWiz2"
        Me.tlpZeroWiz2.RowCount = 2
        Me.tlpZeroWiz2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroWiz2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpZeroWiz2.Size = New System.Drawing.Size(694, 327)
        Me.tlpZeroWiz2.TabIndex = 2
        '
        'FinishPrompt
        '
        Me.FinishPrompt.AutoSize = True
        Me.FinishPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinishPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.FinishPrompt.Location = New System.Drawing.Point(3, 10)
        Me.FinishPrompt.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.FinishPrompt.Name = "FinishPrompt"
        Me.FinishPrompt.Size = New System.Drawing.Size(688, 25)
        Me.FinishPrompt.TabIndex = 1
        Me.FinishPrompt.Text = "PROMPT"
        Me.FinishPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinishPrompt.Visible = False
        '
        'LiveViewPanel
        '
        Me.LiveViewPanel.Controls.Add(Me.RenrirenChart)
        Me.LiveViewPanel.Controls.Add(Me.ObscurationPrompt)
        Me.LiveViewPanel.Location = New System.Drawing.Point(-13146, 3)
        Me.LiveViewPanel.Name = "LiveViewPanel"
        Me.LiveViewPanel.Size = New System.Drawing.Size(865, 475)
        Me.LiveViewPanel.TabIndex = 16
        '
        'RenrirenChart
        '
        ChartArea1.Name = "ChartArea1"
        Me.RenrirenChart.ChartAreas.Add(ChartArea1)
        Me.RenrirenChart.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Name = "Legend1"
        Me.RenrirenChart.Legends.Add(Legend1)
        Me.RenrirenChart.Location = New System.Drawing.Point(0, 31)
        Me.RenrirenChart.Name = "RenrirenChart"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.RenrirenChart.Series.Add(Series1)
        Me.RenrirenChart.Size = New System.Drawing.Size(865, 444)
        Me.RenrirenChart.TabIndex = 15
        Me.RenrirenChart.Text = "Chart1"
        '
        'ObscurationPrompt
        '
        Me.ObscurationPrompt.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObscurationPrompt.Location = New System.Drawing.Point(0, 0)
        Me.ObscurationPrompt.Name = "ObscurationPrompt"
        Me.ObscurationPrompt.Size = New System.Drawing.Size(865, 31)
        Me.ObscurationPrompt.TabIndex = 0
        Me.ObscurationPrompt.Text = "PROMPT"
        Me.ObscurationPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpanAdjustPanel
        '
        Me.SpanAdjustPanel.Controls.Add(Me.SpanPanel)
        Me.SpanAdjustPanel.Location = New System.Drawing.Point(-20000, 0)
        Me.SpanAdjustPanel.Name = "SpanAdjustPanel"
        Me.SpanAdjustPanel.Size = New System.Drawing.Size(1114, 624)
        Me.SpanAdjustPanel.TabIndex = 1
        '
        'SpanPanel
        '
        Me.SpanPanel.Controls.Add(Me.TableLayoutPanel1)
        Me.SpanPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpanPanel.Location = New System.Drawing.Point(0, 0)
        Me.SpanPanel.Name = "SpanPanel"
        Me.SpanPanel.Size = New System.Drawing.Size(1114, 624)
        Me.SpanPanel.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CancelSpanPrompt, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SpanWarning, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PerformSpanPrompt, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SpanWizardPanel, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1114, 624)
        Me.TableLayoutPanel1.TabIndex = 19
        '
        'SpanWarning
        '
        Me.SpanWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.SpanWarning, 4)
        Me.SpanWarning.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.SpanWarning.ForeColor = System.Drawing.Color.Red
        Me.SpanWarning.Location = New System.Drawing.Point(265, 266)
        Me.SpanWarning.Name = "SpanWarning"
        Me.SpanWarning.Size = New System.Drawing.Size(584, 100)
        Me.SpanWarning.TabIndex = 18
        Me.SpanWarning.Text = "PROMPT"
        Me.SpanWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpanWizardPanel
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SpanWizardPanel, 4)
        Me.SpanWizardPanel.Controls.Add(Me.SpanWizardOne)
        Me.SpanWizardPanel.Controls.Add(Me.SpanWizardTwo)
        Me.SpanWizardPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpanWizardPanel.Location = New System.Drawing.Point(265, 36)
        Me.SpanWizardPanel.Name = "SpanWizardPanel"
        Me.SpanWizardPanel.Size = New System.Drawing.Size(584, 194)
        Me.SpanWizardPanel.TabIndex = 19
        '
        'SpanWizardOne
        '
        Me.SpanWizardOne.Controls.Add(Me.tlpSpanWizardOne)
        Me.SpanWizardOne.Location = New System.Drawing.Point(-13180, 0)
        Me.SpanWizardOne.Name = "SpanWizardOne"
        Me.SpanWizardOne.Size = New System.Drawing.Size(628, 190)
        Me.SpanWizardOne.TabIndex = 16
        '
        'tlpSpanWizardOne
        '
        Me.tlpSpanWizardOne.ColumnCount = 3
        Me.tlpSpanWizardOne.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpSpanWizardOne.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSpanWizardOne.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSpanWizardOne.Controls.Add(Me.SpanPrompt, 0, 0)
        Me.tlpSpanWizardOne.Controls.Add(Me.mAPrompt, 2, 2)
        Me.tlpSpanWizardOne.Controls.Add(Me.SpanUpdateValue, 1, 2)
        Me.tlpSpanWizardOne.Controls.Add(Me.CurrentSpanOutput, 1, 1)
        Me.tlpSpanWizardOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSpanWizardOne.Location = New System.Drawing.Point(0, 0)
        Me.tlpSpanWizardOne.Name = "tlpSpanWizardOne"
        Me.tlpSpanWizardOne.RowCount = 4
        Me.tlpSpanWizardOne.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardOne.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardOne.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardOne.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSpanWizardOne.Size = New System.Drawing.Size(628, 190)
        Me.tlpSpanWizardOne.TabIndex = 15
        '
        'SpanPrompt
        '
        Me.SpanPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpanPrompt.AutoSize = True
        Me.tlpSpanWizardOne.SetColumnSpan(Me.SpanPrompt, 3)
        Me.SpanPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpanPrompt.Location = New System.Drawing.Point(3, 7)
        Me.SpanPrompt.Name = "SpanPrompt"
        Me.SpanPrompt.Size = New System.Drawing.Size(622, 19)
        Me.SpanPrompt.TabIndex = 7
        Me.SpanPrompt.Text = "PROMPT"
        Me.SpanPrompt.Visible = False
        '
        'mAPrompt
        '
        Me.mAPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mAPrompt.AutoSize = True
        Me.mAPrompt.Location = New System.Drawing.Point(153, 73)
        Me.mAPrompt.Name = "mAPrompt"
        Me.mAPrompt.Size = New System.Drawing.Size(472, 19)
        Me.mAPrompt.TabIndex = 14
        Me.mAPrompt.Text = "mA"
        '
        'SpanUpdateValue
        '
        Me.SpanUpdateValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpanUpdateValue.DecimalPlaces = 2
        Me.SpanUpdateValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.SpanUpdateValue.Location = New System.Drawing.Point(53, 70)
        Me.SpanUpdateValue.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.SpanUpdateValue.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.SpanUpdateValue.Name = "SpanUpdateValue"
        Me.SpanUpdateValue.Size = New System.Drawing.Size(94, 25)
        Me.SpanUpdateValue.TabIndex = 13
        Me.SpanUpdateValue.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CurrentSpanOutput
        '
        Me.CurrentSpanOutput.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpSpanWizardOne.SetColumnSpan(Me.CurrentSpanOutput, 2)
        Me.CurrentSpanOutput.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSpanOutput.Location = New System.Drawing.Point(53, 38)
        Me.CurrentSpanOutput.Name = "CurrentSpanOutput"
        Me.CurrentSpanOutput.Size = New System.Drawing.Size(572, 22)
        Me.CurrentSpanOutput.TabIndex = 8
        Me.CurrentSpanOutput.Text = "PROMPT"
        '
        'SpanWizardTwo
        '
        Me.SpanWizardTwo.Controls.Add(Me.tlpSpanWizardTwo)
        Me.SpanWizardTwo.Location = New System.Drawing.Point(-13180, 0)
        Me.SpanWizardTwo.Name = "SpanWizardTwo"
        Me.SpanWizardTwo.Size = New System.Drawing.Size(531, 224)
        Me.SpanWizardTwo.TabIndex = 17
        '
        'tlpSpanWizardTwo
        '
        Me.tlpSpanWizardTwo.ColumnCount = 3
        Me.tlpSpanWizardTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpSpanWizardTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpSpanWizardTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSpanWizardTwo.Controls.Add(Me.CurrentSpanValue, 0, 0)
        Me.tlpSpanWizardTwo.Controls.Add(Me.MeasuredSpanPrompt, 1, 1)
        Me.tlpSpanWizardTwo.Controls.Add(Me.SpanMeasuredLoop, 1, 2)
        Me.tlpSpanWizardTwo.Controls.Add(Me.SpanmA2, 2, 2)
        Me.tlpSpanWizardTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSpanWizardTwo.Location = New System.Drawing.Point(0, 0)
        Me.tlpSpanWizardTwo.Name = "tlpSpanWizardTwo"
        Me.tlpSpanWizardTwo.RowCount = 4
        Me.tlpSpanWizardTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.tlpSpanWizardTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpSpanWizardTwo.Size = New System.Drawing.Size(531, 224)
        Me.tlpSpanWizardTwo.TabIndex = 5
        '
        'CurrentSpanValue
        '
        Me.CurrentSpanValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentSpanValue.AutoSize = True
        Me.tlpSpanWizardTwo.SetColumnSpan(Me.CurrentSpanValue, 3)
        Me.CurrentSpanValue.Location = New System.Drawing.Point(3, 7)
        Me.CurrentSpanValue.Name = "CurrentSpanValue"
        Me.CurrentSpanValue.Size = New System.Drawing.Size(525, 19)
        Me.CurrentSpanValue.TabIndex = 4
        Me.CurrentSpanValue.Text = "0"
        Me.CurrentSpanValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CurrentSpanValue.Visible = False
        '
        'MeasuredSpanPrompt
        '
        Me.MeasuredSpanPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MeasuredSpanPrompt.AutoSize = True
        Me.tlpSpanWizardTwo.SetColumnSpan(Me.MeasuredSpanPrompt, 2)
        Me.MeasuredSpanPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeasuredSpanPrompt.Location = New System.Drawing.Point(53, 40)
        Me.MeasuredSpanPrompt.Name = "MeasuredSpanPrompt"
        Me.MeasuredSpanPrompt.Size = New System.Drawing.Size(475, 19)
        Me.MeasuredSpanPrompt.TabIndex = 0
        Me.MeasuredSpanPrompt.Text = "PROMPT"
        Me.MeasuredSpanPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpanMeasuredLoop
        '
        Me.SpanMeasuredLoop.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpanMeasuredLoop.DecimalPlaces = 3
        Me.SpanMeasuredLoop.ForeColor = System.Drawing.SystemColors.Desktop
        Me.SpanMeasuredLoop.Location = New System.Drawing.Point(53, 70)
        Me.SpanMeasuredLoop.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.SpanMeasuredLoop.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.SpanMeasuredLoop.Name = "SpanMeasuredLoop"
        Me.SpanMeasuredLoop.Size = New System.Drawing.Size(94, 25)
        Me.SpanMeasuredLoop.TabIndex = 1
        '
        'SpanmA2
        '
        Me.SpanmA2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpanmA2.AutoSize = True
        Me.SpanmA2.Location = New System.Drawing.Point(153, 73)
        Me.SpanmA2.Name = "SpanmA2"
        Me.SpanmA2.Size = New System.Drawing.Size(375, 19)
        Me.SpanmA2.TabIndex = 2
        Me.SpanmA2.Text = "mA"
        Me.SpanmA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpanAdjustPrompt
        '
        Me.SpanAdjustPrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpanAdjustPrompt.AutosizeWidthOnText = False
        Me.SpanAdjustPrompt.BackColor = System.Drawing.Color.Transparent
        Me.SpanAdjustPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpanAdjustPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.SpanAdjustPrompt.Location = New System.Drawing.Point(0, 60)
        Me.SpanAdjustPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.SpanAdjustPrompt.MinimumAutosizeWidth = 20
        Me.SpanAdjustPrompt.Name = "SpanAdjustPrompt"
        Me.SpanAdjustPrompt.PadAutosizeWidth = 5
        Me.SpanAdjustPrompt.Renderer = OrangeSet1
        Me.SpanAdjustPrompt.Selected = False
        Me.SpanAdjustPrompt.Size = New System.Drawing.Size(208, 30)
        Me.SpanAdjustPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.SpanAdjustPrompt.TabIndex = 2
        Me.SpanAdjustPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GasCalibrationPrompt
        '
        Me.GasCalibrationPrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GasCalibrationPrompt.AutosizeWidthOnText = False
        Me.GasCalibrationPrompt.BackColor = System.Drawing.Color.Transparent
        Me.GasCalibrationPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasCalibrationPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.GasCalibrationPrompt.Location = New System.Drawing.Point(0, 0)
        Me.GasCalibrationPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GasCalibrationPrompt.MinimumAutosizeWidth = 20
        Me.GasCalibrationPrompt.Name = "GasCalibrationPrompt"
        Me.GasCalibrationPrompt.PadAutosizeWidth = 5
        Me.GasCalibrationPrompt.Renderer = OrangeSet9
        Me.GasCalibrationPrompt.Selected = False
        Me.GasCalibrationPrompt.Size = New System.Drawing.Size(208, 30)
        Me.GasCalibrationPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.GasCalibrationPrompt.TabIndex = 1
        Me.GasCalibrationPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZeroAdjustPrompt
        '
        Me.ZeroAdjustPrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZeroAdjustPrompt.AutosizeWidthOnText = False
        Me.ZeroAdjustPrompt.BackColor = System.Drawing.Color.Transparent
        Me.ZeroAdjustPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroAdjustPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ZeroAdjustPrompt.Location = New System.Drawing.Point(0, 30)
        Me.ZeroAdjustPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ZeroAdjustPrompt.MinimumAutosizeWidth = 20
        Me.ZeroAdjustPrompt.Name = "ZeroAdjustPrompt"
        Me.ZeroAdjustPrompt.PadAutosizeWidth = 5
        Me.ZeroAdjustPrompt.Renderer = OrangeSet10
        Me.ZeroAdjustPrompt.Selected = False
        Me.ZeroAdjustPrompt.Size = New System.Drawing.Size(208, 30)
        Me.ZeroAdjustPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.ZeroAdjustPrompt.TabIndex = 0
        Me.ZeroAdjustPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DonePrompt
        '
        Me.DonePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DonePrompt.AutosizeWidthOnText = False
        Me.DonePrompt.BackColor = System.Drawing.Color.Transparent
        Me.DonePrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DonePrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.DonePrompt.Location = New System.Drawing.Point(502, 122)
        Me.DonePrompt.Margin = New System.Windows.Forms.Padding(5, 20, 5, 4)
        Me.DonePrompt.MinimumAutosizeWidth = 20
        Me.DonePrompt.Name = "DonePrompt"
        Me.DonePrompt.PadAutosizeWidth = 5
        Me.DonePrompt.Renderer = OrangeDialogSet4
        Me.DonePrompt.Selected = False
        Me.DonePrompt.Size = New System.Drawing.Size(130, 25)
        Me.DonePrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.DonePrompt.TabIndex = 18
        Me.DonePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PerformTrimButton
        '
        Me.PerformTrimButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PerformTrimButton.AutosizeWidthOnText = False
        Me.PerformTrimButton.BackColor = System.Drawing.Color.Transparent
        Me.tlpZeroAdjust.SetColumnSpan(Me.PerformTrimButton, 2)
        Me.PerformTrimButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerformTrimButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.PerformTrimButton.Location = New System.Drawing.Point(642, 122)
        Me.PerformTrimButton.Margin = New System.Windows.Forms.Padding(5, 20, 5, 4)
        Me.PerformTrimButton.MinimumAutosizeWidth = 20
        Me.PerformTrimButton.Name = "PerformTrimButton"
        Me.PerformTrimButton.PadAutosizeWidth = 5
        Me.PerformTrimButton.Renderer = OrangeDialogSet6
        Me.PerformTrimButton.Selected = False
        Me.PerformTrimButton.Size = New System.Drawing.Size(140, 25)
        Me.PerformTrimButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.PerformTrimButton.TabIndex = 5
        Me.PerformTrimButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FieldCalButton
        '
        Me.FieldCalButton.AutosizeWidthOnText = False
        Me.FieldCalButton.BackColor = System.Drawing.Color.Transparent
        Me.FieldCalButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldCalButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.FieldCalButton.Location = New System.Drawing.Point(0, 30)
        Me.FieldCalButton.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.FieldCalButton.MinimumAutosizeWidth = 20
        Me.FieldCalButton.Name = "FieldCalButton"
        Me.FieldCalButton.PadAutosizeWidth = 5
        Me.FieldCalButton.Renderer = OrangeSet3
        Me.FieldCalButton.Selected = False
        Me.FieldCalButton.Size = New System.Drawing.Size(175, 30)
        Me.FieldCalButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.FieldCalButton.TabIndex = 12
        Me.FieldCalButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProductionCalButton
        '
        Me.ProductionCalButton.AutosizeWidthOnText = False
        Me.ProductionCalButton.BackColor = System.Drawing.Color.Transparent
        Me.ProductionCalButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductionCalButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ProductionCalButton.Location = New System.Drawing.Point(0, 90)
        Me.ProductionCalButton.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ProductionCalButton.MinimumAutosizeWidth = 20
        Me.ProductionCalButton.Name = "ProductionCalButton"
        Me.ProductionCalButton.PadAutosizeWidth = 5
        Me.ProductionCalButton.Renderer = OrangeSet4
        Me.ProductionCalButton.Selected = False
        Me.ProductionCalButton.Size = New System.Drawing.Size(175, 30)
        Me.ProductionCalButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.ProductionCalButton.TabIndex = 11
        Me.ProductionCalButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FieldZeroButton
        '
        Me.FieldZeroButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FieldZeroButton.AutosizeWidthOnText = False
        Me.FieldZeroButton.BackColor = System.Drawing.Color.Transparent
        Me.FieldZeroButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldZeroButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.FieldZeroButton.Location = New System.Drawing.Point(0, 0)
        Me.FieldZeroButton.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.FieldZeroButton.MinimumAutosizeWidth = 20
        Me.FieldZeroButton.Name = "FieldZeroButton"
        Me.FieldZeroButton.PadAutosizeWidth = 5
        Me.FieldZeroButton.Renderer = OrangeSet6
        Me.FieldZeroButton.Selected = False
        Me.FieldZeroButton.Size = New System.Drawing.Size(175, 30)
        Me.FieldZeroButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.FieldZeroButton.TabIndex = 10
        Me.FieldZeroButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProductionZeroButton
        '
        Me.ProductionZeroButton.AutosizeWidthOnText = False
        Me.ProductionZeroButton.BackColor = System.Drawing.Color.Transparent
        Me.ProductionZeroButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductionZeroButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ProductionZeroButton.Location = New System.Drawing.Point(0, 60)
        Me.ProductionZeroButton.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ProductionZeroButton.MinimumAutosizeWidth = 20
        Me.ProductionZeroButton.Name = "ProductionZeroButton"
        Me.ProductionZeroButton.PadAutosizeWidth = 5
        Me.ProductionZeroButton.Renderer = OrangeSet7
        Me.ProductionZeroButton.Selected = False
        Me.ProductionZeroButton.Size = New System.Drawing.Size(175, 30)
        Me.ProductionZeroButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.ProductionZeroButton.TabIndex = 9
        Me.ProductionZeroButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelCalPrompt
        '
        Me.CancelCalPrompt.AutosizeWidthOnText = False
        Me.CancelCalPrompt.BackColor = System.Drawing.Color.Transparent
        Me.CancelCalPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CancelCalPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelCalPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.CancelCalPrompt.Location = New System.Drawing.Point(225, 337)
        Me.CancelCalPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CancelCalPrompt.MinimumAutosizeWidth = 20
        Me.CancelCalPrompt.Name = "CancelCalPrompt"
        Me.CancelCalPrompt.PadAutosizeWidth = 5
        Me.CancelCalPrompt.Renderer = OrangeDialogSet2
        Me.CancelCalPrompt.Selected = False
        Me.CancelCalPrompt.Size = New System.Drawing.Size(190, 25)
        Me.CancelCalPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.CancelCalPrompt.TabIndex = 1
        Me.CancelCalPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextCalPrompt
        '
        Me.NextCalPrompt.AutosizeWidthOnText = False
        Me.NextCalPrompt.BackColor = System.Drawing.Color.Transparent
        Me.NextCalPrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCalPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextCalPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.NextCalPrompt.Location = New System.Drawing.Point(425, 337)
        Me.NextCalPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.NextCalPrompt.MinimumAutosizeWidth = 20
        Me.NextCalPrompt.Name = "NextCalPrompt"
        Me.NextCalPrompt.PadAutosizeWidth = 5
        Me.NextCalPrompt.Renderer = OrangeDialogSet5
        Me.NextCalPrompt.Selected = False
        Me.NextCalPrompt.Size = New System.Drawing.Size(190, 25)
        Me.NextCalPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.NextCalPrompt.TabIndex = 2
        Me.NextCalPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalProgress
        '
        Me.CalProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalProgress.BackColor = System.Drawing.Color.Transparent
        Me.CalProgress.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.CalProgress.Location = New System.Drawing.Point(10, 215)
        Me.CalProgress.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.CalProgress.Max = 100
        Me.CalProgress.Name = "CalProgress"
        Me.CalProgress.Size = New System.Drawing.Size(876, 25)
        Me.CalProgress.TabIndex = 0
        Me.CalProgress.Value = 0
        '
        'NextZero
        '
        Me.NextZero.AutosizeWidthOnText = False
        Me.NextZero.BackColor = System.Drawing.Color.Transparent
        Me.NextZero.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextZero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.NextZero.Location = New System.Drawing.Point(458, 318)
        Me.NextZero.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.NextZero.MinimumAutosizeWidth = 20
        Me.NextZero.Name = "NextZero"
        Me.NextZero.PadAutosizeWidth = 5
        Me.NextZero.Renderer = OrangeDialogSet7
        Me.NextZero.Selected = False
        Me.NextZero.Size = New System.Drawing.Size(190, 25)
        Me.NextZero.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.NextZero.TabIndex = 2
        Me.NextZero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelZero
        '
        Me.CancelZero.AutosizeWidthOnText = False
        Me.CancelZero.BackColor = System.Drawing.Color.Transparent
        Me.CancelZero.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelZero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.CancelZero.Location = New System.Drawing.Point(258, 318)
        Me.CancelZero.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CancelZero.MinimumAutosizeWidth = 20
        Me.CancelZero.Name = "CancelZero"
        Me.CancelZero.PadAutosizeWidth = 5
        Me.CancelZero.Renderer = OrangeDialogSet8
        Me.CancelZero.Selected = False
        Me.CancelZero.Size = New System.Drawing.Size(190, 25)
        Me.CancelZero.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.CancelZero.TabIndex = 1
        Me.CancelZero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZeroProgress
        '
        Me.ZeroProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZeroProgress.BackColor = System.Drawing.Color.Transparent
        Me.ZeroProgress.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ZeroProgress.Location = New System.Drawing.Point(30, 173)
        Me.ZeroProgress.Margin = New System.Windows.Forms.Padding(30, 3, 30, 3)
        Me.ZeroProgress.Max = 100
        Me.ZeroProgress.Name = "ZeroProgress"
        Me.ZeroProgress.Size = New System.Drawing.Size(634, 25)
        Me.ZeroProgress.TabIndex = 0
        Me.ZeroProgress.Value = 0
        '
        'CancelSpanPrompt
        '
        Me.CancelSpanPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelSpanPrompt.AutosizeWidthOnText = False
        Me.CancelSpanPrompt.BackColor = System.Drawing.Color.Transparent
        Me.CancelSpanPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelSpanPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.CancelSpanPrompt.Location = New System.Drawing.Point(412, 237)
        Me.CancelSpanPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CancelSpanPrompt.MinimumAutosizeWidth = 20
        Me.CancelSpanPrompt.Name = "CancelSpanPrompt"
        Me.CancelSpanPrompt.PadAutosizeWidth = 5
        Me.CancelSpanPrompt.Renderer = OrangeDialogSet9
        Me.CancelSpanPrompt.Selected = False
        Me.CancelSpanPrompt.Size = New System.Drawing.Size(140, 25)
        Me.CancelSpanPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.CancelSpanPrompt.TabIndex = 15
        Me.CancelSpanPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PerformSpanPrompt
        '
        Me.PerformSpanPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PerformSpanPrompt.AutosizeWidthOnText = False
        Me.PerformSpanPrompt.BackColor = System.Drawing.Color.Transparent
        Me.PerformSpanPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerformSpanPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.PerformSpanPrompt.Location = New System.Drawing.Point(562, 237)
        Me.PerformSpanPrompt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PerformSpanPrompt.MinimumAutosizeWidth = 20
        Me.PerformSpanPrompt.Name = "PerformSpanPrompt"
        Me.PerformSpanPrompt.PadAutosizeWidth = 5
        Me.PerformSpanPrompt.Renderer = OrangeDialogSet10
        Me.PerformSpanPrompt.Selected = False
        Me.PerformSpanPrompt.Size = New System.Drawing.Size(140, 25)
        Me.PerformSpanPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.PerformSpanPrompt.TabIndex = 6
        Me.PerformSpanPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalibrationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(823, 526)
        Me.Controls.Add(Me.spltCalib)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CalibrationForm"
        Me.Text = "CalibrationForm"
        Me.spltCalib.Panel1.ResumeLayout(False)
        Me.spltCalib.Panel2.ResumeLayout(False)
        CType(Me.spltCalib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltCalib.ResumeLayout(False)
        Me.ZeroAdjustPanel.ResumeLayout(False)
        Me.ZeroAdjustPanel.PerformLayout()
        Me.tlpZeroAdjust.ResumeLayout(False)
        Me.tlpZeroAdjust.PerformLayout()
        CType(Me.AnalogueOutputUpdateValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GasCalibrationPanel.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.MainCalibrationPanel.ResumeLayout(False)
        Me.tlpCalibrationPanel.ResumeLayout(False)
        Me.CalWizardPanel.ResumeLayout(False)
        Me.CalWizard1.ResumeLayout(False)
        Me.tlpCalWizard1.ResumeLayout(False)
        Me.CalWizard2.ResumeLayout(False)
        Me.tlpCalWizard2.ResumeLayout(False)
        Me.tlpCalWizard2.PerformLayout()
        CType(Me.CalibrationLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.calWizard3.ResumeLayout(False)
        Me.tlpCalWizard3.ResumeLayout(False)
        Me.CalWizard4.ResumeLayout(False)
        Me.tlpCalWizard4.ResumeLayout(False)
        Me.tlpCalWizard4.PerformLayout()
        Me.MainZeroPanel.ResumeLayout(False)
        Me.tlpZeroMain.ResumeLayout(False)
        Me.ZeroPanel.ResumeLayout(False)
        Me.ZeroWizard1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ZeroWizard2.ResumeLayout(False)
        Me.tlpZeroWiz2.ResumeLayout(False)
        Me.tlpZeroWiz2.PerformLayout()
        Me.LiveViewPanel.ResumeLayout(False)
        CType(Me.RenrirenChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpanAdjustPanel.ResumeLayout(False)
        Me.SpanPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SpanWizardPanel.ResumeLayout(False)
        Me.SpanWizardOne.ResumeLayout(False)
        Me.tlpSpanWizardOne.ResumeLayout(False)
        Me.tlpSpanWizardOne.PerformLayout()
        CType(Me.SpanUpdateValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpanWizardTwo.ResumeLayout(False)
        Me.tlpSpanWizardTwo.ResumeLayout(False)
        Me.tlpSpanWizardTwo.PerformLayout()
        CType(Me.SpanMeasuredLoop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
