Partial Class ConfigurationForm
    Inherits Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim RenrirenButtonRenderer3 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim RenrirenButtonRenderer4 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim RenrirenButtonRenderer5 As RalvoTra.Renriren.OrangeSet = New RalvoTra.Renriren.OrangeSet()
        Dim RenrirenButtonRenderer6 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim RenrirenButtonRenderer7 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Dim RenrirenButtonRenderer8 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ConfigHostPrompt = New RalvoTra.Renriren.Button()
        Me.GasChangePrompt = New RalvoTra.Renriren.Button()
        Me.ConfigIModulePrompt = New RalvoTra.Renriren.Button()
        Me.GasSelectionPanel = New System.Windows.Forms.Panel()
        Me.tlpGasSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.LinearisationPrompt = New RalvoTra.RenrirenLabel()
        Me.SaveGasButton = New RalvoTra.Renriren.Button()
        Me.CurrentLinearisationValue = New RalvoTra.RenrirenLabel()
        Me.CharacterisationList = New RalvoTra.Renriren.ComboBox()
        Me.GasSelectionPrompt = New RalvoTra.RenrirenLabel()
        Me.ConfigureiModulePanel = New System.Windows.Forms.Panel()
        Me.tlpConfigIModule = New System.Windows.Forms.TableLayoutPanel()
        Me.ConfigureHostPanel = New System.Windows.Forms.Panel()
        Me.tlpConfigHost = New System.Windows.Forms.TableLayoutPanel()
        Me.Percent1 = New RalvoTra.RenrirenLabel()
        Me.Percent2 = New RalvoTra.RenrirenLabel()
        Me.Percent3 = New RalvoTra.RenrirenLabel()
        Me.Percent4 = New RalvoTra.RenrirenLabel()
        Me.UOMOne = New RalvoTra.RenrirenLabel()
        Me.Percent5 = New RalvoTra.RenrirenLabel()
        Me.Percent6 = New RalvoTra.RenrirenLabel()
        Me.SecondsOne = New RalvoTra.RenrirenLabel()
        Me.Percent7 = New RalvoTra.RenrirenLabel()
        Me.MSOne = New RalvoTra.RenrirenLabel()
        Me.StartupInhibitLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.OperationalInhibitLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.ErrorLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.WarningOutputLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.FSDValue = New RalvoTra.RenrirenNumericUpDown()
        Me.OutputLimitLowerValue = New RalvoTra.RenrirenNumericUpDown()
        Me.OutputLimitUpperValue = New RalvoTra.RenrirenNumericUpDown()
        Me.OutputHoldTimeoutValue = New RalvoTra.RenrirenNumericUpDown()
        Me.ObscurationWarningLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.ConfigIDValue = New RalvoTra.RenrirenTextBox()
        Me.ModbusAddressPrompt = New RalvoTra.RenrirenLabel()
        Me.MessageDelayPrompt = New RalvoTra.RenrirenLabel()
        Me.BaudRateValue = New RalvoTra.Renriren.ComboBox()
        Me.ParityPrompt = New RalvoTra.RenrirenLabel()
        Me.ModbusAddressValue = New RalvoTra.RenrirenNumericUpDown()
        Me.BaudRatePrompt = New RalvoTra.RenrirenLabel()
        Me.ParityValue = New RalvoTra.Renriren.ComboBox()
        Me.ConfigIDPrompt = New RalvoTra.RenrirenLabel()
        Me.MessageDelayValue = New RalvoTra.RenrirenNumericUpDown()
        Me.ObscurationWarningLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.OutputTypePrompt = New RalvoTra.RenrirenLabel()
        Me.OutputHoldTimeoutPrompt = New RalvoTra.RenrirenLabel()
        Me.StartupInhibitLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.OutputLimitUpperPrompt = New RalvoTra.RenrirenLabel()
        Me.OperationalInhibitLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.OutputLimitLowerPrompt = New RalvoTra.RenrirenLabel()
        Me.ErrorLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.FSDPrompt = New RalvoTra.RenrirenLabel()
        Me.WarningOutputLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.ZeroSuppressionPrompt = New RalvoTra.RenrirenLabel()
        Me.ZeroSuppressionValue = New RalvoTra.Renriren.ComboBox()
        Me.CalibrationLevelPrompt = New RalvoTra.RenrirenLabel()
        Me.DisplayNamePrompt = New RalvoTra.RenrirenLabel()
        Me.DisplayUnitsPrompt = New RalvoTra.RenrirenLabel()
        Me.Alarm1LevelPrompt = New RalvoTra.RenrirenLabel()
        Me.Alarm2LevelPrompt = New RalvoTra.RenrirenLabel()
        Me.Alarm3LevelPrompt = New RalvoTra.RenrirenLabel()
        Me.DisplayNameValue = New RalvoTra.RenrirenTextBox()
        Me.DisplayUnitsValue = New RalvoTra.RenrirenTextBox()
        Me.Alarm1LevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.Alarm2LevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.Alarm3LevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.UoMTwoPrompt = New RalvoTra.RenrirenLabel()
        Me.UoMThreePrompt = New RalvoTra.RenrirenLabel()
        Me.UoMFourPrompt = New RalvoTra.RenrirenLabel()
        Me.UoMFivePrompt = New RalvoTra.RenrirenLabel()
        Me.SaveAnalogueButton = New RalvoTra.Renriren.Button()
        Me.SaveIModuleButton = New RalvoTra.Renriren.Button()
        Me.CalibrationLevelValue = New RalvoTra.RenrirenNumericUpDown()
        Me.OutputTypeValue = New RalvoTra.Renriren.ComboBox()
        Me.OutputTypeTxt = New RalvoTra.RenrirenTextBox()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GasSelectionPanel.SuspendLayout()
        Me.tlpGasSelection.SuspendLayout()
        Me.ConfigureiModulePanel.SuspendLayout()
        Me.ConfigureHostPanel.SuspendLayout()
        Me.tlpConfigHost.SuspendLayout()
        CType(Me.StartupInhibitLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperationalInhibitLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningOutputLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FSDValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputLimitLowerValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputLimitUpperValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputHoldTimeoutValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObscurationWarningLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModbusAddressValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessageDelayValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alarm1LevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alarm2LevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alarm3LevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalibrationLevelValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Panel1.Controls.Add(Me.ConfigHostPrompt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GasChangePrompt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ConfigIModulePrompt)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GasSelectionPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ConfigureiModulePanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ConfigureHostPanel)
        Me.SplitContainer1.Size = New System.Drawing.Size(856, 522)
        Me.SplitContainer1.SplitterDistance = 208
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'ConfigHostPrompt
        '
        Me.ConfigHostPrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigHostPrompt.AutosizeWidthOnText = False
        Me.ConfigHostPrompt.BackColor = System.Drawing.Color.Transparent
        Me.ConfigHostPrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ConfigHostPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ConfigHostPrompt.Location = New System.Drawing.Point(0, 0)
        Me.ConfigHostPrompt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ConfigHostPrompt.MinimumAutosizeWidth = 20
        Me.ConfigHostPrompt.Name = "ConfigHostPrompt"
        Me.ConfigHostPrompt.PadAutosizeWidth = 5
        Me.ConfigHostPrompt.Renderer = RenrirenButtonRenderer3
        Me.ConfigHostPrompt.Selected = False
        Me.ConfigHostPrompt.Size = New System.Drawing.Size(208, 30)
        Me.ConfigHostPrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.ConfigHostPrompt.TabIndex = 3
        Me.ConfigHostPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GasChangePrompt
        '
        Me.GasChangePrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GasChangePrompt.AutosizeWidthOnText = False
        Me.GasChangePrompt.BackColor = System.Drawing.Color.Transparent
        Me.GasChangePrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GasChangePrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.GasChangePrompt.Location = New System.Drawing.Point(0, 30)
        Me.GasChangePrompt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GasChangePrompt.MinimumAutosizeWidth = 20
        Me.GasChangePrompt.Name = "GasChangePrompt"
        Me.GasChangePrompt.PadAutosizeWidth = 5
        Me.GasChangePrompt.Renderer = RenrirenButtonRenderer4
        Me.GasChangePrompt.Selected = False
        Me.GasChangePrompt.Size = New System.Drawing.Size(208, 30)
        Me.GasChangePrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.GasChangePrompt.TabIndex = 5
        Me.GasChangePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfigIModulePrompt
        '
        Me.ConfigIModulePrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigIModulePrompt.AutosizeWidthOnText = False
        Me.ConfigIModulePrompt.BackColor = System.Drawing.Color.Transparent
        Me.ConfigIModulePrompt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ConfigIModulePrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ConfigIModulePrompt.Location = New System.Drawing.Point(0, 60)
        Me.ConfigIModulePrompt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ConfigIModulePrompt.MinimumAutosizeWidth = 20
        Me.ConfigIModulePrompt.Name = "ConfigIModulePrompt"
        Me.ConfigIModulePrompt.PadAutosizeWidth = 5
        Me.ConfigIModulePrompt.Renderer = RenrirenButtonRenderer5
        Me.ConfigIModulePrompt.Selected = False
        Me.ConfigIModulePrompt.Size = New System.Drawing.Size(208, 30)
        Me.ConfigIModulePrompt.Style = RalvoTra.Renriren.Button.StyleType.OrangeMenuButton
        Me.ConfigIModulePrompt.TabIndex = 4
        Me.ConfigIModulePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConfigIModulePrompt.Visible = False
        '
        'GasSelectionPanel
        '
        Me.GasSelectionPanel.Controls.Add(Me.tlpGasSelection)
        Me.GasSelectionPanel.Location = New System.Drawing.Point(-15556, 2)
        Me.GasSelectionPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.GasSelectionPanel.Name = "GasSelectionPanel"
        Me.GasSelectionPanel.Size = New System.Drawing.Size(569, 474)
        Me.GasSelectionPanel.TabIndex = 3
        '
        'tlpGasSelection
        '
        Me.tlpGasSelection.ColumnCount = 3
        Me.tlpGasSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpGasSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 544.0!))
        Me.tlpGasSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpGasSelection.Controls.Add(Me.LinearisationPrompt, 1, 1)
        Me.tlpGasSelection.Controls.Add(Me.SaveGasButton, 1, 6)
        Me.tlpGasSelection.Controls.Add(Me.CurrentLinearisationValue, 1, 2)
        Me.tlpGasSelection.Controls.Add(Me.CharacterisationList, 1, 5)
        Me.tlpGasSelection.Controls.Add(Me.GasSelectionPrompt, 1, 4)
        Me.tlpGasSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGasSelection.Location = New System.Drawing.Point(0, 0)
        Me.tlpGasSelection.Margin = New System.Windows.Forms.Padding(2)
        Me.tlpGasSelection.Name = "tlpGasSelection"
        Me.tlpGasSelection.RowCount = 8
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.tlpGasSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGasSelection.Size = New System.Drawing.Size(569, 474)
        Me.tlpGasSelection.TabIndex = 5
        '
        'LinearisationPrompt
        '
        Me.LinearisationPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinearisationPrompt.Location = New System.Drawing.Point(51, 28)
        Me.LinearisationPrompt.Margin = New System.Windows.Forms.Padding(39, 0, 39, 0)
        Me.LinearisationPrompt.Name = "LinearisationPrompt"
        Me.LinearisationPrompt.Size = New System.Drawing.Size(466, 24)
        Me.LinearisationPrompt.TabIndex = 3
        Me.LinearisationPrompt.Text = "PROMPT"
        Me.LinearisationPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveGasButton
        '
        Me.SaveGasButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveGasButton.AutosizeWidthOnText = False
        Me.SaveGasButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveGasButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveGasButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.SaveGasButton.Location = New System.Drawing.Point(129, 177)
        Me.SaveGasButton.Margin = New System.Windows.Forms.Padding(117, 0, 117, 0)
        Me.SaveGasButton.MinimumAutosizeWidth = 20
        Me.SaveGasButton.Name = "SaveGasButton"
        Me.SaveGasButton.PadAutosizeWidth = 5
        Me.SaveGasButton.Renderer = RenrirenButtonRenderer6
        Me.SaveGasButton.Selected = False
        Me.SaveGasButton.Size = New System.Drawing.Size(310, 24)
        Me.SaveGasButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.SaveGasButton.TabIndex = 2
        Me.SaveGasButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentLinearisationValue
        '
        Me.CurrentLinearisationValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLinearisationValue.Location = New System.Drawing.Point(51, 55)
        Me.CurrentLinearisationValue.Margin = New System.Windows.Forms.Padding(39, 0, 39, 0)
        Me.CurrentLinearisationValue.Name = "CurrentLinearisationValue"
        Me.CurrentLinearisationValue.Size = New System.Drawing.Size(466, 25)
        Me.CurrentLinearisationValue.TabIndex = 4
        Me.CurrentLinearisationValue.Text = "PROMPT"
        Me.CurrentLinearisationValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CharacterisationList
        '
        Me.CharacterisationList.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CharacterisationList.BackColor = System.Drawing.SystemColors.Window
        Me.CharacterisationList.DisableColourChange = False
        Me.CharacterisationList.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.CharacterisationList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.CharacterisationList.FormattingEnabled = True
        Me.CharacterisationList.IsChanged = False
        Me.CharacterisationList.Location = New System.Drawing.Point(51, 137)
        Me.CharacterisationList.Margin = New System.Windows.Forms.Padding(39, 2, 39, 2)
        Me.CharacterisationList.Name = "CharacterisationList"
        Me.CharacterisationList.Size = New System.Drawing.Size(466, 25)
        Me.CharacterisationList.TabIndex = 0
        Me.CharacterisationList.TextInputIsAllowed = False
        '
        'GasSelectionPrompt
        '
        Me.GasSelectionPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GasSelectionPrompt.Location = New System.Drawing.Point(51, 110)
        Me.GasSelectionPrompt.Margin = New System.Windows.Forms.Padding(39, 0, 39, 0)
        Me.GasSelectionPrompt.Name = "GasSelectionPrompt"
        Me.GasSelectionPrompt.Size = New System.Drawing.Size(466, 22)
        Me.GasSelectionPrompt.TabIndex = 1
        Me.GasSelectionPrompt.Text = "PROMPT"
        Me.GasSelectionPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfigureiModulePanel
        '
        Me.ConfigureiModulePanel.Controls.Add(Me.tlpConfigIModule)
        Me.ConfigureiModulePanel.Location = New System.Drawing.Point(-1556, 0)
        Me.ConfigureiModulePanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ConfigureiModulePanel.Name = "ConfigureiModulePanel"
        Me.ConfigureiModulePanel.Size = New System.Drawing.Size(544, 474)
        Me.ConfigureiModulePanel.TabIndex = 2
        '
        'tlpConfigIModule
        '
        Me.tlpConfigIModule.ColumnCount = 5
        Me.tlpConfigIModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpConfigIModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.tlpConfigIModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.tlpConfigIModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.tlpConfigIModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpConfigIModule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpConfigIModule.Location = New System.Drawing.Point(0, 0)
        Me.tlpConfigIModule.Margin = New System.Windows.Forms.Padding(2)
        Me.tlpConfigIModule.Name = "tlpConfigIModule"
        Me.tlpConfigIModule.RowCount = 12
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigIModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpConfigIModule.Size = New System.Drawing.Size(544, 474)
        Me.tlpConfigIModule.TabIndex = 25
        '
        'ConfigureHostPanel
        '
        Me.ConfigureHostPanel.Controls.Add(Me.tlpConfigHost)
        Me.ConfigureHostPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfigureHostPanel.Location = New System.Drawing.Point(0, 0)
        Me.ConfigureHostPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ConfigureHostPanel.Name = "ConfigureHostPanel"
        Me.ConfigureHostPanel.Size = New System.Drawing.Size(647, 522)
        Me.ConfigureHostPanel.TabIndex = 1
        '
        'tlpConfigHost
        '
        Me.tlpConfigHost.AutoScroll = True
        Me.tlpConfigHost.ColumnCount = 5
        Me.tlpConfigHost.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpConfigHost.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpConfigHost.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.tlpConfigHost.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpConfigHost.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpConfigHost.Controls.Add(Me.Percent1, 3, 2)
        Me.tlpConfigHost.Controls.Add(Me.Percent2, 3, 3)
        Me.tlpConfigHost.Controls.Add(Me.Percent3, 3, 4)
        Me.tlpConfigHost.Controls.Add(Me.Percent4, 3, 5)
        Me.tlpConfigHost.Controls.Add(Me.UOMOne, 3, 6)
        Me.tlpConfigHost.Controls.Add(Me.Percent5, 3, 7)
        Me.tlpConfigHost.Controls.Add(Me.Percent6, 3, 8)
        Me.tlpConfigHost.Controls.Add(Me.SecondsOne, 3, 9)
        Me.tlpConfigHost.Controls.Add(Me.Percent7, 3, 10)
        Me.tlpConfigHost.Controls.Add(Me.MSOne, 3, 14)
        Me.tlpConfigHost.Controls.Add(Me.StartupInhibitLevelValue, 2, 2)
        Me.tlpConfigHost.Controls.Add(Me.OperationalInhibitLevelValue, 2, 3)
        Me.tlpConfigHost.Controls.Add(Me.ErrorLevelValue, 2, 4)
        Me.tlpConfigHost.Controls.Add(Me.WarningOutputLevelValue, 2, 5)
        Me.tlpConfigHost.Controls.Add(Me.FSDValue, 2, 6)
        Me.tlpConfigHost.Controls.Add(Me.OutputLimitLowerValue, 2, 7)
        Me.tlpConfigHost.Controls.Add(Me.OutputLimitUpperValue, 2, 8)
        Me.tlpConfigHost.Controls.Add(Me.OutputHoldTimeoutValue, 2, 9)
        Me.tlpConfigHost.Controls.Add(Me.ObscurationWarningLevelValue, 2, 10)
        Me.tlpConfigHost.Controls.Add(Me.ConfigIDValue, 2, 11)
        Me.tlpConfigHost.Controls.Add(Me.ModbusAddressPrompt, 1, 15)
        Me.tlpConfigHost.Controls.Add(Me.MessageDelayPrompt, 1, 14)
        Me.tlpConfigHost.Controls.Add(Me.BaudRateValue, 2, 12)
        Me.tlpConfigHost.Controls.Add(Me.ParityPrompt, 1, 13)
        Me.tlpConfigHost.Controls.Add(Me.ModbusAddressValue, 2, 15)
        Me.tlpConfigHost.Controls.Add(Me.BaudRatePrompt, 1, 12)
        Me.tlpConfigHost.Controls.Add(Me.ParityValue, 2, 13)
        Me.tlpConfigHost.Controls.Add(Me.ConfigIDPrompt, 1, 11)
        Me.tlpConfigHost.Controls.Add(Me.MessageDelayValue, 2, 14)
        Me.tlpConfigHost.Controls.Add(Me.ObscurationWarningLevelPrompt, 1, 10)
        Me.tlpConfigHost.Controls.Add(Me.OutputTypePrompt, 1, 1)
        Me.tlpConfigHost.Controls.Add(Me.OutputHoldTimeoutPrompt, 1, 9)
        Me.tlpConfigHost.Controls.Add(Me.StartupInhibitLevelPrompt, 1, 2)
        Me.tlpConfigHost.Controls.Add(Me.OutputLimitUpperPrompt, 1, 8)
        Me.tlpConfigHost.Controls.Add(Me.OperationalInhibitLevelPrompt, 1, 3)
        Me.tlpConfigHost.Controls.Add(Me.OutputLimitLowerPrompt, 1, 7)
        Me.tlpConfigHost.Controls.Add(Me.ErrorLevelPrompt, 1, 4)
        Me.tlpConfigHost.Controls.Add(Me.FSDPrompt, 1, 6)
        Me.tlpConfigHost.Controls.Add(Me.WarningOutputLevelPrompt, 1, 5)
        Me.tlpConfigHost.Controls.Add(Me.ZeroSuppressionPrompt, 1, 16)
        Me.tlpConfigHost.Controls.Add(Me.ZeroSuppressionValue, 2, 16)
        Me.tlpConfigHost.Controls.Add(Me.CalibrationLevelPrompt, 1, 18)
        Me.tlpConfigHost.Controls.Add(Me.DisplayNamePrompt, 1, 20)
        Me.tlpConfigHost.Controls.Add(Me.DisplayUnitsPrompt, 1, 21)
        Me.tlpConfigHost.Controls.Add(Me.Alarm1LevelPrompt, 1, 22)
        Me.tlpConfigHost.Controls.Add(Me.Alarm2LevelPrompt, 1, 23)
        Me.tlpConfigHost.Controls.Add(Me.Alarm3LevelPrompt, 1, 24)
        Me.tlpConfigHost.Controls.Add(Me.DisplayNameValue, 2, 20)
        Me.tlpConfigHost.Controls.Add(Me.DisplayUnitsValue, 2, 21)
        Me.tlpConfigHost.Controls.Add(Me.Alarm1LevelValue, 2, 22)
        Me.tlpConfigHost.Controls.Add(Me.Alarm2LevelValue, 2, 23)
        Me.tlpConfigHost.Controls.Add(Me.Alarm3LevelValue, 2, 24)
        Me.tlpConfigHost.Controls.Add(Me.UoMTwoPrompt, 3, 18)
        Me.tlpConfigHost.Controls.Add(Me.UoMThreePrompt, 3, 22)
        Me.tlpConfigHost.Controls.Add(Me.UoMFourPrompt, 3, 23)
        Me.tlpConfigHost.Controls.Add(Me.UoMFivePrompt, 3, 24)
        Me.tlpConfigHost.Controls.Add(Me.SaveAnalogueButton, 2, 25)
        Me.tlpConfigHost.Controls.Add(Me.SaveIModuleButton, 2, 26)
        Me.tlpConfigHost.Controls.Add(Me.CalibrationLevelValue, 2, 19)
        Me.tlpConfigHost.Controls.Add(Me.OutputTypeValue, 3, 1)
        Me.tlpConfigHost.Controls.Add(Me.OutputTypeTxt, 2, 1)
        Me.tlpConfigHost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpConfigHost.Location = New System.Drawing.Point(0, 0)
        Me.tlpConfigHost.Margin = New System.Windows.Forms.Padding(2)
        Me.tlpConfigHost.Name = "tlpConfigHost"
        Me.tlpConfigHost.RowCount = 28
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpConfigHost.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpConfigHost.Size = New System.Drawing.Size(647, 522)
        Me.tlpConfigHost.TabIndex = 61
        '
        'Percent1
        '
        Me.Percent1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent1.AutoSize = True
        Me.Percent1.Location = New System.Drawing.Point(519, 58)
        Me.Percent1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent1.Name = "Percent1"
        Me.Percent1.Size = New System.Drawing.Size(75, 19)
        Me.Percent1.TabIndex = 51
        Me.Percent1.Text = "% of range"
        Me.Percent1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Percent2
        '
        Me.Percent2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent2.AutoSize = True
        Me.Percent2.Location = New System.Drawing.Point(519, 85)
        Me.Percent2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent2.Name = "Percent2"
        Me.Percent2.Size = New System.Drawing.Size(75, 19)
        Me.Percent2.TabIndex = 52
        Me.Percent2.Text = "% of range"
        Me.Percent2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Percent3
        '
        Me.Percent3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent3.AutoSize = True
        Me.Percent3.Location = New System.Drawing.Point(519, 112)
        Me.Percent3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent3.Name = "Percent3"
        Me.Percent3.Size = New System.Drawing.Size(75, 19)
        Me.Percent3.TabIndex = 53
        Me.Percent3.Text = "% of range"
        Me.Percent3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Percent4
        '
        Me.Percent4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent4.AutoSize = True
        Me.Percent4.Location = New System.Drawing.Point(519, 139)
        Me.Percent4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent4.Name = "Percent4"
        Me.Percent4.Size = New System.Drawing.Size(75, 19)
        Me.Percent4.TabIndex = 54
        Me.Percent4.Text = "% of range"
        Me.Percent4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UOMOne
        '
        Me.UOMOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UOMOne.AutoSize = True
        Me.UOMOne.Location = New System.Drawing.Point(519, 166)
        Me.UOMOne.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UOMOne.Name = "UOMOne"
        Me.UOMOne.Size = New System.Drawing.Size(75, 19)
        Me.UOMOne.TabIndex = 55
        Me.UOMOne.Text = "%LEL"
        '
        'Percent5
        '
        Me.Percent5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent5.AutoSize = True
        Me.Percent5.Location = New System.Drawing.Point(519, 193)
        Me.Percent5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent5.Name = "Percent5"
        Me.Percent5.Size = New System.Drawing.Size(75, 19)
        Me.Percent5.TabIndex = 56
        Me.Percent5.Text = "% of range"
        '
        'Percent6
        '
        Me.Percent6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent6.AutoSize = True
        Me.Percent6.Location = New System.Drawing.Point(519, 220)
        Me.Percent6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent6.Name = "Percent6"
        Me.Percent6.Size = New System.Drawing.Size(75, 19)
        Me.Percent6.TabIndex = 57
        Me.Percent6.Text = "% of range"
        '
        'SecondsOne
        '
        Me.SecondsOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecondsOne.AutoSize = True
        Me.SecondsOne.Location = New System.Drawing.Point(519, 247)
        Me.SecondsOne.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SecondsOne.Name = "SecondsOne"
        Me.SecondsOne.Size = New System.Drawing.Size(75, 19)
        Me.SecondsOne.TabIndex = 58
        Me.SecondsOne.Text = "PROMPT"
        '
        'Percent7
        '
        Me.Percent7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Percent7.AutoSize = True
        Me.Percent7.Location = New System.Drawing.Point(519, 274)
        Me.Percent7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Percent7.Name = "Percent7"
        Me.Percent7.Size = New System.Drawing.Size(75, 19)
        Me.Percent7.TabIndex = 59
        Me.Percent7.Text = "% of range"
        Me.Percent7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MSOne
        '
        Me.MSOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MSOne.AutoSize = True
        Me.MSOne.Location = New System.Drawing.Point(519, 382)
        Me.MSOne.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MSOne.Name = "MSOne"
        Me.MSOne.Size = New System.Drawing.Size(75, 19)
        Me.MSOne.TabIndex = 60
        Me.MSOne.Text = "PROMPT"
        '
        'StartupInhibitLevelValue
        '
        Me.StartupInhibitLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartupInhibitLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.StartupInhibitLevelValue.DecimalPlaces = 2
        Me.StartupInhibitLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.StartupInhibitLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.StartupInhibitLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartupInhibitLevelValue.Location = New System.Drawing.Point(288, 57)
        Me.StartupInhibitLevelValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.StartupInhibitLevelValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.StartupInhibitLevelValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.StartupInhibitLevelValue.Name = "StartupInhibitLevelValue"
        Me.StartupInhibitLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.StartupInhibitLevelValue.TabIndex = 22
        Me.StartupInhibitLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OperationalInhibitLevelValue
        '
        Me.OperationalInhibitLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OperationalInhibitLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.OperationalInhibitLevelValue.DecimalPlaces = 2
        Me.OperationalInhibitLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OperationalInhibitLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OperationalInhibitLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OperationalInhibitLevelValue.Location = New System.Drawing.Point(288, 84)
        Me.OperationalInhibitLevelValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OperationalInhibitLevelValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.OperationalInhibitLevelValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.OperationalInhibitLevelValue.Name = "OperationalInhibitLevelValue"
        Me.OperationalInhibitLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.OperationalInhibitLevelValue.TabIndex = 24
        Me.OperationalInhibitLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ErrorLevelValue
        '
        Me.ErrorLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.ErrorLevelValue.DecimalPlaces = 2
        Me.ErrorLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ErrorLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ErrorLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ErrorLevelValue.Location = New System.Drawing.Point(288, 111)
        Me.ErrorLevelValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ErrorLevelValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ErrorLevelValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.ErrorLevelValue.Name = "ErrorLevelValue"
        Me.ErrorLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.ErrorLevelValue.TabIndex = 26
        Me.ErrorLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'WarningOutputLevelValue
        '
        Me.WarningOutputLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WarningOutputLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.WarningOutputLevelValue.DecimalPlaces = 2
        Me.WarningOutputLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.WarningOutputLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.WarningOutputLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WarningOutputLevelValue.Location = New System.Drawing.Point(288, 138)
        Me.WarningOutputLevelValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.WarningOutputLevelValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.WarningOutputLevelValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.WarningOutputLevelValue.Name = "WarningOutputLevelValue"
        Me.WarningOutputLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.WarningOutputLevelValue.TabIndex = 28
        Me.WarningOutputLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FSDValue
        '
        Me.FSDValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FSDValue.BackColor = System.Drawing.SystemColors.Window
        Me.FSDValue.DecimalPlaces = 2
        Me.FSDValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FSDValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FSDValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FSDValue.Location = New System.Drawing.Point(288, 165)
        Me.FSDValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.FSDValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.FSDValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.FSDValue.Name = "FSDValue"
        Me.FSDValue.Size = New System.Drawing.Size(225, 25)
        Me.FSDValue.TabIndex = 30
        Me.FSDValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OutputLimitLowerValue
        '
        Me.OutputLimitLowerValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputLimitLowerValue.BackColor = System.Drawing.SystemColors.Window
        Me.OutputLimitLowerValue.DecimalPlaces = 2
        Me.OutputLimitLowerValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OutputLimitLowerValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OutputLimitLowerValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OutputLimitLowerValue.Location = New System.Drawing.Point(288, 192)
        Me.OutputLimitLowerValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutputLimitLowerValue.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.OutputLimitLowerValue.Minimum = New Decimal(New Integer() {600, 0, 0, -2147483648})
        Me.OutputLimitLowerValue.Name = "OutputLimitLowerValue"
        Me.OutputLimitLowerValue.Size = New System.Drawing.Size(225, 25)
        Me.OutputLimitLowerValue.TabIndex = 32
        Me.OutputLimitLowerValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OutputLimitUpperValue
        '
        Me.OutputLimitUpperValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputLimitUpperValue.BackColor = System.Drawing.SystemColors.Window
        Me.OutputLimitUpperValue.DecimalPlaces = 2
        Me.OutputLimitUpperValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OutputLimitUpperValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OutputLimitUpperValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OutputLimitUpperValue.Location = New System.Drawing.Point(288, 219)
        Me.OutputLimitUpperValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutputLimitUpperValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.OutputLimitUpperValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.OutputLimitUpperValue.Name = "OutputLimitUpperValue"
        Me.OutputLimitUpperValue.Size = New System.Drawing.Size(225, 25)
        Me.OutputLimitUpperValue.TabIndex = 34
        Me.OutputLimitUpperValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OutputHoldTimeoutValue
        '
        Me.OutputHoldTimeoutValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputHoldTimeoutValue.BackColor = System.Drawing.SystemColors.Window
        Me.OutputHoldTimeoutValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OutputHoldTimeoutValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OutputHoldTimeoutValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OutputHoldTimeoutValue.Location = New System.Drawing.Point(288, 246)
        Me.OutputHoldTimeoutValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutputHoldTimeoutValue.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.OutputHoldTimeoutValue.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.OutputHoldTimeoutValue.Name = "OutputHoldTimeoutValue"
        Me.OutputHoldTimeoutValue.Size = New System.Drawing.Size(225, 25)
        Me.OutputHoldTimeoutValue.TabIndex = 36
        Me.OutputHoldTimeoutValue.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ObscurationWarningLevelValue
        '
        Me.ObscurationWarningLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObscurationWarningLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.ObscurationWarningLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ObscurationWarningLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ObscurationWarningLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ObscurationWarningLevelValue.Location = New System.Drawing.Point(288, 273)
        Me.ObscurationWarningLevelValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ObscurationWarningLevelValue.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ObscurationWarningLevelValue.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.ObscurationWarningLevelValue.Name = "ObscurationWarningLevelValue"
        Me.ObscurationWarningLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.ObscurationWarningLevelValue.TabIndex = 38
        Me.ObscurationWarningLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ConfigIDValue
        '
        Me.ConfigIDValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigIDValue.BackColor = System.Drawing.SystemColors.Window
        Me.ConfigIDValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigIDValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ConfigIDValue.Location = New System.Drawing.Point(288, 300)
        Me.ConfigIDValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ConfigIDValue.Name = "ConfigIDValue"
        Me.ConfigIDValue.NumericOnly = False
        Me.ConfigIDValue.Size = New System.Drawing.Size(225, 25)
        Me.ConfigIDValue.TabIndex = 41
        '
        'ModbusAddressPrompt
        '
        Me.ModbusAddressPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModbusAddressPrompt.AutoSize = True
        Me.ModbusAddressPrompt.Location = New System.Drawing.Point(53, 409)
        Me.ModbusAddressPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ModbusAddressPrompt.Name = "ModbusAddressPrompt"
        Me.ModbusAddressPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ModbusAddressPrompt.TabIndex = 48
        Me.ModbusAddressPrompt.Tag = "ModbusAddressInfo"
        Me.ModbusAddressPrompt.Text = "PROMPT"
        Me.ModbusAddressPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MessageDelayPrompt
        '
        Me.MessageDelayPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageDelayPrompt.AutoSize = True
        Me.MessageDelayPrompt.Location = New System.Drawing.Point(53, 382)
        Me.MessageDelayPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MessageDelayPrompt.Name = "MessageDelayPrompt"
        Me.MessageDelayPrompt.Size = New System.Drawing.Size(229, 19)
        Me.MessageDelayPrompt.TabIndex = 46
        Me.MessageDelayPrompt.Tag = "MessageDelayInfo"
        Me.MessageDelayPrompt.Text = "PROMPT"
        Me.MessageDelayPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BaudRateValue
        '
        Me.BaudRateValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BaudRateValue.BackColor = System.Drawing.SystemColors.Window
        Me.BaudRateValue.DisableColourChange = False
        Me.BaudRateValue.Enabled = False
        Me.BaudRateValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaudRateValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BaudRateValue.FormattingEnabled = True
        Me.BaudRateValue.IsChanged = False
        Me.BaudRateValue.Location = New System.Drawing.Point(288, 327)
        Me.BaudRateValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BaudRateValue.Name = "BaudRateValue"
        Me.BaudRateValue.Size = New System.Drawing.Size(225, 25)
        Me.BaudRateValue.TabIndex = 43
        Me.BaudRateValue.TextInputIsAllowed = False
        '
        'ParityPrompt
        '
        Me.ParityPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParityPrompt.AutoSize = True
        Me.ParityPrompt.Location = New System.Drawing.Point(53, 355)
        Me.ParityPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ParityPrompt.Name = "ParityPrompt"
        Me.ParityPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ParityPrompt.TabIndex = 44
        Me.ParityPrompt.Tag = "ParityInfo"
        Me.ParityPrompt.Text = "PROMPT"
        Me.ParityPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModbusAddressValue
        '
        Me.ModbusAddressValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModbusAddressValue.BackColor = System.Drawing.SystemColors.Window
        Me.ModbusAddressValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModbusAddressValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ModbusAddressValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ModbusAddressValue.Location = New System.Drawing.Point(288, 409)
        Me.ModbusAddressValue.Margin = New System.Windows.Forms.Padding(4)
        Me.ModbusAddressValue.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.ModbusAddressValue.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ModbusAddressValue.Name = "ModbusAddressValue"
        Me.ModbusAddressValue.Size = New System.Drawing.Size(225, 25)
        Me.ModbusAddressValue.TabIndex = 49
        Me.ModbusAddressValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BaudRatePrompt
        '
        Me.BaudRatePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BaudRatePrompt.AutoSize = True
        Me.BaudRatePrompt.Location = New System.Drawing.Point(53, 328)
        Me.BaudRatePrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BaudRatePrompt.Name = "BaudRatePrompt"
        Me.BaudRatePrompt.Size = New System.Drawing.Size(229, 19)
        Me.BaudRatePrompt.TabIndex = 42
        Me.BaudRatePrompt.Tag = "BaudRateInfo"
        Me.BaudRatePrompt.Text = "PROMPT"
        Me.BaudRatePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ParityValue
        '
        Me.ParityValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParityValue.BackColor = System.Drawing.SystemColors.Window
        Me.ParityValue.DisableColourChange = False
        Me.ParityValue.Enabled = False
        Me.ParityValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ParityValue.FormattingEnabled = True
        Me.ParityValue.IsChanged = False
        Me.ParityValue.Location = New System.Drawing.Point(288, 354)
        Me.ParityValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ParityValue.Name = "ParityValue"
        Me.ParityValue.Size = New System.Drawing.Size(225, 25)
        Me.ParityValue.TabIndex = 45
        Me.ParityValue.TextInputIsAllowed = False
        '
        'ConfigIDPrompt
        '
        Me.ConfigIDPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigIDPrompt.AutoSize = True
        Me.ConfigIDPrompt.Location = New System.Drawing.Point(53, 301)
        Me.ConfigIDPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ConfigIDPrompt.Name = "ConfigIDPrompt"
        Me.ConfigIDPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ConfigIDPrompt.TabIndex = 40
        Me.ConfigIDPrompt.Tag = "ConfigIDInfo"
        Me.ConfigIDPrompt.Text = "PROMPT"
        Me.ConfigIDPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MessageDelayValue
        '
        Me.MessageDelayValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageDelayValue.BackColor = System.Drawing.SystemColors.Window
        Me.MessageDelayValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageDelayValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.MessageDelayValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MessageDelayValue.Location = New System.Drawing.Point(288, 382)
        Me.MessageDelayValue.Margin = New System.Windows.Forms.Padding(4)
        Me.MessageDelayValue.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MessageDelayValue.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MessageDelayValue.Name = "MessageDelayValue"
        Me.MessageDelayValue.Size = New System.Drawing.Size(225, 25)
        Me.MessageDelayValue.TabIndex = 47
        Me.MessageDelayValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ObscurationWarningLevelPrompt
        '
        Me.ObscurationWarningLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ObscurationWarningLevelPrompt.AutoSize = True
        Me.ObscurationWarningLevelPrompt.Location = New System.Drawing.Point(53, 274)
        Me.ObscurationWarningLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ObscurationWarningLevelPrompt.Name = "ObscurationWarningLevelPrompt"
        Me.ObscurationWarningLevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ObscurationWarningLevelPrompt.TabIndex = 37
        Me.ObscurationWarningLevelPrompt.Tag = "ObscurationWarningLevelInfo"
        Me.ObscurationWarningLevelPrompt.Text = "PROMPT"
        Me.ObscurationWarningLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutputTypePrompt
        '
        Me.OutputTypePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputTypePrompt.AutoSize = True
        Me.OutputTypePrompt.Location = New System.Drawing.Point(53, 31)
        Me.OutputTypePrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OutputTypePrompt.Name = "OutputTypePrompt"
        Me.OutputTypePrompt.Size = New System.Drawing.Size(229, 19)
        Me.OutputTypePrompt.TabIndex = 19
        Me.OutputTypePrompt.Tag = "OutputTypeInfo"
        Me.OutputTypePrompt.Text = "PROMPT"
        Me.OutputTypePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutputHoldTimeoutPrompt
        '
        Me.OutputHoldTimeoutPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputHoldTimeoutPrompt.AutoSize = True
        Me.OutputHoldTimeoutPrompt.Location = New System.Drawing.Point(53, 247)
        Me.OutputHoldTimeoutPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OutputHoldTimeoutPrompt.Name = "OutputHoldTimeoutPrompt"
        Me.OutputHoldTimeoutPrompt.Size = New System.Drawing.Size(229, 19)
        Me.OutputHoldTimeoutPrompt.TabIndex = 35
        Me.OutputHoldTimeoutPrompt.Tag = "OutputHoldTimeoutInfo"
        Me.OutputHoldTimeoutPrompt.Text = "PROMPT"
        Me.OutputHoldTimeoutPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartupInhibitLevelPrompt
        '
        Me.StartupInhibitLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartupInhibitLevelPrompt.AutoSize = True
        Me.StartupInhibitLevelPrompt.Location = New System.Drawing.Point(53, 58)
        Me.StartupInhibitLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.StartupInhibitLevelPrompt.Name = "StartupInhibitLevelPrompt"
        Me.StartupInhibitLevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.StartupInhibitLevelPrompt.TabIndex = 21
        Me.StartupInhibitLevelPrompt.Tag = "StartupInhibitLevelInfo"
        Me.StartupInhibitLevelPrompt.Text = "PROMPT"
        Me.StartupInhibitLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutputLimitUpperPrompt
        '
        Me.OutputLimitUpperPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputLimitUpperPrompt.AutoSize = True
        Me.OutputLimitUpperPrompt.Location = New System.Drawing.Point(53, 220)
        Me.OutputLimitUpperPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OutputLimitUpperPrompt.Name = "OutputLimitUpperPrompt"
        Me.OutputLimitUpperPrompt.Size = New System.Drawing.Size(229, 19)
        Me.OutputLimitUpperPrompt.TabIndex = 33
        Me.OutputLimitUpperPrompt.Tag = "OutputLimitUpperInfo"
        Me.OutputLimitUpperPrompt.Text = "PROMPT"
        Me.OutputLimitUpperPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OperationalInhibitLevelPrompt
        '
        Me.OperationalInhibitLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OperationalInhibitLevelPrompt.AutoSize = True
        Me.OperationalInhibitLevelPrompt.Location = New System.Drawing.Point(53, 85)
        Me.OperationalInhibitLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OperationalInhibitLevelPrompt.Name = "OperationalInhibitLevelPrompt"
        Me.OperationalInhibitLevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.OperationalInhibitLevelPrompt.TabIndex = 23
        Me.OperationalInhibitLevelPrompt.Tag = "OperationalInhibitLevelInfo"
        Me.OperationalInhibitLevelPrompt.Text = "PROMPT"
        Me.OperationalInhibitLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutputLimitLowerPrompt
        '
        Me.OutputLimitLowerPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputLimitLowerPrompt.AutoSize = True
        Me.OutputLimitLowerPrompt.Location = New System.Drawing.Point(53, 193)
        Me.OutputLimitLowerPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OutputLimitLowerPrompt.Name = "OutputLimitLowerPrompt"
        Me.OutputLimitLowerPrompt.Size = New System.Drawing.Size(229, 19)
        Me.OutputLimitLowerPrompt.TabIndex = 31
        Me.OutputLimitLowerPrompt.Tag = "OutputLimitLowerInfo"
        Me.OutputLimitLowerPrompt.Text = "PROMPT"
        Me.OutputLimitLowerPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ErrorLevelPrompt
        '
        Me.ErrorLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorLevelPrompt.AutoSize = True
        Me.ErrorLevelPrompt.Location = New System.Drawing.Point(53, 112)
        Me.ErrorLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrorLevelPrompt.Name = "ErrorLevelPrompt"
        Me.ErrorLevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ErrorLevelPrompt.TabIndex = 25
        Me.ErrorLevelPrompt.Tag = "ErrorLevelInfo"
        Me.ErrorLevelPrompt.Text = "PROMPT"
        Me.ErrorLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FSDPrompt
        '
        Me.FSDPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FSDPrompt.AutoSize = True
        Me.FSDPrompt.Location = New System.Drawing.Point(53, 166)
        Me.FSDPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FSDPrompt.Name = "FSDPrompt"
        Me.FSDPrompt.Size = New System.Drawing.Size(229, 19)
        Me.FSDPrompt.TabIndex = 29
        Me.FSDPrompt.Tag = "FSDInfo"
        Me.FSDPrompt.Text = "PROMPT"
        Me.FSDPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WarningOutputLevelPrompt
        '
        Me.WarningOutputLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WarningOutputLevelPrompt.AutoSize = True
        Me.WarningOutputLevelPrompt.Location = New System.Drawing.Point(53, 139)
        Me.WarningOutputLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.WarningOutputLevelPrompt.Name = "WarningOutputLevelPrompt"
        Me.WarningOutputLevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.WarningOutputLevelPrompt.TabIndex = 27
        Me.WarningOutputLevelPrompt.Tag = "WarningOutputLevelInfo"
        Me.WarningOutputLevelPrompt.Text = "PROMPT"
        Me.WarningOutputLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZeroSuppressionPrompt
        '
        Me.ZeroSuppressionPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZeroSuppressionPrompt.AutoSize = True
        Me.ZeroSuppressionPrompt.Location = New System.Drawing.Point(53, 436)
        Me.ZeroSuppressionPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ZeroSuppressionPrompt.Name = "ZeroSuppressionPrompt"
        Me.ZeroSuppressionPrompt.Size = New System.Drawing.Size(229, 19)
        Me.ZeroSuppressionPrompt.TabIndex = 0
        Me.ZeroSuppressionPrompt.Tag = "ZeroSuppressionInfo"
        Me.ZeroSuppressionPrompt.Text = "PROMPT"
        Me.ZeroSuppressionPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZeroSuppressionValue
        '
        Me.ZeroSuppressionValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZeroSuppressionValue.BackColor = System.Drawing.SystemColors.Window
        Me.ZeroSuppressionValue.DisableColourChange = False
        Me.ZeroSuppressionValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeroSuppressionValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.ZeroSuppressionValue.FormattingEnabled = True
        Me.ZeroSuppressionValue.IsChanged = False
        Me.ZeroSuppressionValue.Location = New System.Drawing.Point(288, 435)
        Me.ZeroSuppressionValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ZeroSuppressionValue.Name = "ZeroSuppressionValue"
        Me.ZeroSuppressionValue.Size = New System.Drawing.Size(225, 25)
        Me.ZeroSuppressionValue.TabIndex = 1
        Me.ZeroSuppressionValue.TextInputIsAllowed = False
        '
        'CalibrationLevelPrompt
        '
        Me.CalibrationLevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalibrationLevelPrompt.Location = New System.Drawing.Point(53, 459)
        Me.CalibrationLevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CalibrationLevelPrompt.Name = "CalibrationLevelPrompt"
        Me.CalibrationLevelPrompt.Size = New System.Drawing.Size(229, 1)
        Me.CalibrationLevelPrompt.TabIndex = 4
        Me.CalibrationLevelPrompt.Text = "PROMPT"
        Me.CalibrationLevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisplayNamePrompt
        '
        Me.DisplayNamePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayNamePrompt.AutoSize = True
        Me.DisplayNamePrompt.Location = New System.Drawing.Point(53, 463)
        Me.DisplayNamePrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DisplayNamePrompt.Name = "DisplayNamePrompt"
        Me.DisplayNamePrompt.Size = New System.Drawing.Size(229, 19)
        Me.DisplayNamePrompt.TabIndex = 8
        Me.DisplayNamePrompt.Tag = "DisplayNameInfo"
        Me.DisplayNamePrompt.Text = "PROMPT"
        Me.DisplayNamePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisplayUnitsPrompt
        '
        Me.DisplayUnitsPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayUnitsPrompt.AutoSize = True
        Me.DisplayUnitsPrompt.Location = New System.Drawing.Point(53, 490)
        Me.DisplayUnitsPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DisplayUnitsPrompt.Name = "DisplayUnitsPrompt"
        Me.DisplayUnitsPrompt.Size = New System.Drawing.Size(229, 19)
        Me.DisplayUnitsPrompt.TabIndex = 11
        Me.DisplayUnitsPrompt.Tag = "DisplayUnitsInfo"
        Me.DisplayUnitsPrompt.Text = "PROMPT"
        Me.DisplayUnitsPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Alarm1LevelPrompt
        '
        Me.Alarm1LevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm1LevelPrompt.AutoSize = True
        Me.Alarm1LevelPrompt.Location = New System.Drawing.Point(53, 517)
        Me.Alarm1LevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Alarm1LevelPrompt.Name = "Alarm1LevelPrompt"
        Me.Alarm1LevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.Alarm1LevelPrompt.TabIndex = 13
        Me.Alarm1LevelPrompt.Tag = "AlarmLevel1Info"
        Me.Alarm1LevelPrompt.Text = "PROMPT"
        Me.Alarm1LevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Alarm2LevelPrompt
        '
        Me.Alarm2LevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm2LevelPrompt.AutoSize = True
        Me.Alarm2LevelPrompt.Location = New System.Drawing.Point(53, 544)
        Me.Alarm2LevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Alarm2LevelPrompt.Name = "Alarm2LevelPrompt"
        Me.Alarm2LevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.Alarm2LevelPrompt.TabIndex = 15
        Me.Alarm2LevelPrompt.Tag = "AlarmLevel2Info"
        Me.Alarm2LevelPrompt.Text = "PROMPT"
        Me.Alarm2LevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Alarm3LevelPrompt
        '
        Me.Alarm3LevelPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm3LevelPrompt.AutoSize = True
        Me.Alarm3LevelPrompt.Location = New System.Drawing.Point(53, 571)
        Me.Alarm3LevelPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Alarm3LevelPrompt.Name = "Alarm3LevelPrompt"
        Me.Alarm3LevelPrompt.Size = New System.Drawing.Size(229, 19)
        Me.Alarm3LevelPrompt.TabIndex = 17
        Me.Alarm3LevelPrompt.Tag = "AlarmLevel3Info"
        Me.Alarm3LevelPrompt.Text = "PROMPT"
        Me.Alarm3LevelPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Alarm3LevelPrompt.Visible = False
        '
        'DisplayNameValue
        '
        Me.DisplayNameValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayNameValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayNameValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.DisplayNameValue.Location = New System.Drawing.Point(288, 462)
        Me.DisplayNameValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DisplayNameValue.Name = "DisplayNameValue"
        Me.DisplayNameValue.NumericOnly = False
        Me.DisplayNameValue.Size = New System.Drawing.Size(225, 25)
        Me.DisplayNameValue.TabIndex = 9
        '
        'DisplayUnitsValue
        '
        Me.DisplayUnitsValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayUnitsValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayUnitsValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.DisplayUnitsValue.Location = New System.Drawing.Point(288, 489)
        Me.DisplayUnitsValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DisplayUnitsValue.Name = "DisplayUnitsValue"
        Me.DisplayUnitsValue.NumericOnly = False
        Me.DisplayUnitsValue.Size = New System.Drawing.Size(225, 25)
        Me.DisplayUnitsValue.TabIndex = 10
        '
        'Alarm1LevelValue
        '
        Me.Alarm1LevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm1LevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.Alarm1LevelValue.DecimalPlaces = 3
        Me.Alarm1LevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm1LevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Alarm1LevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Alarm1LevelValue.Location = New System.Drawing.Point(288, 517)
        Me.Alarm1LevelValue.Margin = New System.Windows.Forms.Padding(4)
        Me.Alarm1LevelValue.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Alarm1LevelValue.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Alarm1LevelValue.Name = "Alarm1LevelValue"
        Me.Alarm1LevelValue.Size = New System.Drawing.Size(225, 25)
        Me.Alarm1LevelValue.TabIndex = 14
        Me.Alarm1LevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Alarm2LevelValue
        '
        Me.Alarm2LevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm2LevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.Alarm2LevelValue.DecimalPlaces = 3
        Me.Alarm2LevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm2LevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Alarm2LevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Alarm2LevelValue.Location = New System.Drawing.Point(288, 544)
        Me.Alarm2LevelValue.Margin = New System.Windows.Forms.Padding(4)
        Me.Alarm2LevelValue.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Alarm2LevelValue.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Alarm2LevelValue.Name = "Alarm2LevelValue"
        Me.Alarm2LevelValue.Size = New System.Drawing.Size(225, 25)
        Me.Alarm2LevelValue.TabIndex = 16
        Me.Alarm2LevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Alarm3LevelValue
        '
        Me.Alarm3LevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Alarm3LevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.Alarm3LevelValue.DecimalPlaces = 3
        Me.Alarm3LevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm3LevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Alarm3LevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Alarm3LevelValue.Location = New System.Drawing.Point(288, 571)
        Me.Alarm3LevelValue.Margin = New System.Windows.Forms.Padding(4)
        Me.Alarm3LevelValue.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Alarm3LevelValue.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Alarm3LevelValue.Name = "Alarm3LevelValue"
        Me.Alarm3LevelValue.Size = New System.Drawing.Size(225, 25)
        Me.Alarm3LevelValue.TabIndex = 18
        Me.Alarm3LevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Alarm3LevelValue.Visible = False
        '
        'UoMTwoPrompt
        '
        Me.UoMTwoPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UoMTwoPrompt.AutoSize = True
        Me.UoMTwoPrompt.Location = New System.Drawing.Point(519, 459)
        Me.UoMTwoPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UoMTwoPrompt.Name = "UoMTwoPrompt"
        Me.UoMTwoPrompt.Size = New System.Drawing.Size(75, 1)
        Me.UoMTwoPrompt.TabIndex = 21
        Me.UoMTwoPrompt.Text = "PROMPT"
        '
        'UoMThreePrompt
        '
        Me.UoMThreePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UoMThreePrompt.AutoSize = True
        Me.UoMThreePrompt.Location = New System.Drawing.Point(519, 517)
        Me.UoMThreePrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UoMThreePrompt.Name = "UoMThreePrompt"
        Me.UoMThreePrompt.Size = New System.Drawing.Size(75, 19)
        Me.UoMThreePrompt.TabIndex = 22
        Me.UoMThreePrompt.Text = "PROMPT"
        '
        'UoMFourPrompt
        '
        Me.UoMFourPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UoMFourPrompt.AutoSize = True
        Me.UoMFourPrompt.Location = New System.Drawing.Point(519, 544)
        Me.UoMFourPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UoMFourPrompt.Name = "UoMFourPrompt"
        Me.UoMFourPrompt.Size = New System.Drawing.Size(75, 19)
        Me.UoMFourPrompt.TabIndex = 23
        Me.UoMFourPrompt.Text = "PROMPT"
        '
        'UoMFivePrompt
        '
        Me.UoMFivePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UoMFivePrompt.AutoSize = True
        Me.UoMFivePrompt.Location = New System.Drawing.Point(519, 571)
        Me.UoMFivePrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UoMFivePrompt.Name = "UoMFivePrompt"
        Me.UoMFivePrompt.Size = New System.Drawing.Size(75, 19)
        Me.UoMFivePrompt.TabIndex = 24
        Me.UoMFivePrompt.Text = "PROMPT"
        Me.UoMFivePrompt.Visible = False
        '
        'SaveAnalogueButton
        '
        Me.SaveAnalogueButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveAnalogueButton.AutosizeWidthOnText = False
        Me.SaveAnalogueButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveAnalogueButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAnalogueButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.SaveAnalogueButton.Location = New System.Drawing.Point(288, 597)
        Me.SaveAnalogueButton.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SaveAnalogueButton.MinimumAutosizeWidth = 20
        Me.SaveAnalogueButton.Name = "SaveAnalogueButton"
        Me.SaveAnalogueButton.PadAutosizeWidth = 5
        Me.SaveAnalogueButton.Renderer = RenrirenButtonRenderer7
        Me.SaveAnalogueButton.Selected = False
        Me.SaveAnalogueButton.Size = New System.Drawing.Size(225, 21)
        Me.SaveAnalogueButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.SaveAnalogueButton.TabIndex = 50
        Me.SaveAnalogueButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveIModuleButton
        '
        Me.SaveIModuleButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveIModuleButton.AutosizeWidthOnText = False
        Me.SaveIModuleButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveIModuleButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveIModuleButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.SaveIModuleButton.Location = New System.Drawing.Point(288, 624)
        Me.SaveIModuleButton.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SaveIModuleButton.MinimumAutosizeWidth = 20
        Me.SaveIModuleButton.Name = "SaveIModuleButton"
        Me.SaveIModuleButton.PadAutosizeWidth = 5
        Me.SaveIModuleButton.Renderer = RenrirenButtonRenderer8
        Me.SaveIModuleButton.Selected = False
        Me.SaveIModuleButton.Size = New System.Drawing.Size(225, 1)
        Me.SaveIModuleButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.SaveIModuleButton.TabIndex = 19
        Me.SaveIModuleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalibrationLevelValue
        '
        Me.CalibrationLevelValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalibrationLevelValue.BackColor = System.Drawing.SystemColors.Window
        Me.CalibrationLevelValue.DecimalPlaces = 3
        Me.CalibrationLevelValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalibrationLevelValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CalibrationLevelValue.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CalibrationLevelValue.Location = New System.Drawing.Point(288, 463)
        Me.CalibrationLevelValue.Margin = New System.Windows.Forms.Padding(4)
        Me.CalibrationLevelValue.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CalibrationLevelValue.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CalibrationLevelValue.Name = "CalibrationLevelValue"
        Me.CalibrationLevelValue.Size = New System.Drawing.Size(225, 25)
        Me.CalibrationLevelValue.TabIndex = 5
        Me.CalibrationLevelValue.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OutputTypeValue
        '
        Me.OutputTypeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputTypeValue.BackColor = System.Drawing.SystemColors.Window
        Me.OutputTypeValue.DisableColourChange = False
        Me.OutputTypeValue.Enabled = False
        Me.OutputTypeValue.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTypeValue.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OutputTypeValue.FormattingEnabled = True
        Me.OutputTypeValue.IsChanged = False
        Me.OutputTypeValue.Location = New System.Drawing.Point(521, 30)
        Me.OutputTypeValue.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutputTypeValue.Name = "OutputTypeValue"
        Me.OutputTypeValue.Size = New System.Drawing.Size(71, 25)
        Me.OutputTypeValue.TabIndex = 20
        Me.OutputTypeValue.TextInputIsAllowed = False
        Me.OutputTypeValue.Visible = False
        '
        'OutputTypeTxt
        '
        Me.OutputTypeTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputTypeTxt.BackColor = System.Drawing.SystemColors.Window
        Me.OutputTypeTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTypeTxt.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OutputTypeTxt.Location = New System.Drawing.Point(288, 30)
        Me.OutputTypeTxt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.OutputTypeTxt.Name = "OutputTypeTxt"
        Me.OutputTypeTxt.NumericOnly = False
        Me.OutputTypeTxt.ReadOnly = True
        Me.OutputTypeTxt.Size = New System.Drawing.Size(225, 25)
        Me.OutputTypeTxt.TabIndex = 61
        '
        'ttHelp
        '
        Me.ttHelp.AutomaticDelay = 250
        Me.ttHelp.IsBalloon = True
        Me.ttHelp.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ConfigurationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(856, 522)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ConfigurationForm"
        Me.Text = "ZalrinexForm"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GasSelectionPanel.ResumeLayout(False)
        Me.tlpGasSelection.ResumeLayout(False)
        Me.ConfigureiModulePanel.ResumeLayout(False)
        Me.ConfigureHostPanel.ResumeLayout(False)
        Me.tlpConfigHost.ResumeLayout(False)
        Me.tlpConfigHost.PerformLayout()
        CType(Me.StartupInhibitLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperationalInhibitLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningOutputLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSDValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputLimitLowerValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputLimitUpperValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputHoldTimeoutValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObscurationWarningLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModbusAddressValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessageDelayValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alarm1LevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alarm2LevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alarm3LevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalibrationLevelValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
