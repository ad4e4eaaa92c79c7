''' <summary>The device layer against the stand-in instrument.</summary>
Public Class DeviceTests

    <Fact>
    Public Sub ModbusClassFindsTheInstrumentAtItsAddressOnly()
        Using instrument As New StandIn("--address 3 --serial SI004711")
            Dim modbus As New ModbusClass
            Dim type = "", maker = "", version = "", serial = ""
            ' Nothing answers at address 2, either to the bare probe or to the full check that
            ' fills the ByRef outputs.
            Assert.False(modbus.IsSomethingThere(instrument.Port, 2))
            Assert.False(modbus.CheckForInstrument(instrument.Port, 2, type, maker, version, serial))
            Assert.True(modbus.IsSomethingThere(instrument.Port, 3))
            Assert.True(modbus.CheckForInstrument(instrument.Port, 3, type, maker, version, serial))
            Assert.Equal("IRmax", type)
            Assert.Equal("SI004711", serial)
            Assert.Matches("^V\d+\.\d+$", version)
            Assert.True(modbus.areYouthere(instrument.Port, 3, "SI004711"))
            ' areYouthere also compares the serial, so the right address with a different serial
            ' gives False.
            Assert.False(modbus.areYouthere(instrument.Port, 3, "SI000000"))
        End Using
    End Sub

    <Fact>
    Public Sub SelectionReadsFillTheHostAndCommandsReachTheInstrument()
        ' A ZALRINEX instrument at address 1, reporting a measured gas value of 12.5.
        Using instrument As New StandIn("--type ZALRINEX --serial SI000042 --gas 12.5")
            Dim host As New ZalrinexHost
            Assert.True(host.ReadCData(instrument.Port, 1))
            Assert.True(host.ReadIData(instrument.Port, 1))
            Assert.True(host.ReadIModule(instrument.Port, 1))
            Assert.True(host.ReadIdentification(instrument.Port, 1))
            Assert.True(host.ReadCalibration(instrument.Port, 1))
            ' The host's properties hold the instrument's values only after the five reads above.
            Assert.Equal("ZALRINEX", host.Identification)
            Assert.Equal("SI000042", host.SerialNumber)
            Assert.Equal(100.0F, host.FSD)
            Assert.Equal(1, host.ModbusAddress)
            Assert.Equal("Methane", host.DisplayName.Trim())
            Assert.False(host.SpanAdjust)
            Assert.True(host.ReadMeasuredValue(instrument.Port, 1))
            Assert.Equal(12.5F, host.Measuredvalue)

            Assert.True(host.SetManualOutputLevel(instrument.Port, 1, 50.0F))
            ' Forcing a manual level leaves the inhibit state at 3; writing 0 then makes it read
            ' back as 1.
            Assert.Equal(3, host.GetInHibitState(instrument.Port, 1))
            Assert.True(host.SetInHibitState(instrument.Port, 1, 0))
            Assert.Equal(1, host.GetInHibitState(instrument.Port, 1))
        End Using
    End Sub

    <Fact>
    Public Sub IModuleTextPassesThroughTheHostMailbox()
        Using instrument As New StandIn("--serial SI000077")
            Dim host As New ZalrinexHost
            ' The mailbox works only on private interface 2: the CreateReadMessageWrap message is
            ' written at 2000, and GetAPTCString returns the reply, "IM" followed by the serial,
            ' padded.
            Assert.True(host.SetPrivateInterface(instrument.Port, 1, 2))
            Assert.True(host.SetAByteSet(instrument.Port, 1, 2000, CreateReadMessageWrap(1, 5, 8)))
            Assert.Equal("IMSI000077", host.GetAPTCString(instrument.Port, 1).Trim())
            Assert.True(host.SetPrivateInterface(instrument.Port, 1, 0))
            ' Outside private mode the host refuses the mailbox.
            Assert.False(host.SetAByteSet(instrument.Port, 1, 2000, CreateReadMessageWrap(1, 5, 8)))
        End Using
    End Sub

End Class
