Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>
''' The Configure page (ConfigurationForm) against the stand-in, opened as Main opens it after a
''' selection; its gas list and gas record come from the shipped product database.
''' </summary>
Public Class ConfigurationTests
    Implements IDisposable

    ''' <summary>
    ''' Texts the page raised through ShowMessage, collected by OpenPage's handler for the whole
    ''' test, so later assertions also see messages from pages opened earlier in the same test.
    ''' </summary>
    Private ReadOnly mMessages As New List(Of String)
    ''' <summary>
    ''' Captions of the modal boxes AnswerDialogs has answered, in the order they were answered.
    ''' </summary>
    Private ReadOnly mDialogs As New List(Of String)
    ''' <summary>
    ''' The page currently open; each test disposes it before opening the next one, and Dispose
    ''' handles the last one.
    ''' </summary>
    Private mPage As ConfigurationForm
    ''' <summary>
    ''' Polling timer of the latest AnswerDialogs call, kept so that a new call or Dispose can stop
    ''' it.
    ''' </summary>
    Private mAnswering As Timer

    Public Sub New()
        ' The prompts and the database are read from Application.StartupPath, so the files are
        ' copied there before any prompt is loaded.
        PlaceRunTimeFiles()
        ' As Main.Init loads them: the default language, then the chosen one.
        GetPromptsFromFile(Application.StartupPath & "\Resources\English.lng", True)
        GetPromptsFromFile(Application.StartupPath & "\Resources\English.lng")
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test and calls this afterwards, so the page, any answer
    ''' timer still running and the global service-user flag are reset here; without the reset, the
    ''' gas-change prompt would stay visible in the tests that follow.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If mPage IsNot Nothing Then mPage.Dispose()
        If mAnswering IsNot Nothing Then mAnswering.Dispose()
        gServiceUser = False
    End Sub

    <Fact>
    Public Sub PageShowsTheInstrumentsSettingsAndMarksEdits()
        ' Two instruments on separate links, each with its own address and serial, so one test
        ' covers both instrument types.
        Using irmax As New StandIn("--address 4 --serial SI000104"), zalrinex As New StandIn("--type ZALRINEX --address 5 --serial SI000105")
            SelectInstrument(irmax.Port, 4, "SI000104")
            OpenPage()
            ' IRmax: the levels in mA (4 + 16 mA × % / 100), the display block and the alarms.
            Assert.Equal({2D, 3D, 1D, 3D, 100D, 3.8D, 21D, 5D, 10D, 20D, 4D, 20D, 40D},
                         {"StartupInhibitLevel", "OperationalInhibitLevel", "ErrorLevel", "WarningOutputLevel", "FSD", "OutputLimitLower",
                          "OutputLimitUpper", "OutputHoldTimeout", "ObscurationWarningLevel", "MessageDelay", "ModbusAddress",
                          "Alarm1Level", "Alarm2Level"}.Select(Function(n) Number(n & "Value")))
            ' The output type reads mA here, matching the mA levels checked above.
            Assert.Equal({"mA", "Stand-in configuration", "9600", "None", "Light", "Methane", "%LEL"},
                         {"OutputTypeTxt", "ConfigIDValue", "BaudRateValue", "ParityValue", "ZeroSuppressionValue", "DisplayNameValue",
                          "DisplayUnitsValue"}.Select(Function(n) Find(n).Text))
            Assert.True(Find("Alarm1LevelValue").Visible)
            Assert.False(Find("GasChangePrompt").Visible)      ' a standard user
            ' An untouched field keeps its normal colour; editing a value, whether numeric or
            ' text, turns that field yellow to mark an unsaved change.
            Assert.NotEqual(Color.Yellow, Find("StartupInhibitLevelValue").BackColor)
            CType(Find("StartupInhibitLevelValue"), NumericUpDown).Value = 1
            Find("ConfigIDValue").Text = "Bay 4"
            Assert.Equal(Color.Yellow, Find("StartupInhibitLevelValue").BackColor)
            Assert.Equal(Color.Yellow, Find("ConfigIDValue").BackColor)
            ' The first page is disposed before the second instrument is selected, so Find
            ' searches only the newly opened page.
            mPage.Dispose()

            ' ZALRINEX: the levels in % of range, no display block.
            SelectInstrument(zalrinex.Port, 5, "SI000105")
            OpenPage()
            ' These values are compared as they stand, without the mA conversion used for the
            ' IRmax.
            Assert.Equal({-10D, -50D, -2.5D, 110D}, {"OperationalInhibitLevel", "ErrorLevel", "OutputLimitLower", "OutputLimitUpper"}.Select(Function(n) Number(n & "Value")))
            Assert.Equal("mV", Find("OutputTypeTxt").Text)
            Assert.False(Find("DisplayNameValue").Visible)
            Assert.False(Find("Alarm1LevelValue").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PageShowsTheHighestModbusAddress()
        ' 247 is the top of the Modbus address range, so this checks that the address field can
        ' show it.
        Using irmax As New StandIn("--address 247 --serial SI000147")
            SelectInstrument(irmax.Port, 247, "SI000147")
            OpenPage()
            Assert.Equal(247D, Number("ModbusAddressValue"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheSettingsAfterConfirmationAndTakesTheNewAddress()
        Using irmax As New StandIn("--address 3 --serial SI000103")
            SelectInstrument(irmax.Port, 3, "SI000103")
            OpenPage()
            CType(Find("StartupInhibitLevelValue"), NumericUpDown).Value = 1
            CType(Find("ModbusAddressValue"), NumericUpDown).Value = 9
            CType(Find("Alarm1LevelValue"), NumericUpDown).Value = 25
            Find("DisplayNameValue").Text = "Propane"
            ' Too long: the host holds 32 characters.
            Find("ConfigIDValue").Text = "Gas detector above the compressor, bay 4"

            ' The first Save box is answered No, so nothing is written and the SavingToHost
            ' message must not appear.
            AnswerDialogs(DialogResult.No)
            Click("SaveAnalogueButton")
            Assert.DoesNotContain(GetAPrompt("SavingToHost"), mMessages)
            AnswerDialogs(DialogResult.Yes)
            Click("SaveAnalogueButton")
            ' Both attempts raised a box captioned Save; only the second one, answered Yes, writes
            ' the settings.
            Assert.Equal({"Save", "Save"}, mDialogs)
            Assert.Contains(GetAPrompt("ConfigurationSuccess"), mMessages)
            ' A successful save with a new address also updates the global gModbusAddress, which
            ' later selections use.
            Assert.Equal(9, gModbusAddress)
            Assert.NotEqual(Color.Yellow, Find("StartupInhibitLevelValue").BackColor)
            mPage.Dispose()

            ' Nothing answers at the old address 3 any more, which shows the new address reached
            ' the instrument.
            Assert.False(New ModbusClass().IsSomethingThere(irmax.Port, 3))
            SelectInstrument(irmax.Port, 9, "SI000103")
            OpenPage()
            Assert.Equal({1D, 9D, 25D}, {"StartupInhibitLevelValue", "ModbusAddressValue", "Alarm1LevelValue"}.Select(AddressOf Number))
            ' The 40-character text was cut to its first 32 characters, so "compressor" loses its
            ' final letter.
            Assert.Equal("Gas detector above the compresso", Find("ConfigIDValue").Text)
            Assert.Equal("Propane", Find("DisplayNameValue").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GasChangeCharacterisesTheIModuleFromTheDatabase()
        ' Starts from a fresh copy of the shipped database, because this test writes a new gas
        ' record to the iModule.
        UseProductDatabase()
        ' Only a service user sees the gas-change prompt; Dispose clears the flag again.
        gServiceUser = True
        Using zalrinex As New StandIn("--type ZALRINEX --address 2 --serial SI000102")
            SelectInstrument(zalrinex.Port, 2, "SI000102")
            OpenPage()
            Click("GasChangePrompt")
            Assert.Equal("Methane", Find("CurrentLinearisationValue").Text.Trim())
            CType(Find("CharacterisationList"), ComboBox).SelectedItem = "Propane 100%LEL"
            ' Two boxes are expected, in this order: a Save confirmation answered Yes, then a
            ' Calibrate box answered OK.
            AnswerDialogs(DialogResult.Yes, DialogResult.OK)
            Click("SaveGasButton")
            Assert.Equal({"Save", "Calibrate"}, mDialogs)
            Assert.Contains(GetAPrompt("PassedIModuleCharacterisation"), mMessages)
            Assert.Equal("Propane 100%LEL", Find("CurrentLinearisationValue").Text.Trim())
            mPage.Dispose()

            ' The iModule holds the new record: a new selection shows it, and its description is the database's.
            SelectInstrument(zalrinex.Port, 2, "SI000102")
            OpenPage()
            Click("GasChangePrompt")
            Assert.Equal("Propane 100%LEL", Find("CurrentLinearisationValue").Text.Trim())
            ' Reads the module description directly from the iModule through the host mailbox:
            ' private interface 2, then the CreateReadMessageWrap message written at 2000, then
            ' the reply text.
            Assert.True(gZalrinexLayer.SetPrivateInterface(zalrinex.Port, 2, 2))
            Assert.True(gZalrinexLayer.SetAByteSet(zalrinex.Port, 2, 2000, CreateReadMessageWrap(1, 4, 16)))
            Assert.Equal("Propane 0-100%LEL IR module", gZalrinexLayer.GetAPTCString(zalrinex.Port, 2).Trim())
        End Using
    End Sub

    <Fact>
    Public Sub GasListAndGasRecordComeFromTheProductDatabase()
        UseProductDatabase()
        ' The page is created but not shown, so its Load code does not run and the test calls
        ' InitialiseCompensations directly.
        mPage = New ConfigurationForm
        AnswerDialogs(DialogResult.OK)                          ' the page reports a database failure in a message box
        Assert.True(CBool(Run("InitialiseCompensations")))
        ' No box came up, so the database was read without failure; the queued OK answer stays
        ' unused until Dispose stops the timer.
        Assert.Empty(mDialogs)
        Dim list = CType(Find("CharacterisationList"), ComboBox)
        ' The items are sorted first, so the assertion does not depend on the order the database
        ' returns them in.
        Assert.Equal({"Methane 100%LEL", "Propane 100%LEL"}, list.Items.Cast(Of String)().OrderBy(Function(s) s))

        list.SelectedItem = "Propane 100%LEL"
        Assert.True(CBool(Run("LoadIModuleShape")))
        ' LoadIModuleShape fills the private field aLinearisation, which is read here through
        ' reflection.
        Dim shape = CType(GetType(ConfigurationForm).GetField("aLinearisation", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(mPage), Linearisation)
        Assert.Equal("Propane 0-100%LEL IR module", shape.ModuleDescription)
        Assert.Equal("PROPANE", shape.DisplayName)              ' read behind Characterisation.DefaultName
        Assert.Equal(106.0F, shape.Concentration1Temperature1)  ' read behind Instrument.CompensationID
        Assert.Equal("Propane 100%LEL", shape.IdentifyingName)
        Assert.Equal(30.0F, shape.ApparentGasPoint2)

        ' This name is added only to the list and not to the database, so LoadIModuleShape finds
        ' no record and returns False.
        list.Items.Add("Ammonia 1000ppm")
        list.SelectedItem = "Ammonia 1000ppm"
        Assert.False(CBool(Run("LoadIModuleShape")))
    End Sub

    ''' <summary>What Main.SelectItem leaves for the pages: the globals, and a new host after its five reads.</summary>
    Private Shared Sub SelectInstrument(port As String, address As Integer, serial As String)
        gPortName = port
        gSerialNumber = serial
        gModbusAddress = address
        gZalrinexLayer = New ZalrinexHost
        ' VB's And does not short-circuit, so all five reads run even if one fails, and the
        ' assertion fails if any of them returned False.
        Assert.True(gZalrinexLayer.ReadCData(port, address) And gZalrinexLayer.ReadIData(port, address) And
                    gZalrinexLayer.ReadIModule(port, address) And gZalrinexLayer.ReadIdentification(port, address) And
                    gZalrinexLayer.ReadCalibration(port, address))
    End Sub

    ''' <summary>Main.Init's SetupDatabase, into an empty folder: it copies the shipped database where GetDBPath points.</summary>
    Private Shared Sub UseProductDatabase()
        ' Deleting the folder first makes SetupDatabase copy the shipped file, rather than keep a
        ' copy left behind by an earlier test.
        Dim folder = Application.CommonAppDataPath & "\Database"
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Using main As New Main
            ' SetupDatabase is private, so it is invoked through reflection on a temporary Main
            ' that the Using block disposes.
            GetType(Main).GetMethod("SetupDatabase", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, Nothing)
        End Using
        Assert.True(File.Exists(GetDBPath() & "\ZalrinexLinearisationsProdRelease.mdb"))
    End Sub

    Private Sub OpenPage()
        mPage = New ConfigurationForm
        AddHandler mPage.ShowMessage, Sub(m) mMessages.Add(m)
        mPage.Show()
        ' DoEvents runs the queued window messages, so the page finishes loading the instrument's
        ' values before the test reads them.
        Application.DoEvents()
    End Sub

    Private Function Find(name As String) As Control
        ' Searches all nested containers and takes the first match; a name that is not found
        ' throws IndexOutOfRangeException.
        Return mPage.Controls.Find(name, True)(0)
    End Function

    Private Function Number(name As String) As Decimal
        Return CType(Find(name), NumericUpDown).Value
    End Function

    ''' <summary>A click on one of the page's buttons, through the handlers bound to its Click event.</summary>
    Private Sub Click(name As String)
        ' OnClick is protected on Control, so reflection calls it to raise Click the way a user's
        ' click would, without a mouse.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(name), {EventArgs.Empty})
    End Sub

    Private Function Run(name As String) As Object
        ' Calls a private method of the page that takes no parameters and returns its result as an
        ' Object.
        Return GetType(ConfigurationForm).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mPage, Nothing)
    End Function

    ''' <summary>Answers the next message boxes (MessageBox.Show, MsgBox) as a user would, noting their captions.</summary>
    Private Sub AnswerDialogs(ParamArray answers As DialogResult())
        Dim queue As New Queue(Of DialogResult)(answers)
        ' Keeps a form from being answered twice while it is still closing between ticks.
        Dim answered As New HashSet(Of Form)
        ' Only one timer answers at a time; a previous timer that still has answers left is
        ' stopped.
        If mAnswering IsNot Nothing Then mAnswering.Dispose()
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the message loop
        ' of a modal box that is showing.
        Dim timer As New Timer With {.Interval = 200}
        mAnswering = timer
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       ' Modal picks out the message box rather than the page;
                                       ' setting DialogResult closes the box with that answer, and
                                       ' each tick answers at most one box.
                                       If f.Modal AndAlso queue.Count > 0 AndAlso answered.Add(f) Then
                                           mDialogs.Add(f.Text)
                                           f.DialogResult = queue.Dequeue()
                                           Exit For
                                       End If
                                   Next
                                   ' Once the last answer is given, the timer stops itself; for
                                   ' example, AnswerDialogs(Yes, OK) answers the first box Yes,
                                   ' the next box OK, and then stops.
                                   If queue.Count = 0 Then timer.Dispose()
                               End Sub
        timer.Start()
    End Sub

End Class
