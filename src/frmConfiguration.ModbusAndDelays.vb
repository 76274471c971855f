' Configures external bus devices and the delay and count settings on the configuration form. The
' enable buttons toggle bits 4 to 7 of parameter 195 and re-read the parameters. Each configure
' button resets its device's step counter and starts a timer. The Tick handler then runs one step
' of a fixed sequence per tick: it queues "WM" and "RM" commands through PushComd and changes
' parameters 196 and 197 between them. The last step compares ModbusData(0) with the value written
' in the first command and, on a match, sets the device's bit in parameter 195. The many MouseUp
' handlers send every release on a delay or count control to the same DelayChangeReadParameters
' routine.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles
Imports System.Net.Sockets


Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private Sub ODflowmeterEnableButton_Click(sender As Object, e As EventArgs) Handles ODflowmeterEnableButton.Click
        Dim ODflowmeterEnable As UInt16
        ' Bit index 4 of parameter 195 belongs to the OD flowmeter; the ID flowmeter, the R454b
        ' detector and the P2057 display use bits 5, 6 and 7 of the same parameter.
        ODflowmeterEnable = ToggleBitParameter(195, 4)
        ' The toggled word is written back as a whole, so bits 5 to 7 keep whatever value
        ' ToggleBitParameter returned for them.
        ChangeParameterValue(195, ODflowmeterEnable)
        SendReadParameters()
        ' Whether the configure button is enabled follows the bit's state after the toggle: a set
        ' bit allows configuring, a cleared bit disables it.
        If CheckBitParameter(195, 4) = True Then
            ODflowmeterConfigButton.Enabled = True
        Else
            ODflowmeterConfigButton.Enabled = False
        End If
        ' Resets the status label, which may still show "Device OK" or "Device Fail" from an
        ' earlier run.
        ODFLowConfigText.Text = "Ready"
        ODFLowConfigText.ForeColor = SystemColors.ControlText
    End Sub

    Private Sub ODflowmeterConfigButton_Click(sender As Object, e As EventArgs) Handles ODflowmeterConfigButton.Click
        ' Parameters 196 and 197 are set before the timer starts, so the first two commands in the
        ' Tick sequence are pushed with 196 at 11520 and 197 at 1.
        ChangeParameterValue(196, 11520)
        ChangeParameterValue(197, 1)
        ' Restarting the step counter at 0 makes every click run the whole sequence from its first
        ' command, even after an earlier run stopped partway.
        ConfigToODflowmeter = 0
        ODflowmeterConfigTimer.Enabled = True
        ' Disabling the button keeps a second click from resetting the counter while the sequence
        ' is still running.
        ODflowmeterConfigButton.Enabled = False
        ODflowmeterConfigButton.Text = "Configuring..."
        ODFLowConfigText.Visible = True
        ODFLowConfigText.ForeColor = SystemColors.ControlText
        ODFLowConfigText.Text = "Ready"

    End Sub

    ''' <summary>
    ''' Runs one step per tick: the timer is switched off, the step for the current counter value
    ''' runs, and the step re-enables the timer only if another step follows. Step 8 leaves the
    ''' timer off, which ends the sequence. A counter above 8 matches no case, so nothing is sent.
    ''' </summary>
    Private Sub ODflowmeterConfigTimer_Tick(sender As Object, e As EventArgs) Handles ODflowmeterConfigTimer.Tick

        ODflowmeterConfigTimer.Enabled = False
        Select Case ConfigToODflowmeter
            Case 0
                ' The last field, 13, is the value that step 8 later expects to find in
                ' ModbusData(0).
                PushComd("WM", "WM 6 1 320 13")
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
                ODFLowConfigText.Text = "Setting Device Address (ID)"
            Case 1
                PushComd("WM", "WM 6 13 321 0")
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
            Case 2
                ' This parameter change gets a tick of its own, so the command in step 3 is pushed
                ' with parameter 196 at 4966 rather than 11520.
                ChangeParameterValue(196, 4966)
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
                ODFLowConfigText.Text = "Setting Device Baud Rate"
            Case 3
                PushComd("WM", "WM 6 13 322 19200")
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
            Case 4
                ' The same pattern repeats: step 5's command goes out with parameter 196 at 1920.
                ChangeParameterValue(196, 1920)
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
            Case 5
                PushComd("WM", "WM 6 13 324 0")
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
                ODFLowConfigText.Text = "Setting Device Parity"
            Case 6
                ' Parameter 197 returns to 0 before the test write in this step and the read in
                ' step 7, so both run with 196 at 1920 and 197 at 0.
                ChangeParameterValue(197, 0)
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
                ODFLowConfigText.Text = "Testing Device"
                PushComd("WM", "WM 4 13 320 2")
            Case 7
                ' The read is queued one tick after the test write, so the write is pushed before
                ' the read is requested.
                PushComd("RM", "RM 2")
                ConfigToODflowmeter += 1
                ODflowmeterConfigTimer.Enabled = True
            Case 8
                ' Worked case: ModbusData(0) of 13 matches the 13 written in step 0 and counts as
                ' a pass; any other value, including stale data from an earlier read, counts as a
                ' fail.
                If ModbusData(0) = 13 Then
                    ODFLowConfigText.Text = "Device OK"
                    ODFLowConfigText.ForeColor = Color.Green
                    ' After SetBitParameter sets bit 4, the value held in eepromparameters(195) is
                    ' written back to parameter 195, so a passing device is left enabled.
                    SetBitParameter(195, 4)
                    ChangeParameterValue(195, eepromparameters(195))
                Else
                    ODFLowConfigText.Text = "Device Fail"
                    ODFLowConfigText.ForeColor = Color.Red
                    ' The configure button is re-enabled only on failure. After a pass it stays
                    ' disabled but shows "Configure NEW Device"; toggling the enable button off
                    ' and on enables it again.
                    ODflowmeterConfigButton.Enabled = True
                End If
                ODflowmeterConfigButton.Text = "Configure NEW Device"
                ' Re-reads the parameters so that the form reflects the value of parameter 195
                ' that was just written.
                SendReadParameters()
        End Select

    End Sub

    Private Sub IDflowmeterEnableButton_Click(sender As Object, e As EventArgs) Handles IDflowmeterEnableButton.Click
        Dim IDflowmeterEnable As UInt16
        ' Mirrors the OD flowmeter enable handler, using bit index 5 of parameter 195.
        IDflowmeterEnable = ToggleBitParameter(195, 5)
        ChangeParameterValue(195, IDflowmeterEnable)
        SendReadParameters()
        If CheckBitParameter(195, 5) = True Then
            IDflowmeterConfigButton.Enabled = True
        Else
            IDflowmeterConfigButton.Enabled = False
        End If
        IDFLowConfigText.Text = "Ready"
        IDFLowConfigText.ForeColor = SystemColors.ControlText
    End Sub

    Private Sub IDflowmeterConfigButton_Click(sender As Object, e As EventArgs) Handles IDflowmeterConfigButton.Click
        ' Starts the ID flowmeter sequence with the same parameter 196 and 197 values as the OD
        ' flowmeter sequence.
        ChangeParameterValue(196, 11520)
        ChangeParameterValue(197, 1)
        ConfigToIDflowmeter = 0
        IDflowmeterConfigTimer.Enabled = True
        IDflowmeterConfigButton.Enabled = False
        IDflowmeterConfigButton.Text = "Configuring...."
        IDFLowConfigText.Visible = True
        IDFLowConfigText.ForeColor = SystemColors.ControlText
        IDFLowConfigText.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Runs the same nine-step sequence as the OD flowmeter timer but with 14 in place of 13 in
    ''' every command and in the final check. Both sequences change parameters 196 and 197, so
    ''' running them at the same time interleaves those changes.
    ''' </summary>
    Private Sub IDflowmeterConfigTimer_Tick(sender As Object, e As EventArgs) Handles IDflowmeterConfigTimer.Tick

        IDflowmeterConfigTimer.Enabled = False
        Select Case ConfigToIDflowmeter
            Case 0
                ' Step 8 expects ModbusData(0) to equal the 14 written here.
                PushComd("WM", "WM 6 1 320 14")
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
                IDFLowConfigText.Text = "Setting Device Address (ID)"
            Case 1
                PushComd("WM", "WM 6 14 321 0")
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
            Case 2
                ChangeParameterValue(196, 4966)
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
                IDFLowConfigText.Text = "Setting Device Baud Rate"
            Case 3
                PushComd("WM", "WM 6 14 322 19200")
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
            Case 4
                ChangeParameterValue(196, 1920)
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
            Case 5
                PushComd("WM", "WM 6 14 324 0")
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
                IDFLowConfigText.Text = "Setting Device Parity"
            Case 6
                ChangeParameterValue(197, 0)
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
                IDFLowConfigText.Text = "Testing Device"
                PushComd("WM", "WM 4 14 320 2")
            Case 7
                PushComd("RM", "RM 2")
                ConfigToIDflowmeter += 1
                IDflowmeterConfigTimer.Enabled = True
            Case 8
                ' Passes only when the read returns the 14 written in step 0; on a pass, bit 5 of
                ' parameter 195 is set.
                If ModbusData(0) = 14 Then
                    IDFLowConfigText.Text = "Device OK"
                    IDFLowConfigText.ForeColor = Color.Green
                    SetBitParameter(195, 5)
                    ChangeParameterValue(195, eepromparameters(195))
                Else
                    IDFLowConfigText.Text = "Device Fail"
                    IDFLowConfigText.ForeColor = Color.Red
                    ' As with the OD flowmeter, the button is re-enabled only after a failure.
                    IDflowmeterConfigButton.Enabled = True
                End If
                IDflowmeterConfigButton.Text = "Configure NEW Device"
                SendReadParameters()
        End Select

    End Sub

    Private Sub R454bDetectorEnableButton_Click(sender As Object, e As EventArgs) Handles R454bDetectorEnableButton.Click
        Dim R454bDetectorEnable As UInt16
        ' Bit index 6 of parameter 195. Unlike the flowmeter handlers, this one leaves the
        ' configure button's enabled state unchanged.
        R454bDetectorEnable = ToggleBitParameter(195, 6)
        ChangeParameterValue(195, R454bDetectorEnable)
        SendReadParameters()

        DetectorConfigText.Text = "Ready"
        DetectorConfigText.ForeColor = SystemColors.ControlText
    End Sub

    Private Sub R454bDetectorConfigButton_Click(sender As Object, e As EventArgs) Handles R454bDetectorConfigButton.Click
        ' The detector sequence has only five steps (0 to 4) and starts with parameter 196 at 960
        ' and 197 at 0.
        ConfigToR454bDetector = 0

        R454bDetectorConfigTimer.Enabled = True
        ' Because the timer is enabled on the line above, these parameter changes come after the
        ' timer start but still precede the first command, which is only pushed from the Tick
        ' handler.
        ChangeParameterValue(196, 960)
        ChangeParameterValue(197, 0)
        R454bDetectorConfigButton.Text = "Configuring..."
        R454bDetectorConfigButton.Enabled = False

        DetectorConfigText.Visible = True
        DetectorConfigText.ForeColor = SystemColors.ControlText
        DetectorConfigText.Text = "Ready"

    End Sub

    ''' <summary>
    ''' Follows the same one-step-per-tick pattern as the flowmeter timers; step 4 leaves the timer
    ''' off.
    ''' </summary>
    Private Sub R454bDetectorConfigTimer_Tick(sender As Object, e As EventArgs) Handles R454bDetectorConfigTimer.Tick

        R454bDetectorConfigTimer.Enabled = False
        Select Case ConfigToR454bDetector
            Case 0
                ' The last field, 30, is the value that step 4 checks in ModbusData(0).
                PushComd("WM", "WM 6 1 100 30")
                ConfigToR454bDetector += 1
                R454bDetectorConfigTimer.Enabled = True
                DetectorConfigText.Text = "Setting Device Address (ID)"
            Case 1
                PushComd("WM", "WM 6 30 101 6")
                ConfigToR454bDetector += 1
                R454bDetectorConfigTimer.Enabled = True
                DetectorConfigText.Text = "Setting Device Baud Rate"
            Case 2
                ' Parameter 196 changes from 960 to 1920 before the test write in this same step,
                ' so the test write and step 3's read use the new value.
                ChangeParameterValue(196, 1920)
                ConfigToR454bDetector += 1
                R454bDetectorConfigTimer.Enabled = True
                DetectorConfigText.Text = "Testing Device"
                PushComd("WM", "WM 3 30 100 2")

            Case 3
                PushComd("RM", "RM 2")
                ConfigToR454bDetector += 1
                R454bDetectorConfigTimer.Enabled = True
            Case 4
                ' A pass requires ModbusData(0) to equal 30; on a pass, bit 6 of parameter 195 is
                ' set and the value in eepromparameters(195) is written back.
                If ModbusData(0) = 30 Then
                    DetectorConfigText.Text = "Device OK"
                    DetectorConfigText.ForeColor = Color.Green
                    SetBitParameter(195, 6)
                    ChangeParameterValue(195, eepromparameters(195))
                Else
                    DetectorConfigText.Text = "Device Fail"
                    DetectorConfigText.ForeColor = Color.Red

                End If
                R454bDetectorConfigButton.Text = "Configure NEW Device"
                ' Unlike the flowmeter sequences, the detector's button is re-enabled after both a
                ' pass and a failure.
                R454bDetectorConfigButton.Enabled = True
                SendReadParameters()

        End Select

    End Sub

    Private Sub P2057DisplayEnableButton_Click(sender As Object, e As EventArgs) Handles P2057DisplayEnableButton.Click

        Dim P2057DisplayEnable As UInt16

        ' Bit index 7 of parameter 195. The display has no configure sequence, so only the toggle
        ' and the re-read happen.
        P2057DisplayEnable = ToggleBitParameter(195, 7)
        ChangeParameterValue(195, P2057DisplayEnable)
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' This and each MouseUp handler below do the same thing: on release, they call
    ''' DelayChangeReadParameters, with no handling specific to the control.
    ''' </summary>
    Private Sub ShortCycleDelay_MouseUp(sender As Object, e As EventArgs) Handles ShortCycleDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub HeatCoolDelay_MouseUp(sender As Object, e As EventArgs) Handles HeatCoolDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub LPS_SCDelayHeat_MouseUp(sender As Object, e As EventArgs) Handles LPS_SCDelayHeat.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub HPS_SCDelayHeat_MouseUp(sender As Object, e As EventArgs) Handles HPS_SCDelayHeat.MouseUp
        DelayChangeReadParameters()
    End Sub


    Private Sub LPS_SCDelayCool_MouseUp(sender As Object, e As EventArgs) Handles LPS_SCDelayCool.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub HPS_SCDelayCool_MouseUp(sender As Object, e As EventArgs) Handles HPS_SCDelayCool.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub ODFLO_SCDelay_MouseUp(sender As Object, e As EventArgs) Handles ODFLO_SCDelay.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub IDFLO_SCDelay_MouseUp(sender As Object, e As EventArgs) Handles IDFLO_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub CM_SCDelay_MouseUp(sender As Object, e As EventArgs) Handles CM_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' The method name differs from the control it handles (CMMaxCount); the Handles clause decides
    ''' the wiring, not the name.
    ''' </summary>
    Private Sub CM_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles CMMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub CMCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles CMCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub CS_SCDelay_MouseUp(sender As Object, e As EventArgs) Handles CS_SCDelay.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub CS_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles CSMaxCount.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub CSCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles CSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub PM_SCDelay_MouseUp(sender As Object, e As EventArgs) Handles PM_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub PM_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles PMMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub PMCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles PMCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub


    Private Sub LPS_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles LPSMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub LPSCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles LPSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub


    Private Sub HPS_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles HPSMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub HPSCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles HPSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub ODFLO_MAX_COUNT_MouseUp(sender As System.Object, e As EventArgs) Handles ODFLOMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub ODFLOCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles ODFLOCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub IDFLO_MAX_COUNT_MouseUp(sender As Object, e As EventArgs) Handles IDFLOMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub IDFLOCountReduceTime_MouseUp(sender As Object, e As EventArgs) Handles IDFLOCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' Handles LPSIgnoreOnStartHeat despite the extra letter in the method name; the cool variant
    ''' below is handled the same way.
    ''' </summary>
    Private Sub CLPSIgnoreOnStartHeat_MouseUp(sender As Object, e As EventArgs) Handles LPSIgnoreOnStartHeat.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub CLPSIgnoreOnStartCool_MouseUp(sender As Object, e As EventArgs) Handles LPSIgnoreOnStartCool.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub ODFLOIgnoreOnStart_MouseUp(sender As System.Object, e As EventArgs) Handles ODFLOIgnoreOnStart.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub IDFLOIgnoreOnStart_MouseUp(sender As System.Object, e As EventArgs) Handles IDFLOIgnoreOnStart.MouseUp
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' WV_Delay is the last control routed to DelayChangeReadParameters.
    ''' </summary>
    Private Sub WV_Delay_MouseUp(sender As Object, e As EventArgs) Handles WV_Delay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub NumberOfLoops_SelectionChangeCommitted(sender As Object, e As EventArgs)

    End Sub

    Private Sub MaxLoopMode_SelectionChangeCommitted(sender As Object, e As EventArgs)

    End Sub

    Private Sub DXSettingsGroupApplyButton_Click(sender As Object, e As EventArgs)

    End Sub
End Class
