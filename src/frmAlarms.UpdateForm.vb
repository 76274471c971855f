Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes what the main window does not set on this form: the trip counts, count and short
    ''' cycle timers, flow switches, pressure cutouts and the alarm list. The maxima, units and
    ''' disable LEDs come from parameters and are rebuilt only when ParameterChanged moved.
    ''' </summary>
    Public Sub UpdateForm()
        Dim lowTrip, highTrip As Integer

        ' Trips counted by the board on each alarm's object.
        LPS1_Count.Text = obj(51).Limit_cnt
        HPS1_Count.Text = obj(52).Limit_cnt
        LPS2_Count.Text = obj(53).Limit_cnt
        HPS2_Count.Text = obj(54).Limit_cnt
        ODFLO_Count.Text = obj(9).Limit_cnt
        IDFLO_Count.Text = obj(10).Limit_cnt
        PM1_Count.Text = obj(11).Limit_cnt
        PM2_Count.Text = obj(12).Limit_cnt
        CM1_Count.Text = obj(13).Limit_cnt
        CM2_Count.Text = obj(14).Limit_cnt
        C1StatusCount.Text = obj(56).Limit_cnt
        C2StatusCount.Text = obj(57).Limit_cnt
        LeakCount.Text = obj(95).Limit_cnt

        ' Time left until the board lowers each count again.
        LP1_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.LOW_PRES_COUNT_TIMER))
        HP1_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.HIGH_PRES_COUNT_TIMER))
        LP2_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.LOW_PRES2_COUNT_TIMER))
        HP2_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.HIGH_PRES2_COUNT_TIMER))
        CM1_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_CM1_CNT_TIMER))
        CS1_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_CS1_CNT_TIMER))
        PM1_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_PM1_CNT_TIMER))
        CM2_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_CM2_CNT_TIMER))
        CS2_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_CS2_CNT_TIMER))
        PM2_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ALARM_PM2_CNT_TIMER))
        ODFLO_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.ODFLOW_COUNT_TIMER))
        IDFLO_Count_Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.IDFLOW_COUNT_TIMER))
        SC_Timer1.Text = TimeToStrMins(SysTimers(STIMERS_E.SHORT_CYCLE_TIMER1))
        SC_Timer2.Text = TimeToStrMins(SysTimers(STIMERS_E.SHORT_CYCLE_TIMER2))
        ' Timer 43 is the BACnet timeout.
        BACnetFaultTimer.Text = TimeToStrMins(SysTimers(43))

        ' Flow switches: lit while there is flow.
        If obj(9).BoolValue Then LedODFLO.Image = GrnOn16.Image Else LedODFLO.Image = GrnOff16.Image
        If obj(10).BoolValue Then LedIDFLO.Image = GrnOn16.Image Else LedIDFLO.Image = GrnOff16.Image

        ' Parameters 55/56 (low) and 64/65 (high) are the heating and cooling trips, or on a WC
        ' unit the stage 1 and stage 2 trips. Otherwise both stages show the trip of the mode.
        If eepromparameters(0) = EnumModels.WC_Series Then
            LPS1Cutout.Text = GraphPressureParameter(eepromparameters(55))
            LPS2Cutout.Text = GraphPressureParameter(eepromparameters(56))
            HPS1Cutout.Text = GraphPressureParameter(eepromparameters(64))
            HPS2Cutout.Text = GraphPressureParameter(eepromparameters(65))
        Else
            If obj(84).IntValue = 3 Then
                lowTrip = 56
                highTrip = 65
            Else
                lowTrip = 55
                highTrip = 64
            End If
            LPS1Cutout.Text = GraphPressureParameter(eepromparameters(lowTrip))
            LPS2Cutout.Text = LPS1Cutout.Text
            HPS1Cutout.Text = GraphPressureParameter(eepromparameters(highTrip))
            HPS2Cutout.Text = HPS1Cutout.Text
        End If

        ' The alarm list follows the main window's list, which records each alarm once.
        If AlarmsList.Items.Count <> frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Count Then
            AlarmsList.Items.Clear()
            For Each item As Object In frmJALNODEXMain.JALNODEXMainAlarmsList.Items
                AlarmsList.Items.Add(item)
            Next
        End If

        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged

            ' Maximum trips before a permanent alarm.
            ODFLOMaxCount.Text = eepromparameters(36)
            IDFLOMaxCount.Text = eepromparameters(40)
            PMMaxCount.Text = eepromparameters(44)
            PMMaxCount_2.Text = eepromparameters(44)
            CMMaxCount.Text = eepromparameters(47)
            CMMaxCount_2.Text = eepromparameters(47)
            CSMaxCount.Text = eepromparameters(50)
            CSMaxCount_2.Text = eepromparameters(50)
            LPSMaxCount.Text = eepromparameters(59)
            LPSMaxCount_2_1.Text = eepromparameters(59)
            HPSMaxCount.Text = eepromparameters(68)
            HPSMaxCount_2_1.Text = eepromparameters(68)

            ' A set bit of the alarm masks (parameter 8) enables the alarm; a cleared one shows the
            ' yellow disable LED over it. The water limits need their sensors (parameter 9 bits 5
            ' and 7), the leak alarm its detector (parameter 195 bit 6).
            ShowDisabled(8, 0, LedDisablePM1, LedDisablePM1Perm)
            ShowDisabled(8, 1, LedDisablePM2, LedDisablePM2Perm)
            ShowDisabled(8, 2, LedDisableODFLO, LedDisableODFLOPerm, LedDisableODFlow)
            ShowDisabled(8, 3, LedDisableIDFLO, LedDisableIDFLOPerm, LedDisableIDFlow)
            ShowDisabled(8, 4, LedDisableCM1, LedDisableCM1Perm)
            ShowDisabled(8, 5, LedDisableCM2, LedDisableCM2Perm)
            ShowDisabled(8, 6, LedDisableC1Status, LedDisableC1StatusPerm)
            ShowDisabled(8, 7, LedDisableC2Status, LedDisableC2StatusPerm)
            ShowDisabled(9, 5, LowIOutDisableLED)
            ShowDisabled(9, 7, LowOOutDisableLED, HighOOutDisableLED)
            ShowDisabled(195, 6, LedLeakDisable)

            UnitsLabel1.Text = GraphPressureUnits()
            UnitsLabel2.Text = UnitsLabel1.Text
        End If
    End Sub

    ' Shows the yellow LEDs while that bit of parameter i is clear, in front of the LED they cover
    ' (a control shown later may otherwise be drawn behind it).
    Private Sub ShowDisabled(ByVal i As Integer, ByVal bit As Integer, ByVal ParamArray leds() As PictureBox)
        For Each led As PictureBox In leds
            led.Visible = Not CheckBitParameter(i, bit)
            led.BringToFront()
        Next
    End Sub

End Class
