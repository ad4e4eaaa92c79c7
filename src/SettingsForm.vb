''' <summary>
''' Information &amp; Activation: application, licence state, the machine code to quote when asking
''' for a code, and activation. Main attaches ShowFeedback to its message log with AddHandler.
''' </summary>
Public Class SettingsForm

    Public Event ShowFeedback(ByVal aMessage As String)

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitialisePrompts()
        InitialiseColours()
        ShowLicence()
    End Sub

    Private Sub InitialisePrompts()
        ApplicationNameValue.Text = GetAPrompt("ApplicationName")
        VersionPrompt.InitPrompt("Version")
        VersionValue.Text = Application.ProductVersion
        LicenceStatusPrompt.InitPrompt("LicenceStatus")
        UserPrompt.InitPrompt("User")
        MachineCodePrompt.InitPrompt("MachineCode")
        ActivationCodePrompt.InitPrompt("ActivationCode")
        ActivateButton.InitPrompt("Activate")
    End Sub

    Private Sub InitialiseColours()
        ' Most objects are set to "Renriren Blue" as default
        For Each aControl As Control In tlpSettings.Controls
            aControl.ForeColor = RenrirenBlue()
        Next
    End Sub

    ''' <summary>
    ''' Shows the licence as DetermineValidLicense finds it now; the machine code is the C: volume
    ''' serial that an activation code must start with.
    ''' </summary>
    Private Function ShowLicence() As Boolean
        Dim licenceMessage As String = String.Empty
        Dim shouldActivate As Boolean = False
        Dim validLicence As Boolean = DetermineValidLicense(licenceMessage, shouldActivate)
        LicenceStatusValue.Text = licenceMessage
        If gUserDescription <> "" Then UserValue.Text = gUserDescription
        MachineCodeValue.Text = GetVolumeSerialNumber("C:\")
        Return validLicence
    End Function

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        Try
            Dim code As String = Trim(ActivationCodeValue.Text)
            ' The code is stored only when it is valid for this computer and not expired; the
            ' licence is then evaluated again from the stored value.
            If CheckLicense(code) AndAlso PerformActivation(code) Then
                gValidLicense = ShowLicence()
                If gValidLicense Then
                    RaiseEvent ShowFeedback(GetAPrompt("ActivationSuccess") & " " & LicenceStatusValue.Text)
                Else
                    RaiseEvent ShowFeedback(LicenceStatusValue.Text)
                End If
            Else
                RaiseEvent ShowFeedback(GetAPrompt("ActivationFailed"))
            End If
        Catch ex As Exception
            RaiseEvent ShowFeedback(GetAPrompt("LicenseError"))
        End Try
    End Sub
End Class
