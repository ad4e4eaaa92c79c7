' Prepares the configuration form's host, iModule and gas selection pages and fills their controls
' from the shared gZalrinexLayer object. On load, Init sets prompt captions, list items and
' colours, then a simulated click on ConfigHostPrompt shows the host page. Each side-panel click
' goes through SidepanelButton_Click, which moves the selection highlight and calls the page
' handler. Every page handler first calls MoveOffScreen to undock the panels, then docks its own
' panel to fill. Many limits, selections and visible rows depend on whether the device identifies
' as IRMAX, and Save asks for confirmation before writing analogue and iModule settings.
Partial Public Class ConfigurationForm
  Inherits System.Windows.Forms.Form


  '#Region "Init"

  Private Sub ConfigurationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Init()
    ' Passes ConfigHostPrompt as sender so the host page is selected and loaded as if the user had
    ' clicked it. Init must run first because SetupConfigHost picks list items by index from the
    ' lists Init fills.
    SidepanelButton_Click(ConfigHostPrompt, New EventArgs)
  End Sub

  Private Function Init() As Boolean
    ' Returns True unless an exception is caught. The menu is disabled during setup, and Finally
    ' always re-enables it and restores the cursor.
    Init = True
    Try
      gUnitPercentageOfRange = False
      Cursor = Cursors.WaitCursor
      RaiseEvent SetMenuState(False)

      InitialisePrompts()
      SetColours()
      ' The gas page button is shown and usable only for service or production users.
      If gServiceUser Or gProductionUser Then
        GasChangePrompt.Visible = True
        GasChangePrompt.Enabled = True
      Else
        GasChangePrompt.Visible = False
        GasChangePrompt.Enabled = False
      End If
    Catch ex As Exception
      Init = False
    Finally
      Application.DoEvents()
      RaiseEvent SetMenuState(True)
      Cursor = Cursors.Default
    End Try
  End Function

  Private Function Host() As ZalrinexHost
    Return gZalrinexLayer
  End Function

  Private Sub InitialisePrompts()
    Try
      ' Each call gets a caption key and an info key. An empty second key is passed where a prompt
      ' has no info text.
      ConfigHostPrompt.InitPrompt("ConfigHost", "")
      ConfigIModulePrompt.InitPrompt("ConfigIModule", "")
      GasChangePrompt.InitPrompt("GasSelection", "")
      ' Config Host controls
      ConfigIDPrompt.InitPrompt("ConfigID", "ConfigIDInfo")
      OutputTypePrompt.InitPrompt("OutputType", "OutputTypeInfo")
      StartupInhibitLevelPrompt.InitPrompt("StartupInhibitLevel", "StartupInhibitLevelInfo")
      OperationalInhibitLevelPrompt.InitPrompt("OperationalInhibitLevel", "OperationalInhibitLevelInfo")
      ErrorLevelPrompt.InitPrompt("ErrorLevel", "ErrorLevelInfo")
      WarningOutputLevelPrompt.InitPrompt("WarningOutputLevel", "WarningOutputLevelInfo")
      FSDPrompt.InitPrompt("FullScaleDeflection", "FSDInfo")
      OutputLimitLowerPrompt.InitPrompt("OutputLimitLower", "OutputLimitLowerInfo")
      OutputLimitUpperPrompt.InitPrompt("OutputLimitUpper", "OutputLimitUpperInfo")
      OutputHoldTimeoutPrompt.InitPrompt("OutputHoldTimeout", "OutputHoldTimeoutInfo")
      ObscurationWarningLevelPrompt.InitPrompt("ObscurationWarningLevel", "ObscurationWarningLevelInfo")
      BaudRatePrompt.InitPrompt("Baudrate", "BaudRateInfo")
      LinearisationPrompt.InitPrompt("CurrentLinearisation", "")
      ParityPrompt.InitPrompt("Parity", "ParityInfo")
      MessageDelayPrompt.InitPrompt("MessageDelay", "MessageDelayInfo")
      ModbusAddressPrompt.InitPrompt("ModbusAddress", "ModbusAddressInfo")
      SaveAnalogueButton.InitPrompt("Save", "")
      ' Config iModule controls
      ZeroSuppressionPrompt.InitPrompt("ZeroSuppression", "ZeroSuppressionInfo")
      CalibrationLevelPrompt.InitPrompt("CalibrationLevel", "")
      DisplayNamePrompt.InitPrompt("DisplayName", "DisplayNameInfo")
      DisplayUnitsPrompt.InitPrompt("DisplayUnits", "DisplayUnitsInfo")
      SaveIModuleButton.InitPrompt("Save", "")
      ' IRMAX only
      Alarm1LevelPrompt.InitPrompt("Alarm1Level", "AlarmLevel1Info")
      Alarm2LevelPrompt.InitPrompt("Alarm2Level", "AlarmLevel2Info")
      Alarm3LevelPrompt.InitPrompt("Alarm3Level", "")
      GasSelectionPrompt.InitPrompt("SelectYourGas", "")
      SaveGasButton.InitPrompt("Save", "")

      MSOne.InitPrompt("Milliseconds", "")
      SecondsOne.InitPrompt("Minutes", "")

      ' These list fills must come before SetupConfigHost and SetupConfigImodule, which select
      ' items by position. An exception anywhere above ends this sequence silently and skips the
      ' remaining calls, including MoveOffScreen.
      InitUnits()
      InitBaudRate()
      InitZero()
      InitParity()

      MoveOffScreen()

    Catch ex As Exception

    End Try
  End Sub

  Private Sub InitBaudRate()
    Try
      BaudRateValue.Items.Clear()
      ' Order matters because SetupConfigHost uses the stored baud-rate code as the list index:
      ' code 0 selects 9600 and code 4 selects 38400.
      BaudRateValue.Items.Add("9600")
      BaudRateValue.Items.Add("14400")
      BaudRateValue.Items.Add("19200")
      BaudRateValue.Items.Add("28800")
      BaudRateValue.Items.Add("38400")
    Catch ex As Exception

    End Try
  End Sub

  Private Sub InitParity()
    Try
      ParityValue.Items.Clear()
      ' Positions are 0 None, 1 Even and 2 Odd, and a stored parity from 0 to 2 selects its entry
      ' directly.
      ParityValue.Items.Add(GetAPrompt("None"))
      ParityValue.Items.Add(GetAPrompt("Even"))
      ParityValue.Items.Add(GetAPrompt("Odd"))
    Catch ex As Exception

    End Try
  End Sub

  Private Sub InitZero()
    Try
      ZeroSuppressionValue.Items.Clear()
      ' A stored ZeroSuppression from 0 to 3 selects None through Heavy by position.
      ZeroSuppressionValue.Items.Add(GetAPrompt("None"))
      ZeroSuppressionValue.Items.Add(GetAPrompt("Light"))
      ZeroSuppressionValue.Items.Add(GetAPrompt("Medium"))
      ZeroSuppressionValue.Items.Add(GetAPrompt("Heavy"))

    Catch ex As Exception

    End Try
  End Sub

  Private Sub InitUnits()

    ' The list is disabled for the user, and SetupConfigHost selects index 0 (mV) or index 1 (mA)
    ' in code.
    OutputTypeValue.Enabled = False
    OutputTypeValue.Items.Clear()
    OutputTypeValue.Items.Add("mV")
    OutputTypeValue.Items.Add("mA")


  End Sub
  Private Sub SetColours()
    SetControls(Me.Controls)
    ' tlpConfigHost's children are coloured here because SetControls only recurses into a
    ' collection whose exact type is Form.ControlCollection, and a TableLayoutPanel's collection
    ' is a different type.
    For Each thecontrol As Control In tlpConfigHost.Controls
      thecontrol.ForeColor = RenrirenBlue()
    Next

  End Sub

  ''' <summary>
  ''' Sets the fore colour of each control in the collection. Containers whose child collection has
  ''' another type get only their own colour set.
  ''' </summary>
  Private Sub SetControls(theControls As Control.ControlCollection)

    For Each thecontrol As Control In theControls
      thecontrol.ForeColor = RenrirenBlue()
      If thecontrol.Controls.Count > 0 AndAlso thecontrol.Controls.GetType Is GetType(Form.ControlCollection) Then
        SetControls(thecontrol.Controls)
      End If
    Next

  End Sub

  Private Sub SidepanelButton_Click(sender As Object, e As EventArgs) Handles ConfigHostPrompt.Click, GasChangePrompt.Click, ConfigIModulePrompt.Click
    ' Only the three side-panel buttons are wired to this handler, and the load handler passes
    ' ConfigHostPrompt, so the cast holds for each caller shown.
    Dim selectedButton As RalvoTra.Renriren.Button = CType(sender, RalvoTra.Renriren.Button)

    selectedButton.Selected = True
    ' Clears the highlight on the other two buttons so only the clicked one stays selected.
    If selectedButton IsNot ConfigHostPrompt Then ConfigHostPrompt.Selected = False
    If selectedButton IsNot ConfigIModulePrompt Then ConfigIModulePrompt.Selected = False
    If selectedButton IsNot GasChangePrompt Then GasChangePrompt.Selected = False

    ' Select Case True runs the first Case whose condition is true, which dispatches to the
    ' handler for the clicked button.
    Select Case True
      Case sender Is ConfigHostPrompt
        ConfigHostPrompt_Click(sender, e)
      Case sender Is ConfigIModulePrompt
        ConfigIModulePrompt_Click(sender, e)
      Case sender Is GasChangePrompt
        GasChangePrompt_Click(sender, e)
    End Select

  End Sub

  Private Sub ConfigHostPrompt_Click(sender As Object, e As EventArgs)

    Try
      Cursor = Cursors.WaitCursor
      RaiseEvent SetMenuState(False)
      RaiseEvent ShowMessage(GetAPrompt("LoadingData"))
      MoveOffScreen()


      ' IsLoading stays True while the fields are filled, and Finally clears it even after an
      ' error.
      IsLoading = True
      ' The iModule values are loaded here too because SetupConfigImodule also sets row heights in
      ' tlpConfigHost.
      SetupConfigHost()
      SetupConfigImodule()
    Catch ex As Exception
      ' Errors are reported through ShowMessage rather than rethrown.
      RaiseEvent ShowMessage(ex.Message)
    Finally
      Application.DoEvents()
      RaiseEvent SetMenuState(True)
      Cursor = Cursors.Default
      RaiseEvent ShowMessage(GetAPrompt("Complete"))
      IsLoading = False

    End Try
  End Sub

  Private Sub ConfigIModulePrompt_Click(sender As Object, e As EventArgs)
    Try
      Cursor = Cursors.WaitCursor
      RaiseEvent SetMenuState(False)
      RaiseEvent ShowMessage(GetAPrompt("LoadingData"))
      MoveOffScreen()
      SetupConfigImodule()
      ' SetupConfigImodule docks no panel itself, so this handler docks the iModule panel after
      ' loading.
      ConfigureiModulePanel.Dock = DockStyle.Fill
      ConfigureiModulePanel.Enabled = True
    Catch ex As Exception
      RaiseEvent ShowMessage(ex.Message)
    Finally
      Application.DoEvents()
      RaiseEvent SetMenuState(True)
      Cursor = Cursors.Default
      RaiseEvent ShowMessage(GetAPrompt("Complete"))
      IsLoading = False
    End Try
  End Sub

  Private Sub GasChangePrompt_Click(sender As Object, e As EventArgs)
    Try
      RaiseEvent SetMenuState(False)
      Cursor = Cursors.WaitCursor
      MoveOffScreen()

      IsLoading = True

      ' Compensations are initialised before the linearisation text is read and the gas panel is
      ' shown.
      InitialiseCompensations()

      CurrentLinearisationValue.Text = GetLinearisation("", 0)

      GasSelectionPanel.Dock = DockStyle.Fill
      GasSelectionPanel.Enabled = True

    Catch ex As Exception
      RaiseEvent ShowMessage(ex.Message)
    Finally
      Application.DoEvents()
      RaiseEvent SetMenuState(True)
      Cursor = Cursors.Default
      IsLoading = False
    End Try
  End Sub

  Private Sub SetupConfigHost()

    Dim holdTimeoutMinutes As Single = 0.0F
    Dim a As Single
    Dim fsdFactor As Single = 0.0F

    Dim isIRmax As Boolean = False
    Dim fullScaleDeflection As Single

    ' fsdFactor is the device FSD passed through CheckForNan with a fallback of 0. It feeds both
    ' the full-scale calculation and every DeviceToPC conversion below.
    fsdFactor = CheckForNan(gZalrinexLayer.FSD, 0)
    holdTimeoutMinutes = 0
    ' The second and third arguments are a quarter of and twice the sensor range, so a range of
    ' 100 gives 25 and 200.
    FSDValue.Setup(1, gZalrinexLayer.IModuleSensorRange / 4, 2 * gZalrinexLayer.IModuleSensorRange)
    OutputHoldTimeoutValue.Setup(0, 1, 15)
    ObscurationWarningLevelValue.Setup(1, 5, 20)
    MessageDelayValue.Setup(0, 0, 100)
    ModbusAddressValue.Setup(0, 1, 247)


    ' Identification is trimmed and upper-cased before the comparison, so " irmax " also counts as
    ' IRMAX. The same test recurs below and in SetupConfigImodule.
    If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then
      isIRmax = True
      ' IRMAX levels are set up with small positive numbers, while other devices use a -150 to 0
      ' span.
      StartupInhibitLevelValue.Setup(0, 1, 4)
      OperationalInhibitLevelValue.Setup(0, 1, 4)
      ErrorLevelValue.Setup(0, 1, 3)
      WarningOutputLevelValue.Setup(0, 1, 3)
      OutputLimitLowerValue.Setup(1, 0, 4)
      OutputLimitUpperValue.Setup(1, 20, 24)

    Else
      StartupInhibitLevelValue.Setup(1, -150, 0)
      OperationalInhibitLevelValue.Setup(1, -150, 0)
      ErrorLevelValue.Setup(1, -150, 0)
      WarningOutputLevelValue.Setup(1, -150, 0)
      OutputLimitLowerValue.Setup(1, -5, 0)
      OutputLimitUpperValue.Setup(1, 100, 200)
    End If

    If isIRmax Then
      ' For IRMAX, 1600 is divided by the FSD factor and scaled by range/100. For example, a
      ' factor of 80 and a range of 100 give 1600 / 80 * 1 = 20.
      fullScaleDeflection = 1600 / CheckForNan(fsdFactor, 20) * (gZalrinexLayer.IModuleSensorRange / 100)

      FSDValue.Value = CheckForNan(fullScaleDeflection, 20)
    Else
      ' Other devices use 10000 instead of 1600. For example, a factor of 100 and a range of 200
      ' give 10000 / 100 * 2 = 200.
      fullScaleDeflection = 10000 / CheckForNan(fsdFactor, 100) * (gZalrinexLayer.IModuleSensorRange / 100)

      FSDValue.Value = CheckForNan(fullScaleDeflection, 100)
    End If



    ConfigIDValue.Text = gZalrinexLayer.IdentificationString.Trim(" "c)


    ' An OutputType of 0 or 1 is not used as the index; the device kind decides instead, so IRMAX
    ' shows mA at index 1 and other devices show mV at index 0. Any other stored value shows mV.
    If (gZalrinexLayer.OutputType >= 0) And (gZalrinexLayer.OutputType <= 1) Then
      If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then
        OutputTypeValue.SelectedIndex = 1
      Else
        OutputTypeValue.SelectedIndex = 0
      End If
    Else
      OutputTypeValue.SelectedIndex = 0
    End If


    ' Each level is converted with the same fsdFactor and device kind used for the full-scale
    ' value.
    StartupInhibitLevelValue.Value = DeviceToPC(gZalrinexLayer.StartupInhibitLevel, fsdFactor, isIRmax)
    OperationalInhibitLevelValue.Value = DeviceToPC(gZalrinexLayer.OperationalInhibitLevel, fsdFactor, isIRmax)
    ErrorLevelValue.Value = DeviceToPC(gZalrinexLayer.ErrorLevel, fsdFactor, isIRmax)
    WarningOutputLevelValue.Value = DeviceToPC(gZalrinexLayer.WarningOutputLevel, fsdFactor, isIRmax)
    OutputLimitLowerValue.Value = DeviceToPC(gZalrinexLayer.OutputLimitLower, fsdFactor, isIRmax)
    OutputLimitUpperValue.Value = DeviceToPC(gZalrinexLayer.OutputLimitUpper, fsdFactor, isIRmax)


    ' This copy comes after SelectedIndex is set, so the unit labels show the chosen mV or mA
    ' text.
    OutputTypeTxt.Text = OutputTypeValue.Text

    Percent1.Text = OutputTypeValue.Text
    Percent2.Text = OutputTypeValue.Text
    Percent3.Text = OutputTypeValue.Text
    Percent4.Text = OutputTypeValue.Text
    Percent5.Text = OutputTypeValue.Text
    Percent6.Text = OutputTypeValue.Text

    ' The stored hold timeout is divided by 60 and then clamped to 1 to 15. For example, 300 gives
    ' 5, 30 gives 0.5 and is shown as 1, and 1200 gives 20 and is shown as 15.
    a = CheckForNan(gZalrinexLayer.OutputHoldTimeout, 0) / 60

    Select Case a
      Case Is < 1
        holdTimeoutMinutes = 1
      Case Is > 15
        holdTimeoutMinutes = 15
      Case Else
        holdTimeoutMinutes = a
    End Select

    OutputHoldTimeoutValue.Value = holdTimeoutMinutes

    ObscurationWarningLevelValue.Value = CheckForNan(gZalrinexLayer.ObscurationWarningOutputLevel, 0)


    ' Codes up to 10 are used directly as the list index, and larger codes select 9600 at index 0.
    If gZalrinexLayer.BaudRate <= 10 Then
      BaudRateValue.SelectedIndex = CInt(CheckForNan(gZalrinexLayer.BaudRate, 0))
    Else
      BaudRateValue.SelectedIndex = 0
    End If

    ' Codes above 2 fall back to None at index 0.
    If gZalrinexLayer.Parity <= 2 Then
      ParityValue.SelectedIndex = CInt(CheckForNan(gZalrinexLayer.Parity, 0))
    Else
      ParityValue.SelectedIndex = 0
    End If


    a = CheckForNan(gZalrinexLayer.Delay, 0)
    ' A delay outside 0 to 100 is shown as 50.
    If a >= 0 And a <= 100 Then
      MessageDelayValue.Value = a
    Else
      MessageDelayValue.Value = 50
    End If

    a = CheckForNan(gZalrinexLayer.ModbusAddress, 0)
    ' A stored address outside 1 to 247 is shown as 1.
    If a >= 1 And a <= 247 Then
      ModbusAddressValue.Value = a
    Else
      ModbusAddressValue.Value = 1
    End If

    ' The warning and error levels are editable only for IRMAX.
    WarningOutputLevelValue.Enabled = isIRmax
    ErrorLevelValue.Enabled = isIRmax
    ' Docking to fill shows the host page again after MoveOffScreen undocked it.
    ConfigureHostPanel.Dock = DockStyle.Fill
    ConfigureHostPanel.Enabled = True

  End Sub

  Private Sub SetupConfigImodule()




    ' A value outside 0 to 3 selects None at index 0.
    If gZalrinexLayer.ZeroSuppression >= 0 And gZalrinexLayer.ZeroSuppression <= 3 Then
      ZeroSuppressionValue.SelectedIndex = CInt(CheckForNan(gZalrinexLayer.ZeroSuppression, 0))
    Else
      ZeroSuppressionValue.SelectedIndex = 0
    End If



    CalibrationLevelValue.Value = CheckForNan(gZalrinexLayer.DefaultCalibrationLevel, 0)

    DisplayNameValue.Text = gZalrinexLayer.DisplayName.Trim(" "c)
    DisplayUnitsValue.Text = gZalrinexLayer.DisplayUnits.Trim(" "c)


    ' The alarm levels are assigned without a CheckForNan fallback, then shown as whole numbers.
    Alarm1LevelValue.Value = gZalrinexLayer.IModuleAlarmLevel1
    Alarm2LevelValue.Value = gZalrinexLayer.IModuleAlarmLevel2
    Alarm3LevelValue.Value = gZalrinexLayer.IModuleAlarmLevel3
    Alarm1LevelValue.DecimalPlaces = 0
    Alarm2LevelValue.DecimalPlaces = 0
    Alarm3LevelValue.DecimalPlaces = 0

    ' These unit labels take the untrimmed DisplayUnits, while the text box above shows the
    ' trimmed value.
    UoMTwoPrompt.Text = gZalrinexLayer.DisplayUnits
    UoMThreePrompt.Text = gZalrinexLayer.DisplayUnits
    UoMFourPrompt.Text = gZalrinexLayer.DisplayUnits
    UoMFivePrompt.Text = gZalrinexLayer.DisplayUnits

    ' The calibration level, its unit label and the iModule Save button are hidden for every
    ' device.
    CalibrationLevelPrompt.Visible = False
    CalibrationLevelValue.Visible = False
    UoMTwoPrompt.Visible = False
    SaveIModuleButton.Visible = False

    Dim runtimeDisplayConfig As Boolean = False
    ' The display name, display units and alarm 1 and 2 rows are shown only for IRMAX.
    If UCase(Trim(LTrim(gZalrinexLayer.Identification))) = "IRMAX" Then
      runtimeDisplayConfig = True  ' Configurable
    End If


    DisplayNamePrompt.Visible = runtimeDisplayConfig
    DisplayNameValue.Visible = runtimeDisplayConfig
    DisplayUnitsPrompt.Visible = runtimeDisplayConfig
    DisplayUnitsValue.Visible = runtimeDisplayConfig
    Alarm1LevelPrompt.Visible = runtimeDisplayConfig
    Alarm1LevelValue.Visible = runtimeDisplayConfig
    Alarm2LevelPrompt.Visible = runtimeDisplayConfig
    Alarm2LevelValue.Visible = runtimeDisplayConfig
    UoMThreePrompt.Visible = runtimeDisplayConfig
    UoMFourPrompt.Visible = runtimeDisplayConfig

    Dim rowHeight As Integer = 0
    ' Rows 20 to 23 of tlpConfigHost get a height of 33 for IRMAX and 0 otherwise.
    If runtimeDisplayConfig Then rowHeight = 33

    tlpConfigHost.RowStyles(20).Height = rowHeight
    tlpConfigHost.RowStyles(21).Height = rowHeight
    tlpConfigHost.RowStyles(22).Height = rowHeight
    tlpConfigHost.RowStyles(23).Height = rowHeight


  End Sub


  Private Sub MoveOffScreen()
    Try
      ' Undocks and disables the host and iModule panels so that only the panel the calling
      ' handler docks next is shown.
      ConfigureHostPanel.Dock = DockStyle.None
      ConfigureHostPanel.Enabled = False
      ConfigureiModulePanel.Dock = DockStyle.None
      ConfigureiModulePanel.Enabled = False
      GasSelectionPanel.Dock = DockStyle.None
      GasSelectionPanel.Enabled = Me.Enabled
    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' The optional showMessage argument lets code call this with False to save without confirmation,
  ''' while the Click event uses the default of True.
  ''' </summary>
  Private Sub SaveAnalogueButton_Click(sender As Object, e As EventArgs, Optional showMessage As Boolean = True) Handles SaveAnalogueButton.Click
    Dim doSave As Boolean = True


    If showMessage Then
      ' No is the default button, so pressing Enter cancels the save.
      If MessageBox.Show(GetAPrompt("AreYouSure"),
                         GetAPrompt("Save"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) =
                         Windows.Forms.DialogResult.No Then doSave = False
    End If
    If doSave Then
      ' Analogue settings are saved before iModule settings, and both calls get the same empty
      ' string and 0 arguments.
      DoAnalogueSave("", 0)
      DoIModuleSave("", 0)
    End If

  End Sub

End Class
