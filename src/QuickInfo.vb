''' <summary>
''' Device Summary: a read-only view of the selected instrument, taken from the values that
''' gZalrinexLayer cached when the instrument was selected. It reads nothing from the device.
''' </summary>
Public Class QuickInfo

    Private Sub QuickInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitialisePrompts()
        InitialiseColours()
        ShowValues()
    End Sub

    Private Sub InitialisePrompts()
        InstrumentDetailsPrompt.InitPrompt("InstrumentDetails")
        InstrumentTypePrompt.InitPrompt("InstrumentType")
        SerialNumberPrompt.InitPrompt("SerialNumber")
        ConfigIDPrompt.InitPrompt("ConfigID")
        DisplayNamePrompt.InitPrompt("DisplayName")
        DisplayUnitsPrompt.InitPrompt("DisplayUnits")
        CalibrationLevelPrompt.InitPrompt("CalibrationLevel")
        ModbusAddressPrompt.InitPrompt("ModbusAddress")
    End Sub

    Private Sub InitialiseColours()
        ' Most objects are set to "Renriren Blue" as default
        For Each aControl As Control In tlpQuickInfo.Controls
            aControl.ForeColor = RenrirenBlue()
        Next
    End Sub

    Private Sub ShowValues()
        Try
            InstrumentTypeValue.Text = gZalrinexLayer.Identification
            SerialNumberValue.Text = gSerialNumber
            ConfigIDValue.Text = Trim(gZalrinexLayer.IdentificationString)
            DisplayNameValue.Text = Trim(gZalrinexLayer.DisplayName)
            DisplayUnitsValue.Text = Trim(gZalrinexLayer.DisplayUnits)
            CalibrationLevelValue.Text = gZalrinexLayer.CalibrationLevel.ToString & " " & Trim(gZalrinexLayer.DisplayUnits)
            ModbusAddressValue.Text = gModbusAddress.ToString
        Catch ex As Exception
            ' Values that could not be shown keep their "-" placeholder.
        End Try
    End Sub
End Class
