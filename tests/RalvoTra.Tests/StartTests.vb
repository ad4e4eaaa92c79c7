''' <summary>Start: the Main window, its language, and Information &amp; Activation.</summary>
Public Class StartTests

    <Fact>
    Public Sub MainOpensWithEnglishPromptsLanguagesScanOptionsAndTheLicenceInItsTitle()
        Dim m = OpenMain()
        Try
            Assert.Equal("Detect Instruments", Ctl(m, "DetectInstrumentsButton").Text)
            Assert.Equal(GetAPrompt("PerformFullScan"), Ctl(m, "PerformScan").Text)
            Assert.Equal(GetAPrompt("StopOnFirst"), Ctl(m, "StopOnFirst").Text)
            ' Index 1 is German, the index the German test selects.
            Assert.Equal({"English", "German", "Italian", "French", "Spanish", "Latin American", "Dutch", "Polish", "Brazilian Portuguese"},
                         CType(Ctl(m, "LanguageList").Items, IList).Cast(Of Object)().Select(Function(i) i.ToString()).ToArray())
            Dim licence = "", activate = False
            ' DetermineValidLicense fills licence by reference, and the title must end with that
            ' same text.
            DetermineValidLicense(licence, activate)
            Assert.Matches("^Detectors PC - [0-9.]+ - ", m.Text)
            Assert.EndsWith(" - " & licence, m.Text)
            ' In this environment the licence text starts with the invalid-licence prompt.
            Assert.StartsWith(GetAPrompt("InvalidLicense"), licence)
            Assert.True(OnScreen(m, Ctl(m, "DetectInstrumentsButton")))
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GermanIsShownAndKeptForTheNextStart()
        Dim m = OpenMain()
        Try
            ' Changing the selected index switches the prompts at once, before any restart.
            Ctl(m, "LanguageList").SelectedIndex = 1
            Assert.Equal("Geräte suchen", Ctl(m, "DetectInstrumentsButton").Text)
            Assert.Contains("Lizenz", m.Text)
            m.Close()
            m = OpenMain()
            Assert.Equal(1, Ctl(m, "LanguageList").SelectedIndex)
            Assert.Equal("Geräte suchen", Ctl(m, "DetectInstrumentsButton").Text)
        Finally
            ' English is restored so later tests, which expect "Detect Instruments", see English
            ' prompts.
            Ctl(m, "LanguageList").SelectedIndex = 0
            m.Close()
        End Try
    End Sub

    <Fact>
    Public Sub InformationAndActivationShowsTheLicenceAndRefusesACodeOfTheWrongLength()
        Dim m = OpenMain()
        Try
            Click(Ctl(m, "ForApplicationSettingsToolStripMenuItem"))
            ' Messages are pumped so the settings page opens before it is looked up.
            Application.DoEvents()
            Dim page = Assert.IsType(Of SettingsForm)(MainWindow.Page(m))
            Assert.True(OnScreen(m, page))
            Dim licence = "", activate = False
            DetermineValidLicense(licence, activate)
            Assert.Equal(licence, Ctl(page, "LicenceStatusValue").Text)
            Assert.Equal("00000000", Ctl(page, "MachineCodeValue").Text)

            Ctl(page, "ActivationCodeValue").Text = "00000000-12345678"
            Click(Ctl(page, "ActivateButton"))
            Assert.EndsWith(GetAPrompt("ActivationFailed") & vbCrLf, Log(m))
            ' A refused code must leave no ZALRINEX key under the current user's Software key.
            Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ZALRINEX"))
        Finally
            m.Close()
        End Try
    End Sub

End Class
