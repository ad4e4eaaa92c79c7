' Main is the MDI host window that loads settings, the database folder, language prompts, saved
' window geometry and the license, then offers a scan of the serial ports for instruments. The
' scan runs one BackgroundWorker per port in sequence. Each worker sends numeric message codes
' through ThreadProgress, which applies them to the UI on the UI thread. Picking a found
' instrument reads its data on bgwSelect into gZalrinexLayer, stores its port, address and serial
' in globals, then shows the menu with a QuickInfo page. Each later menu click re-checks that
' instrument in the background before swapping the child page. Closing the form saves the window
' geometry and the scan options.
Option Explicit On

Imports System.ComponentModel
Imports RalvoTra.CommonFunctions
Imports RalvoTra.CommonDeclarations

<System.ComponentModel.LicenseProvider(GetType(CustomLicenseProvider)), System.Runtime.InteropServices.Guid("a71f9725-e77c-4959-ad5f-93ebb51a7d99")> _
Public Class Main

    ''' <summary>
    ''' One instrument found by the scan, sent from a worker to the UI as the ReportProgress user
    ''' state. ThreadProgress turns it into a ConfiguredPorts row whose columns must stay in this
    ''' order: item text is the trimmed serial, then sub items 1 type, 2 VersionInstance, 3 port, 4
    ''' manufacturer, 5 serial, 6 version number and 7 Index (the probed address). SelectItem reads
    ''' columns 3 and 7, and SelectResult reads column 6.
    ''' </summary>
    Private Structure InstrumentEntry
        Dim SerialNumber As String
        Dim ImageIndex As Integer
        Dim PortName As String
        Dim VersionInstance As String
        Dim InstrumentType As String
        Dim Manufacturer As String
        Dim VersionNumber As String
        Dim Index As Integer
    End Structure

#Region "Local Enumerates"
    ''' <summary>
    ''' These values travel as the BackgroundWorker argument in ShowPanel and are compared again in
    ''' bgw_RunWorkerCompleted. Empty matches no Case there, so no page is created for it.
    ''' </summary>
    Private Enum PanelType
        Empty
        Calibration
        Configuration
        QuickInfo
        LiveView
        Faults
        Ramp
    End Enum
#End Region

#Region "Private Members"
    ''' <summary>
    ''' Each page is created here so that the Handles clauses below have an object to bind to. When
    ''' a field is assigned a new form later, the WithEvents field moves those handlers to the new
    ''' instance.
    ''' </summary>
    Private WithEvents NewConfiguration As New ConfigurationForm
    Private WithEvents NewCalibration As New CalibrationForm(False)
    Private WithEvents NewFaults As New FaultStatusForm
    Private WithEvents NewSettings As New SettingsForm
    Private WithEvents NewQuickInfo As New QuickInfo
    Private WithEvents NewRamp As New RampSignalForm

    ''' <summary>
    ''' These are value names under the RalvoTraKey\CommonKey subkey of UserAppDataRegistry. The
    ''' window geometry is written on close and read back at start-up.
    ''' </summary>
    Private Const SettingsKey As String = "Settings"
    Private Const FormLeft As String = "MainLeft"
    Private Const FormTop As String = "MainTop"
    Private Const FormWidth As String = "MainWidth"
    Private Const FormHeight As String = "MainHeight"
    Private Const FormState As String = "MainState"
    Private Const RememberUser As String = "RememberUser"
    Private Const UsersName As String = "UsersName"
    Private Const UsersPassword As String = "UsersPassword"
    ''' <summary>
    ''' This is used in three ways: as the name of the fallback prompt file, as a prompt key for the
    ''' first language list entry, and as the language returned when the registry holds none.
    ''' </summary>
    Private Const mDefaultLanguage As String = "English"
    Private Const RalvoTraKey As String = "ZALRINEX"
    Private Const CommonKey As String = "Common"
    Private Const URLPath As String = "C:\Program Files\FixedSystems\URLS\"

    ''' <summary>
    ''' DetermineValidLicense fills ResultMessage and ShouldActivate. ResultMessage is appended to
    ''' the window title by Init and by SetLanguage.
    ''' </summary>
    Private LicenseObject As License = Nothing
    Private IsLicensed As Boolean = False
    Private ResultMessage As String = String.Empty
    Private ShouldActivate As Boolean = False

    Private InitialLoad As Boolean = False
    Private TheInitialLogon As Boolean = False
    Private DetectedCount As Integer = 0

    ''' <summary>
    ''' There is one scan worker per list slot. ThreadStartedCount is both the next slot to start
    ''' and the serial port index it scans. ThreadCompletedCount decides when the whole scan has
    ''' ended.
    ''' </summary>
    Private ThreadList As System.Collections.ObjectModel.Collection(Of BackgroundWorker)
    Private ThreadStartedCount As Integer = 0
    Private ThreadCompletedCount As Integer = 0
    Private ThreadScanCancelled As Boolean = False

    ''' <summary>
    ''' These codes travel as the ProgressPercentage of ReportProgress, not as a percentage.
    ''' ThreadProgress switches on them on the UI side.
    ''' </summary>
    Private Const ThreadErrorMessage As Integer = 1
    Private Const ThreadPromptMessage As Integer = 2
    Private Const ThreadScanMessage As Integer = 3
    Private Const ThreadInstrumentMessage As Integer = 4
    Private Const ThreadIncrementMessage As Integer = 5
    Private Const ThreadCompleteMessage As Integer = 6
    Private Const ThreadProgItemMessage As Integer = 7

#End Region

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MoveWindowsWhenUndocked(Me)
        Init()
    End Sub

    ''' <summary>
    ''' The order matters here. Colours and scan options come first. The default language prompts
    ''' are loaded before anything calls GetAPrompt. Only when the saved language file also loads do
    ''' the sizing, language list, captions and license steps run, and errorStage names the step for
    ''' the error text. The title is set in Finally, so it is shown even after a failure.
    ''' </summary>
    Public Function Init() As Boolean
        Dim success As Boolean = False
        Dim errorDescription As String = String.Empty
        Dim errorStage As String = String.Empty
        Dim theAttemptedLanguage As String = String.Empty

        Try
            Me.SuspendLayout()
            Me.Refresh()
            SetColours()
            GetSettings()

            SetupDatabase()
            GetPromptsFromFile(Application.StartupPath & "\Resources\" & mDefaultLanguage & ".lng", True)
            theAttemptedLanguage = GetLanguageFromRegistry()

            ' When the saved language file does not load, this block is skipped. The form keeps
            ' its designer size, the language list stays empty and the license is never validated,
            ' yet Init still returns True.
            If GetPromptsFromFile(Application.StartupPath & "\Resources\" & theAttemptedLanguage & ".lng") = True Then
                errorStage = GetAPrompt("SizingForm")
                GetTheMainFormSize()
                errorStage = GetAPrompt("SettingPrompts")
                ' Filling the list and setting SelectedIndex raises
                ' LanguageList.SelectedIndexChanged. SetLanguage therefore runs here, writing the
                ' language to the registry and re-checking the license before InitialisePrompts
                ' runs again.
                InitialiseLanguage(theAttemptedLanguage)
                InitialisePrompts()
                MoveOffScreen(True)

                errorStage = GetAPrompt("LicenseActivation")
                Me.Refresh()

                ' LicenseManager.Validate throws when no valid license is granted. Control then
                ' jumps to the Catch, so IsLicensed stays False and the user type is forced to
                ' StandardUser.
                LicenseObject = LicenseManager.Validate(GetType(Main), Me)
                IsLicensed = True
                errorStage = "Determining license"
                gValidLicense = DetermineValidLicense(ResultMessage, ShouldActivate)
            End If
            errorDescription = String.Empty
            success = True

        Catch ex As Exception
            gValidLicense = False
            errorDescription = GetAPrompt("Error") & " - " & errorStage & vbCrLf
            gUserType = UserType.StandardUser
        Finally
            Me.Text = GetAPrompt("ApplicationName") & " - " & Application.ProductVersion & " - " & ResultMessage
            theMessage.AppendText(errorDescription)
            Me.ResumeLayout()

        End Try

        Return success
    End Function

    ''' <summary>
    ''' Applies the current prompt table to every visible caption, so it must run after
    ''' GetPromptsFromFile. The title it sets is replaced afterwards by Init and SetLanguage with
    ''' the version and the license message.
    ''' </summary>
    Private Function InitialisePrompts() As Boolean
        Dim success As Boolean = False

        Try
            Me.Text = GetAPrompt("ApplicationName")
            HomeToolStripMenuItem1.Text = GetAPrompt("Home")
            ForApplicationSettingsToolStripMenuItem.Text = GetAPrompt("ForApplicationSettings")
            WelcomeMessage.Text = GetAPrompt("WelcomeMessage") & " " & Application.ProductVersion
            DetectInstrumentsButton.Text = GetAPrompt("DetectInstruments")
            SelectLanguagePrompt.Text = GetAPrompt("SelectYourLanguage")
            MenuConfigure.Text = GetAPrompt("Configuration")
            MenuCalibrate.Text = GetAPrompt("Calibrate")
            MenuQuickInfo.Text = GetAPrompt("QuickReport")
            menuFaults.Text = GetAPrompt("Faults")
            menuLive.Text = GetAPrompt("LiveView")
            mnuRamp.Text = GetAPrompt("Ramp")
            PerformScan.Text = GetAPrompt("PerformFullScan")
            StopOnFirst.Text = GetAPrompt("StopOnFirst")
            NotePrompt.Text = GetAPrompt("PleaseNote")
            DetectedCountPrompt.Text = GetAPrompt("DetectedCount")
            StopScanButton.Text = GetAPrompt("StopScan")
            DetectedInstrumentsPrompt.Text = GetAPrompt("DetectedInstruments")
            SelectAnInstrumentPrompt.Text = GetAPrompt("SelectAnInstrument")
            ConfigHeaderID.Text = GetAPrompt("SerialNumber")
            ConfigHeaderType.Text = GetAPrompt("InstrumentType")
            lblSer.Text = GetAPrompt("Serial") & ":"
            lblType.Text = GetAPrompt("Instrument") & ":"
            lblUser.Text = GetAPrompt("User") & ":"
            lblVer.Text = GetAPrompt("Version") & ":"
            grpInfo.Text = GetAPrompt("InstrumentDetails")

            success = True

        Catch ex As Exception
            success = False
            theMessage.AppendText(GetAPrompt("FailedPrompts"))
        Finally
            InitialisePrompts = success
        End Try

    End Function

#Region "Common Init Functions"

    ''' <summary>
    ''' The order of entries must match the Case indices in SetLanguage, where 0 is the default
    ''' language through 8 BrazilianPortuguese. Matching is an exact, case-sensitive comparison of
    ''' the translated display text with the stored name. When nothing matches, index ends at Count
    ''' after the loop, which is why the found flag decides the selection and entry 0 is chosen.
    ''' </summary>
    Private Function InitialiseLanguage(ByVal theLanguage As String) As Boolean
        Dim success As Boolean = False
        Dim found As Boolean = False
        Dim index As Integer = 0

        Try
            LanguageList.Items.Clear()
            LanguageList.Items.Add(GetAPrompt(mDefaultLanguage))
            LanguageList.Items.Add(GetAPrompt("german"))
            LanguageList.Items.Add(GetAPrompt("italian"))
            LanguageList.Items.Add(GetAPrompt("french"))
            LanguageList.Items.Add(GetAPrompt("spanish"))
            LanguageList.Items.Add(GetAPrompt("latinamerican"))
            LanguageList.Items.Add(GetAPrompt("dutch"))
            LanguageList.Items.Add(GetAPrompt("polish"))
            LanguageList.Items.Add(GetAPrompt("BrazilianPortuguese"))

            For index = 0 To LanguageList.Items.Count - 1
                If LanguageList.Items(index).ToString = theLanguage Then
                    found = True
                    Exit For
                End If
            Next

            If found Then
                LanguageList.SelectedIndex = index
            Else
                LanguageList.SelectedIndex = 0
            End If

        Catch ex As Exception
            success = False
            Return success

        End Try

        success = True
        Return success


    End Function

    ''' <summary>
    ''' The options live in the VB settings store as "0" or "1" under ProductName\settings, as
    ''' written by PutSettings. Setting CheckState raises the CheckedChanged handlers, which write
    ''' the same globals again. A non-numeric stored value makes CInt throw, so the method returns
    ''' False with that checkbox and any later one unchanged.
    ''' </summary>
    Private Function GetSettings() As Boolean
        Try
            gFullAddressScan = CInt(GetSetting(Application.ProductName, "settings", "AddressScan", "0"))
            If gFullAddressScan = 1 Then
                PerformScan.CheckState = CheckState.Checked
            Else
                PerformScan.CheckState = CheckState.Unchecked
            End If

            gStopOnFirst = CInt(GetSetting(Application.ProductName, "settings", "StopOnFirst", "0"))
            If gStopOnFirst = 1 Then
                StopOnFirst.CheckState = CheckState.Checked
            Else
                StopOnFirst.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' The defaults are 1000x650 at (10,10), Normal. The stored values are read only when
    ''' FormHeight exists, and then all five are read together. The Finally block always clamps and
    ''' applies the result, even after a registry failure. For example, a stored width of 2500 on a
    ''' 1920-wide working area becomes 1920, and a stored left of -8 becomes 0.
    ''' </summary>
    Private Function GetTheMainFormSize() As Boolean
        Dim success As Boolean = False
        Dim theTopSubKey As Microsoft.Win32.RegistryKey
        Dim theSubKey As Microsoft.Win32.RegistryKey
        Dim theDefaultFormSize As New Size(1000, 650)
        Dim theDefaultPoint As New Point(10, 10)
        Dim theDefaultWindowState As FormWindowState = FormWindowState.Normal


        Try
            theTopSubKey = Application.UserAppDataRegistry.OpenSubKey(RalvoTraKey, True)
            If Not theTopSubKey Is Nothing Then
                theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)

                If Not theSubKey Is Nothing Then
                    Dim valuenames As String() = theSubKey.GetValueNames()
                    If RegistryValueExists(valuenames, FormHeight) Then
                        theDefaultFormSize.Height = CInt(theSubKey.GetValue(FormHeight))
                        theDefaultFormSize.Width = CInt(theSubKey.GetValue(FormWidth))
                        theDefaultPoint.Y = CInt(theSubKey.GetValue(FormTop))
                        theDefaultPoint.X = CInt(theSubKey.GetValue(FormLeft))
                        ' SetTheMainFormSize never saves while the form is minimized, so this
                        ' restores Normal or Maximized.
                        theDefaultWindowState = CType(CInt(theSubKey.GetValue(FormState)), FormWindowState)
                    End If
                End If
            End If
            success = True

        Catch ex As Exception
            theMessage.AppendText(GetAPrompt("FailedRegistry"))
        Finally
            If theDefaultPoint.X < 0 Then
                theDefaultPoint.X = 0
            End If

            If theDefaultPoint.Y < 0 Then
                theDefaultPoint.Y = 0
            End If

            If theDefaultFormSize.Height > My.Computer.Screen.WorkingArea.Height Then
                theDefaultFormSize.Height = My.Computer.Screen.WorkingArea.Height
            End If

            If theDefaultFormSize.Width > My.Computer.Screen.WorkingArea.Width Then
                theDefaultFormSize.Width = My.Computer.Screen.WorkingArea.Width
            End If

            Me.Size = theDefaultFormSize
            Me.Location = theDefaultPoint
            Me.WindowState = theDefaultWindowState
        End Try

        Return success
    End Function

    ''' <summary>
    ''' Returns the name last saved by SetLanguage, or mDefaultLanguage when the key or value is
    ''' missing. Any registry exception is swallowed and the default is returned.
    ''' </summary>
    Private Function GetLanguageFromRegistry() As String
        Dim theTopSubKey As Microsoft.Win32.RegistryKey
        Dim theSubKey As Microsoft.Win32.RegistryKey
        Dim LanguageToSet As String = mDefaultLanguage

        Try
            theTopSubKey = Application.UserAppDataRegistry.OpenSubKey(RalvoTraKey, True)
            If Not theTopSubKey Is Nothing Then
                theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)

                If Not theSubKey Is Nothing Then
                    Dim valuenames As String() = theSubKey.GetValueNames()
                    If RegistryValueExists(valuenames, "SelectedLanguage") Then
                        LanguageToSet = CStr(theSubKey.GetValue("SelectedLanguage"))
                    End If
                End If
            End If
        Catch ex As Exception
        Finally
            GetLanguageFromRegistry = LanguageToSet
        End Try

    End Function

    ''' <summary>
    ''' The recursive pass colours every control first. The lines after it then set the same colour
    ''' explicitly on named controls and set two background colours. Any exception makes the method
    ''' return False partway through.
    ''' </summary>
    Private Function SetColours() As Boolean
        Try
            Me.SetControls(Me.Controls)
            theMessage.ForeColor = RenrirenBlue()
            PerformScan.ForeColor = RenrirenBlue()
            StopOnFirst.ForeColor = RenrirenBlue()

            WelcomeMessage.ForeColor = RenrirenBlue()
            DetectInstrumentsButton.ForeColor = RenrirenBlue()
            StopScanButton.ForeColor = RenrirenBlue()
            SelectLanguagePrompt.ForeColor = RenrirenBlue()
            LanguageList.ForeColor = RenrirenBlue()

            MenuPanel.BackColor = RenrirenBlue()
            pnlToolstrip.BackColor = RenrirenBlue()

            ConfiguredPorts.ForeColor = RenrirenBlue()
            grpInfo.ForeColor = RenrirenBlue()

        Catch ex As Exception
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Recurses depth-first through child collections. A failure inside a child subtree is
    ''' swallowed so its siblings are still coloured, but a failure at this level propagates to the
    ''' caller.
    ''' </summary>
    Private Function SetControls(ByVal theControls As System.Windows.Forms.Control.ControlCollection) As Boolean
        For Each theControl As Control In theControls
            theControl.ForeColor = RenrirenBlue()
            If theControl.Controls.Count > 0 Then
                Try
                    SetControls(theControl.Controls)
                Catch ex As Exception

                End Try
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Seeds a database folder with the .mdb files shipped in the Database folder under the
    ''' start-up path. If the common folder is missing, it is created, saved as the setting and
    ''' seeded, even when a different folder was stored. Otherwise a missing configured folder is
    ''' created and seeded. If both exist, the folder is seeded only when it has no .mdb file.
    ''' </summary>
    Private Function SetupDatabase() As Boolean
        Dim theDatabaseName As String
        Dim theFolderName As String
        Dim commonAppPath As String

        theDatabaseName = GetSetting(Application.ProductName, "settings", "DatabaseName", "")
        theFolderName = Application.StartupPath & "\Database"
        commonAppPath = Application.CommonAppDataPath & "\Database"

        Try
            ' No stored setting means the common folder is used, so the second branch can only
            ' apply to a custom folder.
            If theDatabaseName.Length = 0 Then
                theDatabaseName = commonAppPath
            End If

            If IO.Directory.Exists(commonAppPath) = False Then
                IO.Directory.CreateDirectory(commonAppPath)

                SaveSetting(Application.ProductName, "settings", "DatabaseName", commonAppPath)

                Dim theInfo As New IO.DirectoryInfo(theFolderName)
                For Each objFile As IO.FileInfo In theInfo.GetFiles("*.mdb")
                    ' CopyTo with overwrite False throws if the file already exists. Only
                    ' DirectoryNotFoundException is caught here, so other IO errors reach Init's
                    ' handler.
                    objFile.CopyTo(commonAppPath & "\" & objFile.Name, False)
                Next
            ElseIf IO.Directory.Exists(theDatabaseName) = False Then
                IO.Directory.CreateDirectory(theDatabaseName)

                SaveSetting(Application.ProductName, "settings", "DatabaseName", theDatabaseName)

                Dim theInfo As New IO.DirectoryInfo(theFolderName)
                For Each objFile As IO.FileInfo In theInfo.GetFiles("*.mdb")
                    objFile.CopyTo(theDatabaseName & "\" & objFile.Name, False)
                Next
            Else
                SaveSetting(Application.ProductName, "settings", "DatabaseName", theDatabaseName)
                Dim theList As New IO.DirectoryInfo(theDatabaseName)
                If theList.GetFiles("*.mdb").Count = 0 Then
                    Dim theInfo As New IO.DirectoryInfo(theFolderName)
                    For Each objFile As IO.FileInfo In theInfo.GetFiles("*.mdb")
                        objFile.CopyTo(theDatabaseName & "\" & objFile.Name, False)
                    Next
                End If
            End If
        Catch e As IO.DirectoryNotFoundException
            Console.WriteLine(e.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Resets all three client areas to undocked and disabled and hides the menu, so that exactly
    ''' one area can then be docked to Fill. With True the opening screen is shown with its scan
    ''' progress controls hidden. With False nothing is docked, and the caller docks the list panel
    ''' or an MDI child itself.
    ''' </summary>
    Private Function MoveOffScreen(ByVal ShouldShowWelcome As Boolean) As Boolean
        Dim success As Boolean = False

        Try
            Me.SuspendLayout()

            OpeningScreen.Dock = DockStyle.None
            SetOpeningScreenEnabled(False)

            ConfiguredPanel.Dock = DockStyle.None
            ConfiguredPanel.Enabled = False

            MenuPanel.Dock = DockStyle.None
            MenuPanel.Enabled = False
            MenuPanel.Visible = False

            If ShouldShowWelcome Then
                OpeningScreen.Dock = DockStyle.Fill
                ProgressBar1.Visible = False
                StopScanButton.Visible = False
                DetectedCountPrompt.Visible = False

                SetOpeningScreenEnabled(True)
            End If

            success = True
        Catch ex As Exception
            theMessage.AppendText(GetAPrompt("FailedScreen"))
        Finally
            Me.ResumeLayout()
        End Try

        Return success
    End Function


#End Region

#Region "Closing function"
    ''' <summary>
    ''' Saves the geometry before the scan options. A failure only shows a message; it does not
    ''' cancel the close.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            SetTheMainFormSize()

            'Store setting in registry
            PutSettings()
        Catch ex As Exception
            MessageBox.Show(GetAPrompt("FailedToClose"), GetAPrompt("CloseError"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Skipped while minimized, so a minimized exit keeps the last saved geometry. Missing keys are
    ''' created so the next start-up can find them. FormState is stored as the integer value of
    ''' FormWindowState.
    ''' </summary>
    Private Function SetTheMainFormSize() As Boolean
        Dim theSubKey As Microsoft.Win32.RegistryKey
        Dim theTopSubKey As Microsoft.Win32.RegistryKey

        Try
            If Me.WindowState <> FormWindowState.Minimized Then
                theTopSubKey = Application.UserAppDataRegistry.OpenSubKey(RalvoTraKey, True)
                If theTopSubKey Is Nothing Then
                    theTopSubKey = Application.UserAppDataRegistry.CreateSubKey(RalvoTraKey)
                End If

                theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)
                If theSubKey Is Nothing Then
                    theSubKey = theTopSubKey.CreateSubKey(CommonKey)
                End If

                theSubKey.SetValue(FormLeft, Me.Location.X)
                theSubKey.SetValue(FormTop, Me.Location.Y)
                theSubKey.SetValue(FormWidth, Me.Size.Width)
                theSubKey.SetValue(FormHeight, Me.Size.Height)
                theSubKey.SetValue(FormState, CInt(Me.WindowState))

            End If
        Catch ex As Exception
            MessageBox.Show(GetAPrompt("FailedApplicationLocation"), GetAPrompt("Error"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Saves the scan options as the strings "0" or "1", the form GetSettings reads back with CInt.
    ''' </summary>
    Private Function PutSettings() As Boolean
        Try
            SaveSetting(Application.ProductName, "settings", "AddressScan", CStr(gFullAddressScan))
            SaveSetting(Application.ProductName, "settings", "StopOnFirst", CStr(gStopOnFirst))

        Catch ex As Exception
            Return False

        End Try

        Return True
    End Function

#End Region

#Region "Common Functions"

    ''' <summary>
    ''' A linear, exact and case-sensitive search. For an empty array GetUpperBound is -1, so the
    ''' loop never runs and the result is False.
    ''' </summary>
    Private Function RegistryValueExists(ByVal theValues As String(), ByVal theValue As String) As Boolean
        Dim index As Integer = 0

        Try
            For index = theValues.GetLowerBound(0) To theValues.GetUpperBound(0)
                If theValues(index) = theValue Then
                    Return True
                End If
            Next
        Catch ex As Exception
            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Undocks and closes every page form, whether or not it was ever shown, so that a new page can
    ''' take the client area. ExitManual is called on the ramp form before it closes. If one close
    ''' throws, the forms after it stay open and the method returns False, but the form is still
    ''' refreshed.
    ''' </summary>
    Private Function KillForms() As Boolean
        Dim Success As Boolean = False
        Try
            NewConfiguration.Dock = DockStyle.None
            NewFaults.Dock = DockStyle.None
            NewCalibration.Dock = DockStyle.None
            NewSettings.Dock = DockStyle.None
            NewQuickInfo.Dock = DockStyle.None
            NewRamp.Dock = DockStyle.None
            NewConfiguration.Close()
            NewFaults.Close()
            NewCalibration.Close()
            NewSettings.Close()
            NewQuickInfo.Close()
            NewRamp.ExitManual()
            NewRamp.Close()
            Success = True

        Catch ex As Exception
            Console.WriteLine("failed closing form")
        Finally
            Me.Refresh()
        End Try

        Return Success

    End Function

    ''' <summary>
    ''' This is bound through Handles to the WithEvents page fields and is also attached with
    ''' AddHandler to the settings form and gZalrinexLayer.
    ''' </summary>
    Private Function ShowMessage(ByVal aMessage As String) As Boolean Handles NewConfiguration.ShowMessage, NewCalibration.ShowMessage, NewFaults.ShowMessage, NewRamp.ShowMessage
        ' Each message goes on its own line in the log box.
        Try
            theMessage.AppendText(aMessage & vbCrLf)

        Catch ex As Exception
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Lets a page lock both the side menu and the toolstrip while it works, then unlock them. The
    ''' two are always set together.
    ''' </summary>
    Private Function SetMenuState(ByVal bState As Boolean) As Boolean Handles NewConfiguration.SetMenuState, NewCalibration.SetMenuState, NewFaults.SetMenuState
        Try
            MenuPanel.Enabled = bState
            pnlToolstrip.Enabled = bState

        Catch ex As Exception
            Return False

        End Try

        Return True
    End Function

#End Region

#Region "Multi-Level Menus"

    Private Sub HomeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem1.Click
        SetHomePage()
    End Sub

    ''' <summary>
    ''' While an instrument is selected, leaving requires confirmation, with No as the default
    ''' button. No returns at once and changes nothing. Yes clears the selection flag and the button
    ''' highlights and closes all pages before the welcome screen is shown.
    ''' </summary>
    Private Function SetHomePage() As Boolean
        If gInstrumentSelected = True Then
            Dim DoQuit As DialogResult = MessageBox.Show(GetAPrompt("Somethinghaschanged"), "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If DoQuit = Windows.Forms.DialogResult.Yes Then
                gInstrumentSelected = False
                menuFaults.Selected = False
                MenuConfigure.Selected = False
                MenuCalibrate.Selected = False
                MenuQuickInfo.Selected = False
                menuLive.Selected = False
                KillForms()
            Else
                Return True
            End If
        End If
        Return MoveOffScreen(True)

    End Function

    Private Sub ForApplicationSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForApplicationSettingsToolStripMenuItem.Click
        SetSettingsPage()
    End Sub

    ''' <summary>
    ''' This asks the same confirmation as SetHomePage. Once past it, the button highlights are
    ''' cleared and the pages are closed. The opening screen is hidden, and a new SettingsForm is
    ''' created each time and hosted as a filling MDI child. Its ShowFeedback is attached by
    ''' AddHandler because NewSettings has no Handles clause.
    ''' </summary>
    Private Function SetSettingsPage() As Boolean
        If gInstrumentSelected = True Then
            Dim DoQuit As DialogResult = MessageBox.Show(GetAPrompt("Somethinghaschanged"), "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If DoQuit = Windows.Forms.DialogResult.Yes Then
                gInstrumentSelected = False
            Else
                Return True
            End If
        End If

        menuFaults.Selected = False
        MenuConfigure.Selected = False
        MenuCalibrate.Selected = False
        MenuQuickInfo.Selected = False
        menuLive.Selected = False
        KillForms()
        MoveOffScreen(False)

        NewSettings = New SettingsForm()
        AddHandler NewSettings.ShowFeedback, AddressOf ShowMessage
        NewSettings.MdiParent = Me
        NewSettings.Dock = DockStyle.Fill
        NewSettings.Show()
        Return True
    End Function
#End Region

#Region "Buttons Menus and calls"

    ''' <summary>
    ''' The clicked button is highlighted and the other five are cleared. The sender is then mapped
    ''' to a PanelType by reference identity, and the instrument check and page swap are left to
    ''' ShowPanel.
    ''' </summary>
    Private Sub menuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuConfigure.Click, _
        MenuCalibrate.Click, MenuQuickInfo.Click, menuLive.Click, menuFaults.Click, mnuRamp.Click

        Dim aType As PanelType

        Try
            ' DirectCast throws if the sender is not a Renriren.Button. The catch skips the
            ' highlighting, and the panel is still chosen below by the sender's identity.
            Dim theButton As Renriren.Button = DirectCast(sender, Renriren.Button)
            theButton.Selected = True

            If Not (theButton Is menuFaults) Then
                menuFaults.Selected = False
            End If

            If Not (theButton Is MenuConfigure) Then
                MenuConfigure.Selected = False
            End If

            If Not (theButton Is MenuCalibrate) Then
                MenuCalibrate.Selected = False
            End If

            If Not (theButton Is MenuQuickInfo) Then
                MenuQuickInfo.Selected = False
            End If

            If Not (theButton Is menuLive) Then
                menuLive.Selected = False
            End If

            If Not (theButton Is mnuRamp) Then
                mnuRamp.Selected = False
            End If

        Catch ex As Exception
            Console.WriteLine("Not a Renriren.Button")
        End Try

        aType = PanelType.Empty
        Select Case True

            Case (sender Is menuFaults)
                aType = PanelType.Faults

            Case (sender Is MenuConfigure)
                aType = PanelType.Configuration

            Case (sender Is MenuCalibrate)
                aType = PanelType.Calibration

            Case (sender Is MenuQuickInfo)
                aType = PanelType.QuickInfo

            Case (sender Is menuLive)
                aType = PanelType.LiveView

            Case (sender Is mnuRamp)
                aType = PanelType.Ramp

        End Select

        ShowPanel(aType, sender, e)
    End Sub

    ''' <summary>
    ''' The PanelType arrives widened to Integer and is passed on as the worker argument. The menu
    ''' is disabled and the wait cursor is set here; both are restored only in
    ''' bgw_RunWorkerCompleted. A new worker with its own handlers is made for each click, so
    ''' overlapping clicks do not share one.
    ''' </summary>
    Private Sub ShowPanel(ByVal eType As Integer, ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.Cursor = Cursors.WaitCursor
            MenuPanel.Enabled = False
            theMessage.AppendText(GetAPrompt("ReadingDataComplete") & vbCrLf)

            Dim bgw As New System.ComponentModel.BackgroundWorker
            AddHandler bgw.DoWork, AddressOf bgw_DoWork
            AddHandler bgw.RunWorkerCompleted, AddressOf bgw_RunWorkerCompleted

            bgw.RunWorkerAsync(eType)

        Catch ex As Exception
            Console.WriteLine("error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and uses the port, address and serial stored by SelectItem. The
    ''' result is a list whose item 0 is the requested panel type and item 1 is whether the
    ''' instrument still answers. If anything throws, e.Result stays Nothing, and the completed
    ''' handler's indexing then fails into its failure path.
    ''' </summary>
    Private Sub bgw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            Dim theFoundResults As New List(Of Object)
            theFoundResults.Add(e.Argument)
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
            Dim theModbusClass As New ModbusClass
            theFoundResults.Add(theModbusClass.areYouthere(gPortName, gModbusAddress, gSerialNumber))
            e.Result = theFoundResults

        Catch ex As Exception
            Console.WriteLine("error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. When the instrument answered, the old pages are closed and a new page
    ''' of the requested type is created. Assigning it to its WithEvents field connects the
    ''' Handles-bound ShowMessage and SetMenuState. LiveView reuses CalibrationForm with True. A
    ''' missing instrument is turned into an exception so it shares the Catch path.
    ''' </summary>
    Private Sub bgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            Dim aType As Integer = CInt(e.Result(0))
            If CBool(e.Result(1)) Then
                KillForms()
                Dim NewPanel As Form = Nothing

                Select Case aType
                    Case PanelType.Calibration
                        NewPanel = New CalibrationForm(False)
                        NewCalibration = DirectCast(NewPanel, CalibrationForm)

                    Case PanelType.Configuration
                        NewPanel = New ConfigurationForm
                        NewConfiguration = DirectCast(NewPanel, ConfigurationForm)

                    Case PanelType.Faults
                        NewPanel = New FaultStatusForm
                        NewFaults = DirectCast(NewPanel, FaultStatusForm)

                    Case PanelType.LiveView
                        NewPanel = New CalibrationForm(True)
                        NewCalibration = DirectCast(NewPanel, CalibrationForm)

                    Case PanelType.QuickInfo
                        NewPanel = New QuickInfo
                        NewQuickInfo = DirectCast(NewPanel, QuickInfo)

                    Case PanelType.Ramp
                        NewPanel = New RampSignalForm
                        NewRamp = DirectCast(NewPanel, RampSignalForm)

                End Select

                NewPanel.MdiParent = Me
                NewPanel.Dock = DockStyle.Fill
                NewPanel.Show()
                theMessage.AppendText(GetAPrompt("InstrumentReadComplete") & vbCrLf)

            Else
                Throw New Exception("Instrument not found.")
            End If

        Catch ex As Exception
            ' The failure path returns to the welcome screen. The Finally re-enables MenuPanel
            ' afterwards, but MoveOffScreen has already hidden it, so the menu stays out of view.
            MenuPanel.Dock = DockStyle.None
            MenuPanel.Enabled = False
            MoveOffScreen(True)
            theMessage.AppendText(GetAPrompt("ScanCompleteFailCheck") & vbCrLf)

        Finally
            MenuPanel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The opening screen inputs are always switched together, so a scan cannot be restarted or its
    ''' options changed while workers run.
    ''' </summary>
    Private Sub SetOpeningScreenEnabled(ByVal b As Boolean)
        PerformScan.Enabled = b
        StopOnFirst.Enabled = b
        DetectInstrumentsButton.Enabled = b
        LanguageList.Enabled = b
        NotePrompt.Enabled = b
        SelectLanguagePrompt.Enabled = b
    End Sub

#End Region

#Region "Language"
    Private Sub LanguageList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanguageList.SelectedIndexChanged
        SetLanguage()
    End Sub

    ''' <summary>
    ''' The selected index picks a language name by looking it up in the current prompt table, and
    ''' that name is used both as the prompt file name and as the value saved in the registry.
    ''' InitialiseLanguage later compares the same value against the list text. A SelectedIndex of
    ''' -1 matches no Case and leaves gLanguage unchanged. After loading, the captions are reapplied
    ''' and the license is checked again so the title can show its message.
    ''' </summary>
    Private Function SetLanguage() As Boolean
        Dim success As Boolean = False
        Dim theTopSubKey As Microsoft.Win32.RegistryKey
        Dim theSubKey As Microsoft.Win32.RegistryKey

        Try
            Select Case LanguageList.SelectedIndex
                Case 0
                    gLanguage = GetAPrompt("english")
                Case 1
                    gLanguage = GetAPrompt("german")
                Case 2
                    gLanguage = GetAPrompt("italian")
                Case 3
                    gLanguage = GetAPrompt("french")
                Case 4
                    gLanguage = GetAPrompt("spanish")
                Case 5
                    gLanguage = GetAPrompt("latinamerican")
                Case 6
                    gLanguage = GetAPrompt("dutch")
                Case 7
                    gLanguage = GetAPrompt("polish")
                Case 8
                    gLanguage = GetAPrompt("BrazilianPortuguese")
            End Select

            success = GetPromptsFromFile(Application.StartupPath & "\Resources\" & gLanguage & ".Lng")

            ' The registry write creates the RalvoTraKey and Common subkeys when they are missing,
            ' then reopens them writable to set the value.
            theTopSubKey = Application.UserAppDataRegistry.OpenSubKey(RalvoTraKey, True)
            If Not theTopSubKey Is Nothing Then
                theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)
                If Not theSubKey Is Nothing Then
                    theSubKey.SetValue("SelectedLanguage", gLanguage)
                Else
                    theTopSubKey.CreateSubKey(CommonKey, Microsoft.Win32.RegistryKeyPermissionCheck.Default)
                    theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)
                    theSubKey.SetValue("SelectedLanguage", gLanguage)
                End If
            Else
                Application.UserAppDataRegistry.CreateSubKey(RalvoTraKey, Microsoft.Win32.RegistryKeyPermissionCheck.Default)
                theTopSubKey = Application.UserAppDataRegistry.OpenSubKey(RalvoTraKey, True)
                theTopSubKey.CreateSubKey(CommonKey, Microsoft.Win32.RegistryKeyPermissionCheck.Default)
                theSubKey = theTopSubKey.OpenSubKey(CommonKey, True)
                theSubKey.SetValue("SelectedLanguage", gLanguage)
            End If

            success = GetPromptsFromFile(Application.StartupPath & "\Resources\" & gLanguage & ".lng")

            ' now set the text of all controls, and the heading titles.
            InitialisePrompts()

            If DetermineValidLicense(ResultMessage, ShouldActivate) Then
                gValidLicense = True
            Else
                gValidLicense = False
            End If

        Catch ex As Exception
        Finally
            Me.Text = GetAPrompt("ApplicationName") & " - " & Application.ProductVersion & " - " & ResultMessage
        End Try

        Return success

    End Function
#End Region

#Region "Tree Options"
    ''' <summary>
    ''' Runs on a scan worker and probes addresses 1 through topCount on one port, checking for
    ''' cancellation before each one. Every address sends one increment message whether or not
    ''' anything answers, which is why StartScan sizes the progress bar as ports times topCount.
    ''' Only instruments that pass both Modbus checks and the type filter are reported as rows.
    ''' </summary>
    Private Sub AddSectionToList(ByVal PortName As String, ByVal topCount As Integer, ByVal thread As BackgroundWorker)
        Dim dotPosition As Integer = 0
        Dim indexNo As Integer = -1
        Dim SerialNumber As String = String.Empty
        Dim InstrumentType As String = String.Empty
        Dim Manufacturer As String = String.Empty
        Dim Index As Integer = 0
        Dim VersionNumber As String = String.Empty
        Dim haveFound As Boolean = True

        Try
            For Index = 1 To topCount
                If ThreadCancelled(thread) Then
                    Exit For
                End If

                haveFound = True


                ThreadProgress(ThreadIncrementMessage, Nothing, thread)
                Dim theModbusClass As New ModbusClass

                If theModbusClass.IsSomethingThere(PortName, Index) Then
                    If theModbusClass.CheckForInstrument(PortName, Index, InstrumentType, Manufacturer, VersionNumber, SerialNumber) Then
                        If (InStr(PortName.ToUpper(), "INPUT") = 0) Then 'Don't show in input ports

                            ' The instance number comes from the text after the first character,
                            ' up to the first dot, with "i", spaces and dots removed. For "X12.3"
                            ' the dot is at 4, so Mid(…, 2, 3) gives "12." and the result is 12.
                            ' Text without a dot gives 0. A non-numeric remainder makes CInt
                            ' throw, which ends this port's loop through the outer Catch.
                            dotPosition = InStr(VersionNumber, ".")
                            If (dotPosition <> 0) Then
                                indexNo = CInt(Mid(VersionNumber, 2, dotPosition - 1).Replace("i", "").Replace(" ", "").Replace(".", ""))
                            Else
                                indexNo = 0
                            End If

                            Dim oneInstrument As New InstrumentEntry

                            ' RalvoTraKey doubles as an instrument type here, so changing the
                            ' registry key name also changes which instruments are listed. Only
                            ' this type and "IRmax" are listed, using image 5 of ImageList1.
                            If (InstrumentType = RalvoTraKey) OrElse (InstrumentType = "IRmax") Then
                                oneInstrument.ImageIndex = 5
                            Else
                                'dont' set the others up
                                haveFound = False
                            End If

                            If haveFound Then
                                oneInstrument.PortName = PortName
                                oneInstrument.VersionInstance = CStr(indexNo)
                                oneInstrument.InstrumentType = InstrumentType
                                oneInstrument.Manufacturer = Manufacturer
                                oneInstrument.SerialNumber = SerialNumber
                                oneInstrument.VersionNumber = VersionNumber
                                oneInstrument.Index = Index

                                ThreadProgress(ThreadInstrumentMessage, oneInstrument, thread)
                            End If
                        End If

                    End If
                End If

                theModbusClass = Nothing
            Next
        Catch ex As Exception
            ThreadProgress(ThreadErrorMessage, ex.Message & vbCrLf, thread)
        End Try
    End Sub

#Region " SCAN groupbox and sub objects"

    ''' <summary>
    ''' Mirrors the checkbox into gFullAddressScan, which StartScan and RunNextDetectThread read and
    ''' PutSettings saves on close.
    ''' </summary>
    Private Sub PerformScan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerformScan.CheckedChanged
        Try
            If PerformScan.Checked Then
                gFullAddressScan = 1
            Else
                gFullAddressScan = 0
            End If
        Catch ex As Exception
            gFullAddressScan = 0
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox into gStopOnFirst. ThreadProgress reads it after each found instrument.
    ''' </summary>
    Private Sub StopOnFirst_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopOnFirst.CheckedChanged
        Try
            If StopOnFirst.Checked Then
                ' STOP ON THE FIRST INSTRUMENT LOCATED
                gStopOnFirst = 1
            Else
                gStopOnFirst = 0
            End If
        Catch ex As Exception
            gStopOnFirst = 0
        End Try
    End Sub

    Private Sub DetectInstrumentsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectInstrumentsButton.Click
        StartScan()
    End Sub

    ''' <summary>
    ''' Prepares and starts a sequential scan. It locks the opening screen, resets the counters and
    ''' progress bar, clears the old results and creates the workers, then starts only the first
    ''' one. The address range is 1 to 244 for a full scan and 1 to 5 otherwise.
    ''' </summary>
    Private Sub StartScan()

        Try
            theMessage.AppendText(GetAPrompt("ScanningWait") & vbCrLf)
            pnlToolstrip.Enabled = False
            SetOpeningScreenEnabled(False)

            DetectedCount = 0
            DetectedCountPrompt.Text = GetAPrompt("DetectedInstruments") & ": " & DetectedCount.ToString()
            ProgressBar1.Value = 0


            ProgressBar1.Visible = True
            DetectedCountPrompt.Visible = True
            StopScanButton.Visible = True

            ThreadCompletedCount = 0
            Dim topcount As Integer = -1
            If gFullAddressScan = 1 Then
                topcount = 244
            Else
                topcount = 5
            End If
            ' Each port sends one increment per address, plus one spare step. For example, three
            ' ports in a quick scan give 3 × 5 + 1 = 16.
            ProgressBar1.Max = (My.Computer.Ports.SerialPortNames.Count * topcount) + 1 ' INITIALISING PORTS & ERROR HANDLER

            ConfiguredPorts.Items.Clear()
            ThreadStartedCount = 0

            If ThreadList IsNot Nothing Then
                ThreadList.Clear()
            Else
                ThreadList = New System.Collections.ObjectModel.Collection(Of BackgroundWorker)
            End If

            ' The inclusive upper bound makes one more worker than there are ports, so at least
            ' one worker exists when no ports are present. When ports do exist, ThreadComplete
            ' never starts that last worker.
            For i As Integer = 0 To My.Computer.Ports.SerialPortNames.Count

                Dim bw As New BackgroundWorker
                bw.WorkerReportsProgress = True
                bw.WorkerSupportsCancellation = True
                AddHandler bw.DoWork, AddressOf bgwDetectInstruments_DoWork
                AddHandler bw.ProgressChanged, AddressOf bgwDetectInstruments_ProgressChanged
                AddHandler bw.RunWorkerCompleted, AddressOf bgwDetectInstruments_RunWorkerCompleted
                ThreadList.Add(bw)
            Next
            ' This flag is cleared before the first start. CancelScan sets it to stop the whole
            ' chain, including workers that have not started yet.
            ThreadScanCancelled = False

            RunNextDetectThread()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Ports are scanned one at a time. This starts the worker at ThreadList(ThreadStartedCount) on
    ''' the port with the same index in SerialPortNames. ThreadComplete then starts the next one, so
    ''' the two lists must stay in the same order. With no ports, the first worker gets no port name
    ''' and reports that no instruments were found.
    ''' </summary>
    Private Sub RunNextDetectThread()
        Dim bw As BackgroundWorker = ThreadList(ThreadStartedCount)
        Dim portname As String = My.Computer.Ports.SerialPortNames.ElementAtOrDefault(ThreadStartedCount)
        ThreadStartedCount += 1
        Dim topcount As Integer = -1
        If gFullAddressScan = 1 Then
            topcount = 244
        Else
            topcount = 5
        End If
        ' This is a 1-based VB Collection that bgwDetectInstruments_DoWork unpacks as items 1 to 3
        ' in this order. The worker is passed to itself so that code deep in the scan can report
        ' progress and check cancellation.
        Dim myParms As New Collection
        myParms.Add(topcount)
        myParms.Add(portname)
        myParms.Add(bw)
        bw.RunWorkerAsync(myParms)
    End Sub

    ''' <summary>
    ''' Runs on a scan worker and returns the value that becomes e.Result. A scan cancelled before
    ''' it starts returns True and reports nothing. With no serial ports, it only reports the
    ''' NoInstrumentsFound prompt and still returns True. ThreadComplete then sees an empty list and
    ''' shows the fail-check message.
    ''' </summary>
    Private Function InitialisePorts(ByVal portCount As Integer, ByVal portName As String, ByVal thread As BackgroundWorker) As Boolean
        Dim success As Boolean = True

        If ThreadCancelled(thread) Then
            Return True
        End If

        Try
            If My.Computer.Ports.SerialPortNames.Count > 0 Then
                ThreadProgress(ThreadScanMessage, portName, thread)
                AddSectionToList(portName, portCount, thread)
                If ThreadCancelled(thread) Then
                    ThreadProgress(ThreadPromptMessage, "Cancelled", thread)
                Else
                    ThreadProgress(ThreadCompleteMessage, portName, thread)
                End If
            Else
                ThreadProgress(ThreadPromptMessage, "NoInstrumentsFound", thread)
            End If
        Catch ex As Exception
            ThreadProgress(ThreadErrorMessage, ex.Message & vbCrLf, thread)
            success = False

        Finally
            InitialisePorts = success
        End Try
    End Function

    ''' <summary>
    ''' The Collection from RunNextDetectThread is 1-based. Item 3 is converted implicitly back to a
    ''' BackgroundWorker.
    ''' </summary>
    Private Sub bgwDetectInstruments_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim myParms As Collection = CType(e.Argument, Collection)
        Dim portCount As Integer = CInt(myParms.Item(1))
        Dim portName As String = CStr(myParms.Item(2))
        Dim bw As BackgroundWorker = myParms.Item(3)
        e.Result = InitialisePorts(portCount, portName, bw)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Because no worker is passed, ThreadProgress takes its UI branch and
    ''' applies the message.
    ''' </summary>
    Private Sub bgwDetectInstruments_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        ThreadProgress(e.ProgressPercentage, e.UserState)
    End Sub

    ''' <summary>
    ''' Works on both sides of a worker. With a worker, the code and argument are forwarded through
    ''' ReportProgress and nothing else happens. Without one, which is the case when called from a
    ''' ProgressChanged handler on the UI thread, the code is applied to the log, progress bar or
    ''' result list. An unknown code returns False.
    ''' </summary>
    Private Function ThreadProgress(ByVal message As Integer, ByVal argument As Object, Optional ByVal thread As BackgroundWorker = Nothing) As Boolean
        If Not thread Is Nothing Then
            thread.ReportProgress(message, argument)
            Return True
        End If
        Dim success As Boolean = True
        Select Case message
            Case ThreadErrorMessage
                theMessage.AppendText(CStr(argument & vbCrLf))
            Case ThreadCompleteMessage
                theMessage.AppendText(GetAPrompt("Complete") & ": " & argument & vbCrLf)
            Case ThreadPromptMessage
                theMessage.AppendText(GetAPrompt(CStr(argument)) & vbCrLf)
            Case ThreadScanMessage
                theMessage.AppendText(GetAPrompt("Scanning") & argument & vbCrLf)
            Case ThreadInstrumentMessage
                Dim oneInstrument As InstrumentEntry = DirectCast(argument, InstrumentEntry)
                Dim item As New ListViewItem
                With item
                    .Text = oneInstrument.SerialNumber.Trim(" "c)
                    .ImageIndex = oneInstrument.ImageIndex
                    .SubItems.Add(oneInstrument.InstrumentType)
                    .SubItems.Add(oneInstrument.VersionInstance)
                    .SubItems.Add(oneInstrument.PortName)
                    .SubItems.Add(oneInstrument.Manufacturer)
                    .SubItems.Add(oneInstrument.SerialNumber)
                    .SubItems.Add(oneInstrument.VersionNumber)
                    .SubItems.Add(CStr(oneInstrument.Index))
                End With

                ConfiguredPorts.Items.Add(item)
                DetectedCount += 1
                DetectedCountPrompt.Text = GetAPrompt("DetectedInstruments") & ": " & DetectedCount.ToString

                ' With stop-on-first enabled, the first row added cancels every scan worker. The
                ' running worker stops at its next address check.
                If gStopOnFirst <> 0 Then
                    CancelScan()
                End If
            Case ThreadIncrementMessage
                ProgressBar1.Value += 1
            Case ThreadProgItemMessage
                ' The fixed "/5" matches the five read steps reported by SelectItem.
                theMessage.AppendText(GetAPrompt("Reading") & ": " & argument.ToString & "/5" & vbCrLf)
            Case Else
                success = False
        End Select
        Return success

    End Function

    ''' <summary>
    ''' The shared flag is checked first, so a cancelled scan also stops workers started after the
    ''' cancel. A missing worker means the caller is on the UI side, where only the flag counts.
    ''' </summary>
    Private Function ThreadCancelled(ByVal thread As BackgroundWorker) As Boolean
        If ThreadScanCancelled Then
            Return True
        ElseIf thread Is Nothing Then
            Return False
        End If
        Return thread.CancellationPending
    End Function

    ''' <summary>
    ''' e.Result is the Boolean returned by InitialisePorts through DoWork.
    ''' </summary>
    Private Sub bgwDetectInstruments_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ThreadComplete(CBool(e.Result))
    End Sub

    ''' <summary>
    ''' The next worker is started before this one is counted. With three ports, the first
    ''' completion starts the second (1 &lt; 3), and so on. The third completion starts nothing and
    ''' brings the count to 3, which ends the scan. A cancel does not break the chain, because the
    ''' remaining workers return at once and are still counted. Only the last worker's result
    ''' chooses the final message.
    ''' </summary>
    Private Sub ThreadComplete(ByVal result As Boolean)

        If ThreadStartedCount < My.Computer.Ports.SerialPortNames.Count Then
            RunNextDetectThread()
        End If
        ThreadCompletedCount += 1
        ' The scan counts as finished when the number of completed workers reaches the number of
        ' serial ports. With no ports, the one worker started ends it.
        If ThreadCompletedCount >= My.Computer.Ports.SerialPortNames.Count Then
            Me.Refresh()
            pnlToolstrip.Enabled = True
            SetOpeningScreenEnabled(True)
            ' A successful scan with rows swaps the opening screen for the list panel. With no
            ' rows, or on failure, the welcome screen is shown again with the matching message.
            If result Then
                If ConfiguredPorts.Items.Count > 0 Then
                    MoveOffScreen(False)
                    theMessage.AppendText(GetAPrompt("ScanCompletePass") & vbCrLf)

                    ConfiguredPanel.Dock = DockStyle.Fill
                    ConfiguredPanel.Enabled = True
                Else
                    theMessage.AppendText(GetAPrompt("ScanCompleteFailCheck") & vbCrLf)
                    MoveOffScreen(True)
                End If
            Else
                ProgressBar1.Visible = False
                DetectedCountPrompt.Visible = False
                StopScanButton.Visible = False
                MoveOffScreen(True)
                theMessage.AppendText(GetAPrompt("ScanCompleteFail") & vbCrLf)
            End If
        End If
    End Sub
#End Region

    Private Sub StopScanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopScanButton.Click
        CancelScan()
    End Sub

    ''' <summary>
    ''' The shared flag matters more than CancelAsync here. RunWorkerAsync clears
    ''' CancellationPending on a worker that starts later, so only ThreadScanCancelled stops those
    ''' workers.
    ''' </summary>
    Private Function CancelScan() As Boolean
        ThreadScanCancelled = True
        For Each bw As BackgroundWorker In ThreadList
            bw.CancelAsync()
        Next
        Return True
    End Function

    Private Sub ConfiguredPorts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfiguredPorts.SelectedIndexChanged
        ' This also runs when the selection is cleared, with nothing to read.
        If ConfiguredPorts.SelectedItems.Count = 0 Then Exit Sub
        ' The list and toolstrip are disabled until SelectResult, which keeps bgwSelect from being
        ' started again while it is busy. The arguments go in a 1-based Collection that
        ' bgwSelect_DoWork unpacks as item 1 (the row) and item 2 (the worker).
        Me.Cursor = Cursors.WaitCursor
        If gProductionUser Then
            valUser.Text = GetAPrompt("ProductionUser")
        ElseIf gServiceUser Then
            valUser.Text = GetAPrompt("ServiceUser")
        Else
            valUser.Text = GetAPrompt("StandardUser")
        End If
        ConfiguredPorts.Enabled = False
        pnlToolstrip.Enabled = False
        Dim myParms As New Collection
        myParms.Add(ConfiguredPorts.SelectedItems(0))
        myParms.Add(bgwSelect)
        bgwSelect.RunWorkerAsync(myParms)
    End Sub

    Private Sub bgwSelect_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwSelect.DoWork
        ' e.Argument is late-bound here, and the indices are 1-based to match the Collection built
        ' in ConfiguredPorts_SelectedIndexChanged.
        Dim item As ListViewItem = e.Argument(1)
        Dim thread As BackgroundWorker = e.Argument(2)
        e.Result = SelectItem(item, thread)
    End Sub

    ''' <summary>
    ''' Runs on bgwSelect's thread. It stores the row's port (column 3), trimmed serial (item text)
    ''' and address (column 7) in globals that ShowPanel's check and the pages use later. If the
    ''' instrument answers, a new ZalrinexHost is created and five data blocks are read in order,
    ''' each announced as step 1 to 5. Any failure reports the fail-check prompt and returns False.
    ''' </summary>
    Private Function SelectItem(ByVal item As ListViewItem, ByVal thread As BackgroundWorker) As Boolean
        Dim found As Boolean = False
        Try
            ThreadProgress(ThreadPromptMessage, "ReadingDataComplete", thread)
            gPortName = item.SubItems.Item(3).Text
            gSerialNumber = item.Text
            gModbusAddress = CInt(item.SubItems.Item(7).Text)
            Dim theModbusClass As New ModbusClass

            If theModbusClass.areYouthere(gPortName, gModbusAddress, gSerialNumber) Then
                ' Production and service users work in maintenance mode; all other users do not.
                If gServiceUser Or gProductionUser Then
                    gPerformingMaintenance = True
                Else
                    gPerformingMaintenance = False
                End If

                gZalrinexLayer = New ZalrinexHost
                AddHandler gZalrinexLayer.ShowFeedback, AddressOf ShowMessage

                ThreadProgress(ThreadProgItemMessage, 1, thread)
                gZalrinexLayer.ReadCData(gPortName, gModbusAddress)
                ThreadProgress(ThreadProgItemMessage, 2, thread)
                gZalrinexLayer.ReadIData(gPortName, gModbusAddress)
                ThreadProgress(ThreadProgItemMessage, 3, thread)
                gZalrinexLayer.ReadIModule(gPortName, gModbusAddress)
                ThreadProgress(ThreadProgItemMessage, 4, thread)
                gZalrinexLayer.ReadIdentification(gPortName, gModbusAddress)
                ThreadProgress(ThreadProgItemMessage, 5, thread)
                gZalrinexLayer.ReadCalibration(gPortName, gModbusAddress)
                found = True
            Else
                ThreadProgress(ThreadPromptMessage, "ScanCompleteFailCheck", thread)
            End If
        Catch ex As Exception
            ThreadProgress(ThreadPromptMessage, "ScanCompleteFailCheck", thread)
        End Try

        Return found

    End Function

    Private Sub bgwSelect_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwSelect.ProgressChanged
        ThreadProgress(e.ProgressPercentage, e.UserState)
    End Sub

    Private Sub bgwSelect_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSelect.RunWorkerCompleted
        SelectResult(CBool(e.Result))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread with the result of SelectItem. On success, the old pages are closed, a
    ''' new QuickInfo fills the client area under a top-docked menu, the detail labels are filled
    ''' and gInstrumentSelected is set. That flag makes Home and Settings ask for confirmation. The
    ''' list and toolstrip are re-enabled in both cases.
    ''' </summary>
    Private Sub SelectResult(ByVal result As Boolean)
        MoveOffScreen(False)
        If result Then
            KillForms()

            NewQuickInfo = New QuickInfo
            NewQuickInfo.MdiParent = Me
            MenuPanel.Dock = DockStyle.Top
            MenuPanel.Enabled = True
            NewQuickInfo.Dock = DockStyle.Fill
            NewQuickInfo.Show()
            MenuPanel.Visible = True

            ' Now you have configured a instrument, you have enabled the menu and so have the Quick information as your machine!
            theMessage.AppendText(GetAPrompt("InstrumentReadComplete") & vbCrLf)

            valType.Text = gZalrinexLayer.Identification
            valSer.Text = gSerialNumber
            ' Column 6 holds the raw version number, unlike column 2, which holds the parsed
            ' instance.
            valVer.Text = ConfiguredPorts.SelectedItems(0).SubItems(6).Text
            gInstrumentSelected = True
            MenuQuickInfo.Selected = True
        End If
        ConfiguredPorts.Enabled = True
        pnlToolstrip.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows a hand cursor only while the pointer is over a row, signalling that clicking a row
    ''' selects that instrument.
    ''' </summary>
    Private Sub ConfiguredPorts_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ConfiguredPorts.MouseMove
        If Not (ConfiguredPorts.GetItemAt(e.Location.X, e.Location.Y) Is Nothing) Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

#End Region


End Class
