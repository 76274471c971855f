' Handles the alarm window's buttons: per-stage resets, short-cycle overrides, clearing the alarm
' list, and moving the window forward or back. Resets and overrides build text commands of the
' form "WT <timer> <value>" and queue them through PushComd. Resets also rewrite parameter 7
' through ChangeParameterValue and finish with SendReadParameters. Most of the work is clearing
' Recorded flags that live on frmJALNODEXMain, so these handlers share that state with the main
' form. The value in eepromparameters(0) decides whether a warning appears and whether a reset
' also covers the other stage (value 18).
Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets stage 1 in a fixed order: parameter 7 is changed first, then the main form's stage 1
    ''' alarm flags and the shared limit and fault flags are cleared, then each stage 1 and flow
    ''' count timer is written to 2. SendReadParameters is called only after every command has been
    ''' queued, so the re-read comes after them.
    ''' </summary>
    Friend Sub ResetStage1Button_Click(sender As Object, e As EventArgs) Handles ResetStage1Button.Click
        Dim comd As String
        Dim i As Object

        ' The warning appears only for the listed values of eepromparameters(0); any other value
        ' skips it. The reply is stored in i but never tested, so the reset below runs whichever
        ' button is pressed.
        Select Case eepromparameters(0)
            Case 2, 7, 8, 9, 10, 11, 13, 14, 15, 16, 17, 18, 19, 20, 21
                i = MsgBox("                     ******WARNING******" & vbCr & "Reapeated RESETS can cause the heat exchanger" & vbCr & " to freeze and rupture ruining the heat pump" & vbCr & "                  VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.MsgBoxSetForeground, "Reset Warning")
        End Select

        ' SetBitParameter(7, 4) computes the new value for parameter 7 from position 4, and
        ' ChangeParameterValue writes it; the stage 2 reset uses position 5 for the same step.
        ChangeParameterValue(7, SetBitParameter(7, 4))
        frmJALNODEXMain.AlarmRecordedLPS1 = False
        frmJALNODEXMain.AlarmRecordedHPS1 = False
        frmJALNODEXMain.AlarmRecordedPM_1 = False
        frmJALNODEXMain.AlarmRecordedODFLO = False
        frmJALNODEXMain.AlarmRecordedIDFLO = False
        frmJALNODEXMain.AlarmRecordedCM1 = False
        frmJALNODEXMain.AlarmRecordedLowCharge1 = False
        frmJALNODEXMain.AlarmRecordedLOC1 = False
        frmJALNODEXMain.AlarmRecordedPERM1 = False
        frmJALNODEXMain.AlarmRecordedS1NotPumping = False
        frmJALNODEXMain.AlarmRecordedRefrigerantLeak = False

        ' The Limit and Fault flags cleared here are the same set that ResetStage2Button_Click
        ' clears, so either reset button clears all of them.
        frmJALNODEXMain.LimitRecordedLowIOut = False
        frmJALNODEXMain.LimitRecordedHighIOut = False
        frmJALNODEXMain.LimitRecordedLowOOut = False
        frmJALNODEXMain.LimitRecordedHighOOut = False
        frmJALNODEXMain.LimitRecordedS1TooHot = False
        frmJALNODEXMain.LimitRecordedS2TooHot = False

        frmJALNODEXMain.FaultRecordedFlash = False
        frmJALNODEXMain.FaultRecordedLCD = False
        frmJALNODEXMain.FaultRecordedDI = False
        frmJALNODEXMain.FaultRecordedDO = False
        frmJALNODEXMain.FaultRecordedPWM = False
        frmJALNODEXMain.FaultRecordedCBAtoD = False
        frmJALNODEXMain.FaultRecordedRTC = False
        frmJALNODEXMain.FaultRecordedKeyboard = False
        frmJALNODEXMain.FaultRecordedMODBUS = False
        frmJALNODEXMain.FaultRecordedBACNet = False
        frmJALNODEXMain.FaultRecordedBAPISTAT = False
        frmJALNODEXMain.FaultRecordedLocalEEV = False
        frmJALNODEXMain.FaultRecordedRemoteEEV = False
        frmJALNODEXMain.FaultRecordedODflowmeter = False
        frmJALNODEXMain.FaultRecordedIDflowmeter = False
        frmJALNODEXMain.FaultRecordedRefrigerantLeak = False
        ' Str puts a leading space before a non-negative number, so a timer value of 5 gives "WT
        ' 5 2" with two spaces. Each PushComd call queues one such command under the "WT" key.
        comd = "WT " + Str(STIMERS_E.LOW_PRES_COUNT_TIMER) + " 2" 'PushComd works well
        PushComd("WT", comd) 'PushComd from other classes ?
        comd = "WT " + Str(STIMERS_E.HIGH_PRES_COUNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_CM1_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_CS1_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_PM1_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ODFLOW_COUNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.IDFLOW_COUNT_TIMER) + " 2"
        PushComd("WT", comd)

        ' For value 18 the stage 2 state is reset as well, in the same way ResetStage2Button_Click
        ' does it. ODFLO and IDFLO are cleared a second time here, which changes nothing further.
        If eepromparameters(0) = 18 Then  ' dual comp
            ChangeParameterValue(7, SetBitParameter(7, 5))
            frmJALNODEXMain.AlarmRecordedLPS2 = False
            frmJALNODEXMain.AlarmRecordedHPS2 = False
            frmJALNODEXMain.AlarmRecordedPM_2 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM2 = False
            frmJALNODEXMain.AlarmRecordedLowCharge2 = False
            frmJALNODEXMain.AlarmRecordedLOC2 = False
            frmJALNODEXMain.AlarmRecordedPERM2 = False
            frmJALNODEXMain.LimitRecordedS1offS2Alarm = False
            frmJALNODEXMain.LimitRecordedS2offS1Alarm = False
            frmJALNODEXMain.AlarmRecordedS2NotPumping = False
            comd = "WT " + Str(STIMERS_E.LOW_PRES2_COUNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.HIGH_PRES2_COUNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_CM2_CNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_CS2_CNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_PM2_CNT_TIMER) + " 2"
            PushComd("WT", comd)
        End If

        '*******************************************************************
        'after the reset Pcomps and preset outputs values need on screen update
        '*******************************************************************

        SendReadParameters()
    End Sub
    ''' <summary>
    ''' Resets stage 2 and mirrors the stage 1 handler with the roles swapped: stage 2 flags and
    ''' timers come first, then stage 1 only when eepromparameters(0) is 18. Unlike stage 1, this
    ''' handler shows the warning for every value of eepromparameters(0).
    ''' </summary>
    Friend Sub ResetStage2Button_Click(sender As Object, e As EventArgs) Handles ResetStage2Button.Click
        Dim comd As String
        Dim i As Object

        i = MsgBox("                     ******WARNING******" & vbCr & "Reapeated RESETS can cause the heat exchanger" & vbCr & " to freeze and rupture ruining the heat pump" & vbCr & "                  VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.MsgBoxSetForeground, "Reset Warning")

        ' Uses position 5 where the stage 1 reset uses 4. In the value-18 case both positions are
        ' applied, with stage 2 first in this handler.
        ChangeParameterValue(7, SetBitParameter(7, 5))
        frmJALNODEXMain.AlarmRecordedLPS2 = False
        frmJALNODEXMain.AlarmRecordedHPS2 = False
        frmJALNODEXMain.AlarmRecordedPM_2 = False
        frmJALNODEXMain.AlarmRecordedODFLO = False
        frmJALNODEXMain.AlarmRecordedIDFLO = False
        frmJALNODEXMain.AlarmRecordedCM2 = False
        frmJALNODEXMain.AlarmRecordedLowCharge2 = False
        frmJALNODEXMain.AlarmRecordedLOC2 = False
        frmJALNODEXMain.AlarmRecordedPERM2 = False
        frmJALNODEXMain.AlarmRecordedS2NotPumping = False
        frmJALNODEXMain.AlarmRecordedRefrigerantLeak = False

        frmJALNODEXMain.LimitRecordedLowIOut = False
        frmJALNODEXMain.LimitRecordedHighIOut = False
        frmJALNODEXMain.LimitRecordedLowOOut = False
        frmJALNODEXMain.LimitRecordedHighOOut = False
        frmJALNODEXMain.LimitRecordedS1TooHot = False
        frmJALNODEXMain.LimitRecordedS2TooHot = False

        frmJALNODEXMain.FaultRecordedFlash = False
        frmJALNODEXMain.FaultRecordedLCD = False
        frmJALNODEXMain.FaultRecordedDI = False
        frmJALNODEXMain.FaultRecordedDO = False
        frmJALNODEXMain.FaultRecordedPWM = False
        frmJALNODEXMain.FaultRecordedCBAtoD = False
        frmJALNODEXMain.FaultRecordedRTC = False
        frmJALNODEXMain.FaultRecordedKeyboard = False
        frmJALNODEXMain.FaultRecordedMODBUS = False
        frmJALNODEXMain.FaultRecordedBACNet = False
        frmJALNODEXMain.FaultRecordedBAPISTAT = False
        frmJALNODEXMain.FaultRecordedLocalEEV = False
        frmJALNODEXMain.FaultRecordedRemoteEEV = False
        frmJALNODEXMain.FaultRecordedODflowmeter = False
        frmJALNODEXMain.FaultRecordedIDflowmeter = False
        frmJALNODEXMain.FaultRecordedRefrigerantLeak = False
        ' The stage 2 pressure, CM2, CS2 and PM2 count timers are written to 2 first. The shared
        ' flow timers follow, so both reset buttons write them.
        comd = "WT " + Str(STIMERS_E.LOW_PRES2_COUNT_TIMER) + " 2" 'PushComd works well
        PushComd("WT", comd) 'PushComd from other classes ?
        comd = "WT " + Str(STIMERS_E.HIGH_PRES2_COUNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_CM2_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_CS2_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ALARM_PM2_CNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.ODFLOW_COUNT_TIMER) + " 2"
        PushComd("WT", comd)
        comd = "WT " + Str(STIMERS_E.IDFLOW_COUNT_TIMER) + " 2"
        PushComd("WT", comd)

        ' Value 18 also resets stage 1 state and timers, in the same way ResetStage1Button_Click
        ' does.
        If eepromparameters(0) = 18 Then  ' dual comp
            ChangeParameterValue(7, SetBitParameter(7, 4))
            frmJALNODEXMain.AlarmRecordedLPS1 = False
            frmJALNODEXMain.AlarmRecordedHPS1 = False
            frmJALNODEXMain.AlarmRecordedPM_1 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM1 = False
            frmJALNODEXMain.AlarmRecordedLowCharge1 = False
            frmJALNODEXMain.AlarmRecordedLOC1 = False
            frmJALNODEXMain.AlarmRecordedPERM1 = False
            frmJALNODEXMain.AlarmRecordedS1NotPumping = False
            comd = "WT " + Str(STIMERS_E.LOW_PRES_COUNT_TIMER) + " 2" 'PushComd works well
            PushComd("WT", comd) 'PushComd from other classes ?
            comd = "WT " + Str(STIMERS_E.HIGH_PRES_COUNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_CM1_CNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_CS1_CNT_TIMER) + " 2"
            PushComd("WT", comd)
            comd = "WT " + Str(STIMERS_E.ALARM_PM1_CNT_TIMER) + " 2"
            PushComd("WT", comd)
        End If

        '*******************************************************************
        'after the reset Pcomps and preset outputs values need on screen update
        '*******************************************************************

        SendReadParameters()
    End Sub
    ''' <summary>
    ''' Queues "WT &lt;SHORT_CYCLE_TIMER1&gt; 10", which writes 10 into the stage 1 short-cycle
    ''' timer. There is no warning, parameter change or SendReadParameters call, so this handler
    ''' does not refresh the screen.
    ''' </summary>
    Private Sub SC1_OverrideButton_Click(sender As Object, e As EventArgs) Handles SC1_OverrideButton.Click
        Dim comd As String

        '*********************************************************************
        ' short cycle override
        '*********************************************************************
        comd = "WT " + Str(STIMERS_E.SHORT_CYCLE_TIMER1) + " 10"
        PushComd("WT", comd)
    End Sub
    ''' <summary>
    ''' Works like the stage 1 override but targets SHORT_CYCLE_TIMER2. It does not check
    ''' eepromparameters(0), so the command is sent whatever that value holds.
    ''' </summary>
    Private Sub SC2_OverrideButton_Click(sender As Object, e As EventArgs) Handles SC2_OverrideButton.Click
        Dim comd As String
        '*********************************************************************
        ' short cycle override
        '*********************************************************************
        comd = "WT " + Str(STIMERS_E.SHORT_CYCLE_TIMER2) + " 10"
        PushComd("WT", comd)
    End Sub
    ''' <summary>
    ''' After confirmation, clears both this form's AlarmsList and the main form's
    ''' JALNODEXMainAlarmsList, then resets the main form's Recorded flags. It sends nothing to the
    ''' controller and leaves every LimitRecorded flag unchanged, unlike the reset buttons.
    ''' </summary>
    Private Sub Clear_Button_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        Dim message, title As String
        Dim myValue As MsgBoxResult
        Dim style As MsgBoxStyle

        ' Set message.
        message = "Are you sure you want to clear the Alarm List?"
        ' Set title.
        title = "Clear Alarm List"

        ' Define buttons.  
        style = MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + vbMsgBoxSetForeground
        ' Display message.
        myValue = MsgBox(message, style, title)
        ' Only Yes clears anything; No, Cancel or closing the box leaves both lists and all flags
        ' as they were.
        If myValue = MsgBoxResult.Yes Then
            AlarmsList.Items.Clear()
            frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Clear()

            frmJALNODEXMain.AlarmRecordedLPS1 = False
            frmJALNODEXMain.AlarmRecordedHPS1 = False
            frmJALNODEXMain.AlarmRecordedPM_1 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM1 = False
            frmJALNODEXMain.AlarmRecordedLowCharge1 = False
            frmJALNODEXMain.AlarmRecordedLOC1 = False
            frmJALNODEXMain.AlarmRecordedPERM1 = False
            frmJALNODEXMain.AlarmRecordedCondensate = False
            frmJALNODEXMain.AlarmRecordedS1NotPumping = False
            frmJALNODEXMain.AlarmRecordedLPS2 = False
            frmJALNODEXMain.AlarmRecordedHPS2 = False
            frmJALNODEXMain.AlarmRecordedPM_2 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM2 = False
            frmJALNODEXMain.AlarmRecordedLowCharge2 = False
            frmJALNODEXMain.AlarmRecordedLOC2 = False
            frmJALNODEXMain.AlarmRecordedPERM2 = False
            frmJALNODEXMain.AlarmRecordedS2NotPumping = False
            frmJALNODEXMain.AlarmRecordedRefrigerantLeak = False

            frmJALNODEXMain.FaultRecordedFlash = False
            frmJALNODEXMain.FaultRecordedLCD = False
            frmJALNODEXMain.FaultRecordedDI = False
            frmJALNODEXMain.FaultRecordedDO = False
            frmJALNODEXMain.FaultRecordedPWM = False
            frmJALNODEXMain.FaultRecordedCBAtoD = False
            frmJALNODEXMain.FaultRecordedRTC = False
            frmJALNODEXMain.FaultRecordedKeyboard = False
            frmJALNODEXMain.FaultRecordedMODBUS = False
            frmJALNODEXMain.FaultRecordedBACNet = False
            ' The pressure-switch, temperature-sensor and tank fault flags from here on, up to
            ' HOT_TANK, are cleared only by this handler and never by the stage resets.
            frmJALNODEXMain.FaultRecordedLPS1 = False
            frmJALNODEXMain.FaultRecordedHPS1 = False
            frmJALNODEXMain.FaultRecordedLPS2 = False
            frmJALNODEXMain.FaultRecordedHPS2 = False
            frmJALNODEXMain.FaultRecordedTS1 = False
            frmJALNODEXMain.FaultRecordedTS2 = False
            frmJALNODEXMain.FaultRecordedHTS = False
            frmJALNODEXMain.FaultRecordedCTS = False
            frmJALNODEXMain.FaultRecordedI_IN = False
            frmJALNODEXMain.FaultRecordedI_OUT = False
            frmJALNODEXMain.FaultRecordedO_IN = False
            frmJALNODEXMain.FaultRecordedO_OUT = False
            frmJALNODEXMain.FaultRecordedCOLD_TANK = False
            frmJALNODEXMain.FaultRecordedHOT_TANK = False
            frmJALNODEXMain.FaultRecordedBAPISTAT = False
            frmJALNODEXMain.FaultRecordedLocalEEV = False
            frmJALNODEXMain.FaultRecordedRemoteEEV = False
            frmJALNODEXMain.FaultRecordedODflowmeter = False
            frmJALNODEXMain.FaultRecordedIDflowmeter = False
            frmJALNODEXMain.FaultRecordedRefrigerantLeak = False
        Else
        End If
    End Sub
    Private Sub ParameterList_Resize(sender As Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' A click on either stage group box or on the tab control raises the alarm window above other
    ''' windows. The double-click handler below does the opposite.
    ''' </summary>
    Private Sub Me_Click(sender As System.Object, e As System.EventArgs) Handles Stage1Group.Click, Stage2Group.Click, AlarmsTabControl.Click
        BringToFront()

    End Sub
    ''' <summary>
    ''' A double click on the same three controls sends the window behind other windows.
    ''' </summary>
    Private Sub AlarmsTabControl_DoubleClick(sender As Object, e As EventArgs) Handles Stage1Group.DoubleClick, Stage2Group.DoubleClick, AlarmsTabControl.DoubleClick
        SendToBack()
    End Sub
End Class
