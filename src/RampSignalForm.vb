Public Class RampSignalForm

    Public Event ShowMessage(ByVal aMessage As String)

    Private Sub RampSignalForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitialisePrompts()
        InitialiseColours()
    End Sub

    Private Sub InitialisePrompts()
        lblInfo.Text = GetAPrompt("RampInfo")
        lblValue.Text = "% LEL"

        btnApply.Text = GetAPrompt("Apply")
        numValue.Value = 0
    End Sub

    Private Sub InitialiseColours()
        ' Most objects are set to "Renriren Blue" as default
        lblInfo.ForeColor = RenrirenBlue()
        lblValue.ForeColor = RenrirenBlue()
        numValue.ForeColor = RenrirenBlue()
        btnApply.ForeColor = RenrirenBlue()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Try
            ' Set the ZALRINEX output to the entered level
            gZalrinexLayer.SetManualOutputLevel(gPortName, gModbusAddress, Convert.ToSingle(numValue.Value))
            ' Reached only if the set call returned without throwing, so a failed write never
            ' shows a confirmation.
            RaiseEvent ShowMessage(GetAPrompt("OutputSet") & " " & numValue.Value.ToString & "%LEL")
        Catch ex As Exception
            ' Every exception gives the same generic prompt, and its detail is discarded.
            RaiseEvent ShowMessage(GetAPrompt("Error"))
        End Try
    End Sub

    Public Sub ExitManual()
        Try
            ' Leaving manual mode sets the inhibit state again. Errors are reported through
            ' ShowMessage and the caller continues.
            gZalrinexLayer.SetInHibitState(gPortName, gModbusAddress, 1)
        Catch ex As Exception
            ' Report that the inhibit state could not be restored
            RaiseEvent ShowMessage(GetAPrompt("Error"))
        End Try
    End Sub
End Class
