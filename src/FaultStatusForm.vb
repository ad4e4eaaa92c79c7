''' <summary>
''' Shows the device's current fault and status conditions as a one-column list that is refreshed
''' every three seconds while the form is open. Load starts Timer1, and each tick reads the status
''' bits on a background worker through the shared gZalrinexLayer. The completion handler runs back
''' on the UI thread and either shows the read error or calls Updatestatus. Updatestatus turns the
''' three status words held on gZalrinexLayer into prompt texts, one for each set bit it tests.
''' SetMenuState lets the host turn its menu off during Load and during a manual refresh, and
''' mReadBusy keeps at most one background read running.
''' </summary>
Public Class FaultStatusForm
    Public Event ShowMessage(ByVal aMessage As String)
    Public Event SetMenuState(ByVal SetMenuOn As Boolean)
    ''' <summary>
    ''' This flag is raised in Timer1_Tick and cleared in the completion handler, and both run on
    ''' the UI thread because the worker is created there, so the flag needs no locking.
    ''' </summary>
    Private mReadBusy As Boolean = False
    Private Sub FaultStatusForm_FormClosing(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                        Handles Me.FormClosing
        Try
            ' Stopping the timer prevents new reads once closing starts; a worker that is already
            ' running still finishes and raises its completion handler.
            Timer1.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FaultStatusForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The menu is switched off during setup and switched back on in Finally, so it is
            ' re-enabled even if setup throws.
            RaiseEvent SetMenuState(False)
            FaultList.Columns.Clear()
            ' The list has a single column; its header text comes from the prompt table, and its
            ' width is set by the Resize call below.
            FaultList.Columns.Add(GetAPrompt("Faults"))
            ' Reads are 3000 ms apart, and the first read happens only on the first tick, so the
            ' list starts empty for about three seconds.
            Timer1.Interval = 3000
            Timer1.Enabled = True
            FaultStatusForm_Resize(sender, e)
        Catch ex As Exception
        Finally
            ' DoEvents lets pending paint and input messages run before the menu is re-enabled.
            Application.DoEvents()
            RaiseEvent SetMenuState(True)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads runtime values on the UI thread, which blocks the form for the length of the read, and
    ''' then rebuilds the list from the status fields currently on gZalrinexLayer; errors are
    ''' swallowed and Finally turns the menu back on.
    ''' </summary>
    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Cursor = Cursors.WaitCursor
            RaiseEvent SetMenuState(False)
            gZalrinexLayer.ReadRuntime(gPortName, gModbusAddress)
            Updatestatus()

        Catch ex As Exception
        Finally
            Application.DoEvents()
            RaiseEvent SetMenuState(True)
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch. Bin turns each status word into a bit string, IsBitSet tests
    ''' it bit by bit, and each set bit that is tested adds its prompt text. The same prompt key can
    ''' come from more than one bit; for example, HighiModuletemperature comes from StatusFlags1 bit
    ''' 29 and from iModuleStatus1 bit 1, so a text can appear twice.
    ''' </summary>
    Private Sub Updatestatus()
        Try
            Dim sFlags As String
            ' The list is cleared first, so an exception part way through leaves a partial list,
            ' because the Catch only swallows it.
            FaultList.Items.Clear()
            sFlags = Bin(gZalrinexLayer.StatusFlags1)
            If IsBitSet(sFlags, 1) Then
                FaultList.Items.Add(GetAPrompt("IModulethree"))
            End If
            If IsBitSet(sFlags, 2) Then
                FaultList.Items.Add(GetAPrompt("IModulechanged"))
            End If
            If IsBitSet(sFlags, 3) Then
                FaultList.Items.Add(GetAPrompt("NoIModule"))
            End If

            If IsBitSet(sFlags, 4) Then
                FaultList.Items.Add(GetAPrompt("IModuleCommserror"))
            End If
            If IsBitSet(sFlags, 5) Then
                FaultList.Items.Add(GetAPrompt("IModuleSensorError"))
            End If
            If IsBitSet(sFlags, 6) Then
                FaultList.Items.Add(GetAPrompt("IModuleObscurationError"))
            End If
            If IsBitSet(sFlags, 7) Then
                FaultList.Items.Add(GetAPrompt("otherError"))
            End If
            If IsBitSet(sFlags, 8) Then
                FaultList.Items.Add(GetAPrompt("characterisationConfig"))
            End If
            If IsBitSet(sFlags, 9) Then
                FaultList.Items.Add(GetAPrompt("iModuleConfigError"))
            End If
            If IsBitSet(sFlags, 10) Then
                FaultList.Items.Add(GetAPrompt("ProductionConfigurationError"))
            End If
            If IsBitSet(sFlags, 11) Then
                FaultList.Items.Add(GetAPrompt("RamInitError"))
            End If
            If IsBitSet(sFlags, 12) Then
                FaultList.Items.Add(GetAPrompt("nVMVerFailure"))
            End If
            If IsBitSet(sFlags, 13) Then
                FaultList.Items.Add(GetAPrompt("NVMOperationalFailure"))
            End If
            If IsBitSet(sFlags, 14) Then
                FaultList.Items.Add(GetAPrompt("ramOpFailure"))
            End If
            If IsBitSet(sFlags, 15) Then
                FaultList.Items.Add(GetAPrompt("ramVerFailure"))
            End If
            If IsBitSet(sFlags, 16) Then
                FaultList.Items.Add(GetAPrompt("romChecksum"))
            End If
            If IsBitSet(sFlags, 17) Then
                FaultList.Items.Add(GetAPrompt("vccLow"))
            End If
            If IsBitSet(sFlags, 18) Then
                FaultList.Items.Add(GetAPrompt("vccHigh"))
            End If
            If IsBitSet(sFlags, 19) Then
                FaultList.Items.Add(GetAPrompt("BridgeLow"))
            End If
            If IsBitSet(sFlags, 20) Then
                FaultList.Items.Add(GetAPrompt("BridgeHigh"))
            End If
            If IsBitSet(sFlags, 21) Then
                FaultList.Items.Add(GetAPrompt("StabLow"))
            End If
            If IsBitSet(sFlags, 22) Then
                FaultList.Items.Add(GetAPrompt("iModuleWarmup"))
            End If
            If IsBitSet(sFlags, 23) Then
                FaultList.Items.Add(GetAPrompt("SoftwareAssertFailure"))
            End If
            ' Bits 23 and 24 use the same prompt key, so the text appears twice when both are set.
            If IsBitSet(sFlags, 24) Then
                FaultList.Items.Add(GetAPrompt("SoftwareAssertFailure"))
            End If
            ' Bits 25 to 27 of this word are not tested, so they add nothing.
            If IsBitSet(sFlags, 28) Then
                FaultList.Items.Add(GetAPrompt("ObscurationError"))
            End If
            If IsBitSet(sFlags, 29) Then
                FaultList.Items.Add(GetAPrompt("HighiModuletemperature"))
            End If
            If IsBitSet(sFlags, 30) Then
                FaultList.Items.Add(GetAPrompt("AnalogueOutputFeedback2"))
            End If

            ' In the second word, bits 17, 20, 22 and 26 are not tested.
            sFlags = Bin(gZalrinexLayer.iModuleStatus1)
            If IsBitSet(sFlags, 1) Then
                FaultList.Items.Add(GetAPrompt("HighiModuletemperature"))
            End If
            If IsBitSet(sFlags, 2) Then
                FaultList.Items.Add(GetAPrompt("iModuleMaxTemperature"))
            End If
            If IsBitSet(sFlags, 3) Then
                FaultList.Items.Add(GetAPrompt("rOMChecksumSelfTest"))
            End If
            If IsBitSet(sFlags, 4) Then
                FaultList.Items.Add(GetAPrompt("RAMWrite"))
            End If
            If IsBitSet(sFlags, 5) Then
                FaultList.Items.Add(GetAPrompt("cRCError"))
            End If
            If IsBitSet(sFlags, 6) Then
                FaultList.Items.Add(GetAPrompt("SelfTestVCCLow"))
            End If
            If IsBitSet(sFlags, 7) Then
                FaultList.Items.Add(GetAPrompt("SelfTestVCCHigh"))
            End If
            If IsBitSet(sFlags, 8) Then
                FaultList.Items.Add(GetAPrompt("Misc"))
            End If
            If IsBitSet(sFlags, 9) Then
                FaultList.Items.Add(GetAPrompt("NVMReadback"))
            End If
            If IsBitSet(sFlags, 10) Then
                FaultList.Items.Add(GetAPrompt("RawADCBottom"))
            End If
            If IsBitSet(sFlags, 11) Then
                FaultList.Items.Add(GetAPrompt("RawADCTop"))
            End If
            If IsBitSet(sFlags, 12) Then
                FaultList.Items.Add(GetAPrompt("WarmUp"))
            End If
            If IsBitSet(sFlags, 13) Then
                FaultList.Items.Add(GetAPrompt("GainTooLow"))
            End If
            If IsBitSet(sFlags, 14) Then
                FaultList.Items.Add(GetAPrompt("sensorWarming1"))
            End If
            If IsBitSet(sFlags, 15) Then
                FaultList.Items.Add(GetAPrompt("SensorWarming2"))
            End If
            If IsBitSet(sFlags, 16) Then
                FaultList.Items.Add(GetAPrompt("ObscurationError"))
            End If
            If IsBitSet(sFlags, 18) Then
                FaultList.Items.Add(GetAPrompt("CalculatedSoftwareGain"))
            End If
            If IsBitSet(sFlags, 19) Then
                FaultList.Items.Add(GetAPrompt("stdConfigError"))
            End If
            If IsBitSet(sFlags, 21) Then
                FaultList.Items.Add(GetAPrompt("NVMConfigError"))
            End If
            If IsBitSet(sFlags, 23) Then
                FaultList.Items.Add(GetAPrompt("CharacterisationFailure"))
            End If
            If IsBitSet(sFlags, 24) Then
                FaultList.Items.Add(GetAPrompt("DataFailure"))
            End If
            If IsBitSet(sFlags, 25) Then
                FaultList.Items.Add(GetAPrompt("FirstPoll"))
            End If
            If IsBitSet(sFlags, 27) Then
                FaultList.Items.Add(GetAPrompt("GasRef"))
            End If
            If IsBitSet(sFlags, 28) Then
                FaultList.Items.Add(GetAPrompt("obscurationHigh"))
            End If
            If IsBitSet(sFlags, 29) Then
                FaultList.Items.Add(GetAPrompt("gasLowerThanZero"))
            End If
            If IsBitSet(sFlags, 30) Then
                FaultList.Items.Add(GetAPrompt("TemperatureOffsetFailure"))
            End If    'iModuleStatus2
            ' In the third word, only bits 1 to 14 are tested.
            sFlags = Bin(gZalrinexLayer.iModuleStatus2)
            If IsBitSet(sFlags, 1) Then
                FaultList.Items.Add(GetAPrompt("GasLampFailure"))
            End If
            If IsBitSet(sFlags, 2) Then
                FaultList.Items.Add(GetAPrompt("RefLampFailure"))
            End If
            If IsBitSet(sFlags, 3) Then
                FaultList.Items.Add(GetAPrompt("CalDataError"))
            End If
            If IsBitSet(sFlags, 4) Then
                FaultList.Items.Add(GetAPrompt("CharConfigError"))
            End If
            If IsBitSet(sFlags, 5) Then
                FaultList.Items.Add(GetAPrompt("CPUConfigError"))
            End If
            If IsBitSet(sFlags, 6) Then
                FaultList.Items.Add(GetAPrompt("RAMConfigError"))
            End If
            If IsBitSet(sFlags, 7) Then
                FaultList.Items.Add(GetAPrompt("StackError"))
            End If
            If IsBitSet(sFlags, 8) Then
                FaultList.Items.Add(GetAPrompt("LearnError"))
            End If
            If IsBitSet(sFlags, 9) Then
                FaultList.Items.Add(GetAPrompt("AssertError"))
            End If
            If IsBitSet(sFlags, 10) Then
                FaultList.Items.Add(GetAPrompt("FirstPollTimeOut"))
            End If
            If IsBitSet(sFlags, 11) Then
                FaultList.Items.Add(GetAPrompt("TimeoutError"))
            End If
            If IsBitSet(sFlags, 12) Then
                FaultList.Items.Add(GetAPrompt("LampError"))
            End If
            If IsBitSet(sFlags, 13) Then
                FaultList.Items.Add(GetAPrompt("GasLevelError"))
            End If
            If IsBitSet(sFlags, 14) Then
                FaultList.Items.Add(GetAPrompt("FlatLine"))
            End If
            ' An empty list at this point means no tested bit was set; this text is a literal and
            ' is not taken from the prompt table.
            If FaultList.Items.Count = 0 Then
                FaultList.Items.Add("No fault found")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FaultStatusForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Fits the only column to the list width minus 2 pixels; if the column does not exist
            ' yet, the exception is swallowed.
            FaultList.Columns(0).Width = FaultList.Size.Width - 2
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' A new worker is created on every tick; a tick is skipped while an earlier read is
            ' still running.
            If mReadBusy Then Return
            ' Each tick creates a new worker and attaches its handlers; the busy flag is raised
            ' before RunWorkerAsync so that the next tick cannot start a second read.
            Dim aTimerThread As New System.ComponentModel.BackgroundWorker()
            AddHandler aTimerThread.DoWork, AddressOf bgwTimer1_DoWork
            AddHandler aTimerThread.RunWorkerCompleted, AddressOf bgwTimer1_RunWorkerCompleted
            mReadBusy = True
            aTimerThread.RunWorkerAsync()
        Catch ex As Exception
            ' If starting the worker fails, the flag is lowered so that the next tick tries again.
            mReadBusy = False
            Console.WriteLine(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' When ReadStatusBits returns False, it is turned into an IOException whose message is the
    ''' ScanCompleteFailCheck prompt, so that text is what the completion handler shows in the list.
    ''' </summary>
    Private Sub bgwTimer1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread. Failures are passed on to the completion handler in e.Error.
        If Not gZalrinexLayer.ReadStatusBits(gPortName, gModbusAddress) Then Throw New IO.IOException(GetAPrompt("ScanCompleteFailCheck"))
    End Sub

    Private Sub bgwTimer1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The flag is cleared before any UI work, so an exception below cannot stop later ticks
        ' from reading.
        mReadBusy = False
        Try
            ' On error, the list holds only the error message, and the faults from the last good
            ' read are not kept.
            If e.Error IsNot Nothing Then
                FaultList.Items.Clear()
                FaultList.Items.Add(e.Error.Message)
                Return
            End If
            ' The list is rebuilt only after a read that did not fail.
            Updatestatus()
        Catch ex As Exception
        End Try
    End Sub

#Region "ZalrinexHost"
    ''' <summary>
    ''' Gives callers the same shared gZalrinexLayer instance that this form reads from.
    ''' </summary>
    Public Function Host() As ZalrinexHost
        Return gZalrinexLayer
    End Function
#End Region
End Class
