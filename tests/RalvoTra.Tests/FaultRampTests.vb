Imports System.IO
Imports System.Reflection

''' <summary>The Faults and Ramp Output pages against the stand-in instrument.</summary>
Public Class FaultRampTests

    ''' <summary>
    ''' Fault texts and messages come from the prompts; the instruments in these tests start without
    ''' --address and answer at 1.
    ''' </summary>
    Private Shared Sub UseInstrument(instrument As StandIn)
        GetPromptsFromFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "English.lng"))
        gPortName = instrument.Port
        gModbusAddress = 1
    End Sub

    Private Shared Sub CallPrivate(target As Object, name As String)
        ' Calls a private event handler directly, with Nothing as the sender.
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function Faults(page As FaultStatusForm) As String()
        Return page.FaultList.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub FaultsPageShowsTheStatusBitsAtTheNextRefresh()
        Using page As New FaultStatusForm
            Using healthy As New StandIn("--type ZALRINEX")
                UseInstrument(healthy)
                page.Show()
                ' The page refreshes by itself; PumpUntil runs the message loop for up to 10
                ' seconds until the list changes.
                Assert.True(PumpUntil(Function() Faults(page).Contains("No fault found"), 10))
            End Using
            ' The same link now answers with fault bits set: host p3, iModule word 1 p2, word 2 p14.
            Using faulty As New StandIn("--type ZALRINEX --host-status 4 --imodule-status1 2 --imodule-status2 8192")
                ' StandIn takes the lowest free ttyUSB number, and the previous instrument removed
                ' its link when it was disposed, so the new one gets the same port and the page
                ' keeps polling it.
                Assert.Equal(gPortName, faulty.Port)
                Assert.True(PumpUntil(Function() Faults(page).Length = 3, 10))
                Assert.Equal({"No iModule fitted.", "iModule maximum temperature exceeded.", "Signal flat-lined."}, Faults(page))
            End Using
            ' With the instrument gone, the list says so instead of keeping the last faults.
            Assert.True(PumpUntil(Function() Faults(page).SequenceEqual({GetAPrompt("ScanCompleteFailCheck")}), 10))
            page.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ApplyForcesTheOutputToTheEnteredLevel()
        Using instrument As New StandIn("--type ZALRINEX"), page As New RampSignalForm
            UseInstrument(instrument)
            Dim messages As New List(Of String)
            AddHandler page.ShowMessage, Sub(m) messages.Add(m)
            page.Show()
            page.numValue.Value = 37.5D
            CallPrivate(page, "btnApply_Click")
            Assert.Equal({"Output set to 37.5%LEL"}, messages)
            ' Apply leaves the inhibit state at 3, the same state SetManualOutputLevel produces.
            Assert.Equal(3, gZalrinexLayer.GetInHibitState(instrument.Port, 1))
            ' The registers arrive high word first, most significant byte first; reversing all
            ' four bytes gives the little-endian order that BitConverter reads on a little-endian
            ' machine.
            Dim level = New ModbusClass().ReadRegisters(instrument.Port, 1, 2503, 2).Reverse().ToArray()
            Assert.Equal(37.5F, BitConverter.ToSingle(level, 0))
            page.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LeavingThePageReturnsTheOutputToNormal()
        Using instrument As New StandIn("--type ZALRINEX"), mainForm As New Main
            UseInstrument(instrument)
            Assert.True(gZalrinexLayer.SetManualOutputLevel(instrument.Port, 1, 20.0F))
            Assert.Equal(3, gZalrinexLayer.GetInHibitState(instrument.Port, 1))
            ' Every page change closes the pages through KillForms, the ramp page leaving manual first.
            Assert.True(CBool(GetType(Main).GetMethod("KillForms", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mainForm, Nothing)))
            Assert.Equal(1, gZalrinexLayer.GetInHibitState(instrument.Port, 1))
        End Using
    End Sub

End Class
