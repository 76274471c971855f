' Holds the timer-driven steps of the configuration form: delayed parameter writes, a
' firmware-update handoff and a power-on-reset handoff. Edits restart a 3000 ms countdown, whose
' tick writes every numeric box through ChangeParameterValue and then starts a second 3000 ms
' countdown that calls SendReadParameters to read the values back. The firmware chain runs
' SendFirmwareUpdateTimer, then DisconnectTimer, then FirmwareUpdateTimer, each adding 2 to the
' shared FirmTimeCount until its own threshold (16, 20, 28) is reached. The reset chain runs
' SendPORTimer, PORDisconnectTimer and PORTimer once each, in that order.
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turning the timer off and on again restarts its count, so repeated calls push the write back
    ''' until 3000 ms after the latest call.
    ''' </summary>
    Private Sub DelayChangeReadParameters()
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Each write converts the control's Text with CShort. A box whose text is not a number, such
    ''' as one being cleared, is skipped, so the other writes and the read-back still go out.
    ''' </summary>
    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ' CShort rounds fractional text to a whole number, so "2.5" becomes 2.
        If IsNumeric(DischargeControl.Text) Then ChangeParameterValue(203, CShort(DischargeControl.Text))
        If IsNumeric(ShortCycleDelay.Text) Then ChangeParameterValue(34, CShort(ShortCycleDelay.Text))
        If IsNumeric(HeatCoolDelay.Text) Then ChangeParameterValue(52, CShort(HeatCoolDelay.Text))
        If IsNumeric(LPS_SCDelayHeat.Text) Then ChangeParameterValue(57, CShort(LPS_SCDelayHeat.Text))
        If IsNumeric(HPS_SCDelayHeat.Text) Then ChangeParameterValue(66, CShort(HPS_SCDelayHeat.Text))
        If IsNumeric(LPS_SCDelayCool.Text) Then ChangeParameterValue(58, CShort(LPS_SCDelayCool.Text))
        If IsNumeric(HPS_SCDelayCool.Text) Then ChangeParameterValue(67, CShort(HPS_SCDelayCool.Text))
        If IsNumeric(ODFLO_SCDelay.Text) Then ChangeParameterValue(35, CShort(ODFLO_SCDelay.Text))
        If IsNumeric(IDFLO_SCDelay.Text) Then ChangeParameterValue(39, CShort(IDFLO_SCDelay.Text))
        If IsNumeric(CM_SCDelay.Text) Then ChangeParameterValue(46, CShort(CM_SCDelay.Text))
        If IsNumeric(CMMaxCount.Text) Then ChangeParameterValue(47, CShort(CMMaxCount.Text))
        If IsNumeric(CMCountReduceTime.Text) Then ChangeParameterValue(48, CShort(CMCountReduceTime.Text))
        If IsNumeric(CS_SCDelay.Text) Then ChangeParameterValue(49, CShort(CS_SCDelay.Text))
        If IsNumeric(CSMaxCount.Text) Then ChangeParameterValue(50, CShort(CSMaxCount.Text))
        If IsNumeric(CSCountReduceTime.Text) Then ChangeParameterValue(51, CShort(CSCountReduceTime.Text))
        If IsNumeric(PM_SCDelay.Text) Then ChangeParameterValue(43, CShort(PM_SCDelay.Text))
        If IsNumeric(PMMaxCount.Text) Then ChangeParameterValue(44, CShort(PMMaxCount.Text))
        If IsNumeric(PMCountReduceTime.Text) Then ChangeParameterValue(45, CShort(PMCountReduceTime.Text))
        If IsNumeric(LPSMaxCount.Text) Then ChangeParameterValue(59, CShort(LPSMaxCount.Text))
        If IsNumeric(LPSCountReduceTime.Text) Then ChangeParameterValue(60, CShort(LPSCountReduceTime.Text))
        If IsNumeric(HPSMaxCount.Text) Then ChangeParameterValue(68, CShort(HPSMaxCount.Text))
        If IsNumeric(HPSCountReduceTime.Text) Then ChangeParameterValue(69, CShort(HPSCountReduceTime.Text))
        If IsNumeric(ODFLOMaxCount.Text) Then ChangeParameterValue(36, CShort(ODFLOMaxCount.Text))
        If IsNumeric(ODFLOCountReduceTime.Text) Then ChangeParameterValue(37, CShort(ODFLOCountReduceTime.Text))
        If IsNumeric(IDFLOMaxCount.Text) Then ChangeParameterValue(40, CShort(IDFLOMaxCount.Text))
        If IsNumeric(IDFLOCountReduceTime.Text) Then ChangeParameterValue(41, CShort(IDFLOCountReduceTime.Text))
        If IsNumeric(LPSIgnoreOnStartHeat.Text) Then ChangeParameterValue(61, CShort(LPSIgnoreOnStartHeat.Text))
        If IsNumeric(LPSIgnoreOnStartCool.Text) Then ChangeParameterValue(62, CShort(LPSIgnoreOnStartCool.Text))
        If IsNumeric(ODFLOIgnoreOnStart.Text) Then ChangeParameterValue(38, CShort(ODFLOIgnoreOnStart.Text))
        If IsNumeric(IDFLOIgnoreOnStart.Text) Then ChangeParameterValue(42, CShort(IDFLOIgnoreOnStart.Text))
        If IsNumeric(WV_Delay.Text) Then ChangeParameterValue(53, CShort(WV_Delay.Text))

        ' The timer is switched off here, so each restart yields one batch of writes.
        DelayChangeReadParametersTimer.Enabled = False

        ' The read-back waits its own 3000 ms, so it follows the writes rather than running with
        ' them.
        DelaySendReadParameters()

    End Sub
    ''' <summary>
    ''' Uses the same restart pattern, so a new write batch within 3000 ms pushes the pending read
    ''' back.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True
    End Sub
    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick

        SendReadParameters()
        ' One read per arming; the timer is switched off after sending.
        DelaySendReadParametersTimer.Enabled = False
    End Sub
    ''' <summary>
    ''' Each tick switches its own timer off first and then either re-arms it or starts the next
    ''' stage, so only one stage's timer runs at a time.
    ''' </summary>
    Private Sub SendFirmwareUpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendFirmwareUpdateTimer.Tick
        SendFirmwareUpdateTimer.Enabled = False
        ' Starting from 0, the ticks at 0 to 14 each add 2; the tick at 16 sends the command and
        ' leaves 18; DisconnectTimer then adds 2 at 18 and clicks at 20, leaving 22;
        ' FirmwareUpdateTimer adds 2 at 22, 24 and 26 and finishes at 28.
        If FirmTimeCount >= 16 Then
            ClearBitParameter(6, 15)  'Clear Start Bit 
            ChangeParameterValue(6, SetBitParameter(6, 3))  'Set Separate Protocols Bit

            ' Sends "B" only after the parameter-6 bit write above has been queued.
            PushComd("B", "B")
            DisconnectTimer.Enabled = True
            FirmTimeCount += 2
        Else
            FirmTimeCount += 2
            frmExportDatalogPopUp.UpdateForm()
            SendFirmwareUpdateTimer.Enabled = True
        End If
    End Sub
    Private Sub DisconnectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectTimer.Tick
        DisconnectTimer.Enabled = False
        If FirmTimeCount >= 20 Then
            ' The click happens once the counter reaches 20, and the last stage starts only after
            ' it.
            frmJALNODEXMain.ConnectButton.PerformClick()
            FirmwareUpdateTimer.Enabled = True
            FirmTimeCount += 2
        Else
            FirmTimeCount += 2
            frmExportDatalogPopUp.UpdateForm()
            DisconnectTimer.Enabled = True
        End If
    End Sub
    Private Sub FirmwareUpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareUpdateTimer.Tick
        Dim s As String
        FirmwareUpdateTimer.Enabled = False
        ' Past 28 the timer is left off, which ends the chain and closes the progress popup.
        If FirmTimeCount >= 28 Then
            s = "Firmware Update"
            MsgBox("JALNODEX GEN2 Control board is now ready for firmware update", MsgBoxStyle.MsgBoxSetForeground, s)
            frmExportDatalogPopUp.Close()

        Else
            FirmTimeCount += 2
            frmExportDatalogPopUp.UpdateForm()
            FirmwareUpdateTimer.Enabled = True
        End If
    End Sub
    Private Sub SendPORTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendPORTimer.Tick
        SendPORTimer.Enabled = False
        ' After "P" is queued, PORDisconnectTimer starts, and the disconnect follows on its tick.
        PushComd("P", "P")
        PORDisconnectTimer.Enabled = True
    End Sub
    Private Sub DisconnectTimerPOR_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PORDisconnectTimer.Tick
        PORDisconnectTimer.Enabled = False
        ' PerformClick raises Click only on an enabled button, so it is enabled just for the
        ' click. Disabling it again keeps the user from reconnecting until PORTimer re-enables it.
        frmJALNODEXMain.ConnectButton.Enabled = True
        frmJALNODEXMain.ConnectButton.PerformClick()
        frmJALNODEXMain.ConnectButton.Enabled = False
        PORTimer.Enabled = True

    End Sub
    Private Sub PORTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PORTimer.Tick
        Dim s As String
        s = "Power On Reset"
        PORTimer.Enabled = False
        frmJALNODEXMain.ConnectButton.Enabled = True
        MsgBox("JALNODEX GEN2 Control board has been reset, you may now reconnect PC APP.", MsgBoxStyle.MsgBoxSetForeground, s)
    End Sub
    ''' <summary>
    ''' One-shot: the first tick clears SplitParamTimerRunning and stops the timer.
    ''' </summary>
    Private Sub SplitParamTimer_Tick(sender As Object, e As EventArgs) Handles SplitParamTimer.Tick
        SplitParamTimer.Enabled = False
        SplitParamTimerRunning = False
    End Sub
    ''' <summary>
    ''' A single click on the tab raises the form, and a double-click sends it behind other windows.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles SystemConfigurationTab.Click
        Me.BringToFront()
    End Sub
    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles SystemConfigurationTab.DoubleClick
        Me.SendToBack()
    End Sub
    ''' <summary>
    ''' Double-clicking the LED reads the parameters at once, without the 3000 ms delay.
    ''' </summary>
    Private Sub ParametersLED_DoubleClick(sender As Object, e As EventArgs) Handles ParametersLED.DoubleClick
        SendReadParameters()
    End Sub
    Private Sub RefrigerantTypeDropBox_DropDownClosed(sender As Object, e As EventArgs) Handles RefrigerantTypeDropBox.DropDownClosed
    End Sub
End Class
