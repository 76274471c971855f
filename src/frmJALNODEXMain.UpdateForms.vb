' Rebuilds the main window and the alarm form on each call from shared state: the obj array of
' live values, the eepromparameters array, SysTimers and many form-level Boolean flags.
' Unit_Model, Unit_Size and AT_Model are read near the top but are assigned only in the decoding
' block at the end. Each pass therefore uses the model decoded on an earlier pass where
' ParameterChanged moved, and the first pass uses whatever those fields held beforehand. Alarm
' LEDs switch between On and Off images, fault LEDs between red and green, and a row that does not
' apply to the unit shows a white image. Open MDI children are then refreshed by name, and graph
' forms are redrawn only on a pass where RefreshGraphs is set, after which the flag is cleared.
Partial Public Class frmJALNODEXMain

    ''' <summary>
    ''' Refreshes the main window, the alarm form and any open MDI child windows from the current
    ''' obj, eepromparameters and SysTimers values. Everything above the ParameterChanged check runs
    ''' on every call. The model decoding and menu setup below it run only when ParameterChanged has
    ''' moved. Each alarm and fault is added to JALNODEXMainAlarmsList once per occurrence. Its
    ''' Recorded flag is set on the first pass the condition is seen and cleared on a pass where it
    ''' is gone, so a recurrence is logged again.
    ''' </summary>
    Sub UpdateForms()

        GEN2ConnectionStatus()

        'Label appropriately for single or dual stage
        Select Case Unit_Model
            ' ATW2 and Wcom keep a Stage 1 label and show the Stage 2 service item only when
            ' IsTwoStage() is true. Every other model gets the single System label and no Stage 2
            ' item. Unit_Model here is the value from the last pass that decoded parameter 0.
            Case EnumModels.ATW2, EnumModels.Wcom    'Dual-stage allowed?
                Stage1ServiceToolStripMenuItem.Text = "Stage 1 Service Mode"
                If IsTwoStage() Then
                    Stage2ServiceToolStripMenuItem.Visible = True
                Else
                    Stage2ServiceToolStripMenuItem.Visible = False
                End If

            Case Else
                Stage1ServiceToolStripMenuItem.Text = "System Service Mode"
                Stage2ServiceToolStripMenuItem.Visible = False      'No second stage created
        End Select

        '*******************************************************************************************
        ' ADD ADDITIONAL UPDATE FORMS HERE WHENEVER A NEW FORM IS ADDED
        '*******************************************************************************************
        ' First time lcd change message is received, update all parameters
        If CheckBit(obj(84).status, LCD_MENU_CHANGE) Then
            ' LCDChangeDone turns the LCD_MENU_CHANGE bit of obj(84).status into a one-shot.
            ' SendReadParameters is called on the first pass the bit is seen, skipped while it
            ' stays set, and armed again on the first pass it is clear. A bit that stays set over
            ' ten passes causes one read, not ten.
            If LCDChangeDone = False Then
                SendReadParameters()
                LCDChangeDone = True
            End If
        Else
            LCDChangeDone = False
        End If

        'Calculate all the WaterLine Interpreted Values
        WaterLineFluids()

        'Update Leak Detector
        LeakDetectorLFL.Text = Str(obj(95).IntValue) & " %"
        ' obj(96).IntValue holds hundredths of a degree: 2340 becomes 23.4 after the divide by 100
        ' and FormatNumber with one decimal. Both texts are written on every pass, so the blanks
        ' set below for a comms fault are replaced as soon as the fault clears.
        LeakDetectordegC.Text = Str(FormatNumber(obj(96).IntValue / 100, 1)) & "°C"
        If IsAlarm(95) Then
            ' IsAlarm(95) paints the whole leak group and its two captions yellow. The same test
            ' lights LedLeakAlarm and logs the refrigerant leak on the alarm form, so the colour
            ' and the log entry change on the same pass.
            LeakDetectorGroup.BackColor = Color.Yellow
            LeakDetectorLFL.BackColor = Color.Yellow
            LeakDetectordegC.BackColor = Color.Yellow
            Label5.BackColor = Color.Yellow
            Label6.BackColor = Color.Yellow
        Else
            ' The else branch restores SystemColors.Control on every control the alarm branch
            ' painted, so a cleared alarm leaves no yellow behind.
            LeakDetectorGroup.BackColor = SystemColors.Control
            LeakDetectorLFL.BackColor = SystemColors.Control
            LeakDetectordegC.BackColor = SystemColors.Control
            Label5.BackColor = SystemColors.Control
            Label6.BackColor = SystemColors.Control
        End If

        'Update LECO Groups
        If CheckBitParameter(195, 6) Then
            ' The group is shown only when parameter 195 bit 6 is set, the same bit that enables
            ' the R454b detector row on the alarm form. CheckMODBUSFault(O_IN_FAULT) is also the
            ' test that row uses, so a detector comms fault both disables this group and lights
            ' R454bDetector_FaultLED.
            LeakDetectorGroup.Visible = True
            If CheckMODBUSFault(TS_FAULTS_E.O_IN_FAULT) Then
                LeakDetectorGroup.Enabled = False
                ' These blanks overwrite the readings written a few lines above, so the order
                ' matters. Placing this block ahead of those writes would let the numbers show
                ' during a fault.
                LeakDetectorLFL.Text = "___%"
                LeakDetectordegC.Text = "___°C"
            Else
                LeakDetectorGroup.Enabled = True
            End If
        Else
            LeakDetectorGroup.Visible = False
        End If

        ' Parameters 129 and 130 are the low and high parts of the BACnet instance number shown in
        ' the status bar.
        InstanceNoLow = eepromparameters(129)
        InstanceNoHigh = eepromparameters(130)
        ' The high part is clamped to 14 before use, which caps the instance at 14 × 65536 plus
        ' the low part.
        If InstanceNoHigh > 14 Then InstanceNoHigh = 14

        ' A zero high part leaves the low part as the instance; otherwise the high part is scaled
        ' by 65536. Example: low 100 and high 2 give 2 × 65536 + 100 = 131172. A high value of 20
        ' is first clamped to 14, giving 917504 plus the low part.
        If InstanceNoHigh = 0 Then
            InstanceNo = InstanceNoLow
        Else
            InstanceNo = InstanceNoHigh * 65536 + InstanceNoLow
        End If

        'Set up AT defrost operations
        If AT_Model Then
            ' AT_In_Defrost is true whenever obj(88).IntValue is anything but 0, 1 or 8: a value
            ' of 3 sets it, and 8 clears it. Non-AT units always clear it. AT_Model is set in the
            ' decoding at the end of this method, so a model change reaches this test on a later
            ' call.
            If obj(88).IntValue <> 0 And obj(88).IntValue <> 1 And obj(88).IntValue <> 8 Then
                AT_In_Defrost = True
            Else
                AT_In_Defrost = False
            End If
        Else
            AT_In_Defrost = False
        End If

        'Update statusbar
        BACnetInfo.Text = "BACnet Info - MAC: " & Str(eepromparameters(127)) & "  Instance: " & Str(InstanceNo) & "  Timeout: " & TimeToStrMins(SysTimers(43))
        ' The status bar turns red only when parameter 10 is 0, the value the control source
        ' section labels BACnet, and SysTimers(43) has reached 0. Any other parameter 10 value
        ' keeps it blue, whatever the timer reads.
        If eepromparameters(10) = 0 Then
            If SysTimers(43) = 0 Then
                BACnetInfo.ForeColor = Color.Red
            Else
                BACnetInfo.ForeColor = Color.Blue
            End If
        Else
            BACnetInfo.ForeColor = Color.Blue
        End If
        ' ObjectsStatus copies the text of the ObjectsRead and NumberOfObjects labels, so it shows
        ' whatever those labels last held. It is visible only while DebugManualTemps is set.
        ObjectsStatus.Text = "Read " & ObjectsRead.Text & " of " & NumberOfObjects.Text & " Objects"

        'Debug parameters
        'Show MODBUS status
        If CheckBitParameter(7, 6) Then MODBUSstatus.Visible = True Else MODBUSstatus.Visible = False
        ' obj(92).SingleValue is matched against the MB_ADD_ constants to name the device, and the
        ' MB_WRITE bit of obj(92).status chooses Writing or Polling. A value that matches none of
        ' the constants reads as Idle. The label is shown only when parameter 7 bit 6 is set, the
        ' bit that also enables the MODBUS fault row.
        Select Case obj(92).SingleValue ' Update status to PC
            Case MB_ADD_BAPISTAT4
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to BAPISTAT4" Else MODBUSstatus.Text = "MODBUS Status: Polling BAPISTAT4"
            Case MB_ADD_Wattnode
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to Wattnode Power Meter" Else MODBUSstatus.Text = "MODBUS Status: Polling Wattnode Power Meter"
            Case MB_ADD_LocalEEV
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to Local EEV Board" Else MODBUSstatus.Text = "MODBUS Status: Polling Local EEV Board"
            Case MB_ADD_RemoteEEV
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to Remote EEV Board" Else MODBUSstatus.Text = "MODBUS Status: Polling Remote EEV Board"
            Case MB_ADD_ODflowmeter
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to OD Flowmeter" Else MODBUSstatus.Text = "MODBUS Status: Polling OD Flowmeter"
            Case MB_ADD_IDflowmeter
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to ID Flowmeter" Else MODBUSstatus.Text = "MODBUS Status: Polling ID Flowmeter"
            Case MB_ADD_R454bDetector
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to R454b Detector" Else MODBUSstatus.Text = "MODBUS Status: Polling R454b Detector"
            Case MB_ADD_P2057Display
                If CheckBit(obj(92).status, MB_WRITE) Then MODBUSstatus.Text = "MODBUS Status: Writing to P2057 Display" Else MODBUSstatus.Text = "MODBUS Status: Polling P2057 Display"
            Case Else
                MODBUSstatus.Text = "MODBUS Status: Idle"
        End Select

        'Show debug status
        If DebugManualTemps Then
            DebugLabel.Visible = True
            ObjectsStatus.Visible = True
        Else
            DebugLabel.Visible = False
            ObjectsStatus.Visible = False
        End If

        '*******************************************************************************************
        'ADD ADDITIONAL DISPLAY ITEMS HERE
        '*******************************************************************************************
        'Open alarm form if a process alarm is active
        If obj(78).IntValue > 0 Or obj(80).IntValue > 0 Or obj(79).IntValue > 0 Then
            ' AlarmFormDisplayed makes the automatic opening happen once, and this method never
            ' resets it. After any of the three checks opens frmAlarms, later alarms no longer
            ' change the selected tab. When process and temperature limit alarms start on the same
            ' pass, this check wins and tab 0 stays selected.
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                ' Only this path brings AlarmsTab to the front before choosing the tab; the other
                ' two set SelectedTab directly.
                frmAlarms.AlarmsTab.BringToFront()
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(0)
                AlarmFormDisplayed = True
            End If
        End If

        'Open alarm form if a temp limit alarm is active
        If obj(77).IntValue > 0 Then
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                ' Any nonzero obj(77).IntValue opens tab 2. This is the same word whose individual
                ' bits drive the limit LEDs and log entries below, so every one of those bits can
                ' open the form.
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(2)
                AlarmFormDisplayed = True
            End If
        End If

        'Open alarm form if a fan/flow alarm is active
        If obj(89).IntValue > 0 Or obj(82).IntValue > 0 Or IsFault(51) Or IsFault(52) Or IsFault(53) Or IsFault(54) Then
            ' Fan and flow alarms use tab 3. The pressure switch faults 51 to 54 also open the
            ' form here, and each gets its own LED in the fault section.
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(3)
                AlarmFormDisplayed = True
            End If
        End If

        'Show limits in alarm form if they are active
        'LED for Low Indoor OUT
        If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) Then
            ' Each limit bit of obj(77).IntValue drives one LED and one log entry. Low limits use
            ' the blue images and high limits the red ones, and the same pairing holds for the
            ' pressure alarms further down.
            frmAlarms.LowIOutLED.Image = BlueOn16.Image
            If LimitRecordedLowIOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Indoor OUT Too Cold " & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedLowIOut = True
            End If
        Else
            frmAlarms.LowIOutLED.Image = BlueOff16.Image
            LimitRecordedLowIOut = False
        End If

        'LED for High Indoor OUT
        If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
            frmAlarms.HighIOutLED.Image = RedOn16.Image
            If LimitRecordedHighIOut = False Then
                ' The trailing spaces in these four limit texts pad them to one width, so the
                ' tab-separated timestamps line up in JALNODEXMainAlarmsList. The number of vbTab
                ' characters varies between entries for the same reason.
                JALNODEXMainAlarmsList.Items.Add("Indoor OUT Too Hot  " & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedHighIOut = True
            End If
        Else
            frmAlarms.HighIOutLED.Image = RedOff16.Image
            LimitRecordedHighIOut = False
        End If

        'LED for Low Outdoor OUT
        If CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
            frmAlarms.LowOOutLED.Image = BlueOn16.Image
            If LimitRecordedLowOOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor OUT Too Cold" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedLowOOut = True
            End If
        Else
            frmAlarms.LowOOutLED.Image = BlueOff16.Image
            LimitRecordedLowOOut = False
        End If

        'LED for High Outdoor OUT
        If CheckBit(obj(77).IntValue, OFF_HIGH_O_OUT) Then
            frmAlarms.HighOOutLED.Image = RedOn16.Image
            If LimitRecordedHighOOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor OUT Too Hot " & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedHighOOut = True
            End If
        Else
            frmAlarms.HighOOutLED.Image = RedOff16.Image
            LimitRecordedHighOOut = False
        End If

        'LED for Stage 1 Off Because Outdoor Too Hot (Cooling)
        If CheckBit(obj(77).IntValue, STAGE1_OFF_TOO_HOT) Then
            ' The Stage 1 and Stage 2 cooling cut-off bits are tested for every model. A
            ' single-stage unit still shows the Stage 2 LED, lit only when that bit is set in
            ' obj(77).
            frmAlarms.Stage1_Off_Too_Hot_LED.Image = RedOn16.Image
            If LimitRecordedS1TooHot = False Then
                JALNODEXMainAlarmsList.Items.Add("S1 Off-Outside Too Hot (Cooling)" & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedS1TooHot = True
            End If
        Else
            frmAlarms.Stage1_Off_Too_Hot_LED.Image = RedOff16.Image
            LimitRecordedS1TooHot = False
        End If

        'LED for Stage 2 Off Because Outdoor Too Hot (Cooling)
        If CheckBit(obj(77).IntValue, STAGE2_OFF_TOO_HOT) Then
            frmAlarms.Stage2_Off_Too_Hot_LED.Image = RedOn16.Image
            If LimitRecordedS2TooHot = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Off-Outside Too Hot (Cooling)" & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedS2TooHot = True
            End If
        Else
            frmAlarms.Stage2_Off_Too_Hot_LED.Image = RedOff16.Image
            LimitRecordedS2TooHot = False
        End If

        'Show alarms that are permanent:  status, leak, alarm, lps1, lps2, hps1, hps2, pm1, pm2, res2, res1, fan, hts, cts and control fault
        'LED for Refrigerant Leak
        If IsAlarm(95) Then
            ' The count in brackets comes from obj(95).Limit_cnt through Str, which puts a space
            ' before a non-negative number, so a count of 3 reads [ 3 ].
            frmAlarms.LedLeakAlarm.Image = RedOn16.Image
            If AlarmRecordedRefrigerantLeak = False Then
                JALNODEXMainAlarmsList.Items.Add("Refrigerant Leak Alarm [" & Str(obj(95).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedRefrigerantLeak = True
            End If
        Else
            frmAlarms.LedLeakAlarm.Image = RedOff16.Image
            AlarmRecordedRefrigerantLeak = False
        End If

        'LEDs for Stage 1 LPS
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV1_S1LPSHeat) Then
            ' Three events share the Stage 1 low pressure LED and are tested in order: heat, then
            ' cool, then the hydronic heat event. Only the first match is logged. Heat and cool
            ' share AlarmRecordedLPS1, so a switch between them with no clear pass between adds no
            ' new entry. Moving to or from the hydronic event adds one, because each branch clears
            ' the other flag.
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1 = False Then
                ' Wcom, WC_Series and ATW2 get an S1 prefix. Parameter 6 bit 8 picks CHILLER or
                ' HEAT wording for the heat event; the cool branch below has no such choice.
                If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Then
                    If CheckBitParameter(6, 8) Then
                        JALNODEXMainAlarmsList.Items.Add("S1 Low Pressure CHILLER Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    Else
                        JALNODEXMainAlarmsList.Items.Add("S1 Low Pressure HEAT Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    End If
                Else
                    If CheckBitParameter(6, 8) Then
                        JALNODEXMainAlarmsList.Items.Add("Low Pressure CHILLER Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    Else
                        JALNODEXMainAlarmsList.Items.Add("Low Pressure HEAT Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    End If
                End If
                AlarmRecordedLPS1 = True
            End If
            ' Clearing the hydronic flag here means a later hydronic event is logged as a new
            ' entry.
            AlarmRecordedLPS1_HYD = False

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV2_S1LPSCool) Then
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1 = False Then
                If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Then
                    JALNODEXMainAlarmsList.Items.Add("S1 Low Pressure COOL Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("Low Pressure COOL Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                End If
                AlarmRecordedLPS1 = True
            End If
            AlarmRecordedLPS1_HYD = False

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV12_TF_HYD_LPS_HEAT) Then
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1_HYD = False Then
                ' The count in every Stage 1 low pressure entry is obj(51).Limit_cnt, whichever of
                ' the three events fired.
                JALNODEXMainAlarmsList.Items.Add("Low Pressure HYD Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLPS1_HYD = True
            End If
            AlarmRecordedLPS1 = False

        Else
            ' With no Stage 1 low pressure event, the IGNORE_LOW_STAGE1 bit of obj(78).status
            ' shows a white LED and leaves both Recorded flags unchanged. An alarm logged before
            ' it was ignored is therefore not logged again if it returns while those flags are
            ' still set. Only the BlueOff path clears them.
            If CheckBit(obj(78).status, IGNORE_LOW_STAGE1) Then
                frmAlarms.LedLPS1_Alarm.Image = WhiteOn16.Image     ' Permanently ignored alarm
            Else
                frmAlarms.LedLPS1_Alarm.Image = BlueOff16.Image
                AlarmRecordedLPS1 = False
                AlarmRecordedLPS1_HYD = False
            End If
        End If

        'LEDs for Stage 1 LPS Permanent alarms
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV1_S1LPSHeat) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV2_S1LPSCool) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV12_TF_HYD_LPS_HEAT) Then
            ' The permanent LED lights if CheckPermAlarmEvent reports any of the three Stage 1 low
            ' pressure events, regardless of which event is active now. It has no log entry of its
            ' own.
            frmAlarms.LedLPS1_Permanent.Image = BlueOn16.Image
        Else
            frmAlarms.LedLPS1_Permanent.Image = BlueOff16.Image
        End If

        'LEDs for Stage 1 HPS
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV3_S1HPSHeat) Then
            ' Stage 1 high pressure follows the same three-event order as low pressure but has no
            ' ignore bit. When no event is active the LED goes dark and both flags clear.
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1 = False Then
                If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Then
                    If CheckBitParameter(6, 8) Then
                        JALNODEXMainAlarmsList.Items.Add("S1 High Pressure CHILLER Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    Else
                        JALNODEXMainAlarmsList.Items.Add("S1 High Pressure HEAT Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    End If
                Else
                    If CheckBitParameter(6, 8) Then
                        JALNODEXMainAlarmsList.Items.Add("High Pressure CHILLER Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    Else
                        JALNODEXMainAlarmsList.Items.Add("High Pressure HEAT Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    End If
                End If
                AlarmRecordedHPS1 = True
            End If
            AlarmRecordedHPS1_HYD = False

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV4_S1HPSCool) Then
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1 = False Then
                If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Then
                    ' For Wcom, WC_Series and ATW2 the cool text places S1 after High Pressure,
                    ' unlike the other Stage 1 entries, and adds an extra tab.
                    JALNODEXMainAlarmsList.Items.Add("High Pressure S1 COOL Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("High Pressure COOL Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                End If
                AlarmRecordedHPS1 = True
            End If
            AlarmRecordedHPS1_HYD = False

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV13_TF_HYD_HPS_HEAT) Then
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1_HYD = False Then
                JALNODEXMainAlarmsList.Items.Add("High Pressure HYD Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedHPS1_HYD = True
            End If
            AlarmRecordedHPS1 = False

        Else
            frmAlarms.LedHPS1_Alarm.Image = RedOff16.Image
            AlarmRecordedHPS1 = False
            AlarmRecordedHPS1_HYD = False
        End If

        'LEDs for Stage 1 HPS Permanent alarms
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV3_S1HPSHeat) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV4_S1HPSCool) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV13_TF_HYD_HPS_HEAT) Then
            frmAlarms.LedHPS1_Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedHPS1_Permanent.Image = RedOff16.Image
        End If

        'LEDs for Stage 2 LPS
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV17_S2LPSHeat) Then
            ' Stage 2 low pressure has heat and cool events only, with no hydronic case, and one
            ' Recorded flag covers both. The count comes from obj(53). These rows are evaluated
            ' for every model, single stage included.
            frmAlarms.LedLPS2_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS2 = False Then
                If CheckBitParameter(6, 8) Then
                    JALNODEXMainAlarmsList.Items.Add("S2 Low Pressure CHILLER Alarm [" & Str(obj(53).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("S2 Low Pressure HEAT Alarm [" & Str(obj(53).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                End If
                AlarmRecordedLPS2 = True
            End If

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV18_S2LPSCool) Then
            frmAlarms.LedLPS2_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Low Pressure COOL Alarm [" & Str(obj(53).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLPS2 = True
            End If

        Else
            ' The Stage 2 ignore bit lives in obj(80).status, not obj(78). As for Stage 1, the
            ' white LED path leaves AlarmRecordedLPS2 unchanged.
            If CheckBit(obj(80).status, IGNORE_LOW_STAGE2) Then
                frmAlarms.LedLPS2_Alarm.Image = WhiteOn16.Image     ' Permanently ignored alarm
            Else
                frmAlarms.LedLPS2_Alarm.Image = BlueOff16.Image
                AlarmRecordedLPS2 = False
            End If
        End If

        'LEDs for Stage 2 PS Permanent alarms
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV17_S2LPSHeat) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV18_S2LPSCool) Then
            frmAlarms.LedLPS2_Permanent.Image = BlueOn16.Image
        Else
            frmAlarms.LedLPS2_Permanent.Image = BlueOff16.Image
        End If

        'LEDs for Stage 2 HPS
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV19_S2_HPSHeat) Then
            ' Parameter 6 bit 8 again selects CHILLER or HEAT wording, here for every model with
            ' no S1 or S2 model check. The count is read from obj(54).
            frmAlarms.LedHPS2_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS2 = False Then
                If CheckBitParameter(6, 8) Then
                    JALNODEXMainAlarmsList.Items.Add("S2 High Pressure CHILLER Alarm [" & Str(obj(54).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("S2 High Pressure HEAT Alarm [" & Str(obj(54).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                End If
                AlarmRecordedHPS2 = True
            End If
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV20_S2_HPSCool) Then
            frmAlarms.LedHPS2_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 High Pressure COOL Alarm [" & Str(obj(54).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedHPS2 = True
            End If
        Else
            ' Stage 2 high pressure has no ignore state, so its flag clears on every pass without
            ' an event.
            frmAlarms.LedHPS2_Alarm.Image = RedOff16.Image
            AlarmRecordedHPS2 = False
        End If

        'LEDs for Stage 2 PS Permanent alarms
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV19_S2_HPSHeat) Or CheckPermAlarmEvent(PERMANENT_ALARM_E.EV20_S2_HPSCool) Then
            frmAlarms.LedHPS2_Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedHPS2_Permanent.Image = RedOff16.Image
        End If

        'LEDs for Comp Monitor 1
        If IsAlarm(13) Then
            ' The number passed to IsAlarm is also the obj index whose Limit_cnt goes into the
            ' entry: 13 and 14 for the compressor monitors, 56 and 57 for compressor status, 11
            ' and 12 for the phase monitors, and 9 and 10 for flow.
            frmAlarms.LedCM1_Alarm.Image = RedOn16.Image
            If AlarmRecordedCM1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor Monitor#1 Alarm [" & Str(obj(13).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedCM1 = True
            End If
        Else
            frmAlarms.LedCM1_Alarm.Image = RedOff16.Image
            AlarmRecordedCM1 = False
        End If

        'LEDs for Comp Monitor 2
        If IsAlarm(14) Then
            frmAlarms.LedCM2_Alarm.Image = RedOn16.Image
            If AlarmRecordedCM2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor Monitor#2 Alarm [" & Str(obj(14).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedCM2 = True
            End If
        Else
            frmAlarms.LedCM2_Alarm.Image = RedOff16.Image
            AlarmRecordedCM2 = False
        End If

        'LEDs for Compressor 1 Status
        If IsAlarm(56) Then
            frmAlarms.LedC1Status_Alarm.Image = RedOn16.Image
            If AlarmRecordedC1Status = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor#1 Status Alarm [" & Str(obj(56).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedC1Status = True
            End If
        Else
            frmAlarms.LedC1Status_Alarm.Image = RedOff16.Image
            AlarmRecordedC1Status = False
        End If

        'LEDs for Compressor 2 Status
        If IsAlarm(57) Then
            frmAlarms.LedC2Status_Alarm.Image = RedOn16.Image
            If AlarmRecordedC2Status = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor#2 Status Alarm [" & Str(obj(57).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedC2Status = True
            End If
        Else
            frmAlarms.LedC2Status_Alarm.Image = RedOff16.Image
            AlarmRecordedC2Status = False
        End If

        'LEDs for Phase Monitor 1 Alarms
        If IsAlarm(11) Then
            frmAlarms.LedPM1_Alarm.Image = RedOn16.Image
            If AlarmRecordedPM_1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Phase Monitor#1 Alarm [" & Str(obj(11).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedPM_1 = True
            End If
        Else
            frmAlarms.LedPM1_Alarm.Image = RedOff16.Image
            AlarmRecordedPM_1 = False
        End If

        'LEDs for Phase Monitor 2 Alarms
        If IsAlarm(12) Then
            frmAlarms.LedPM2_Alarm.Image = RedOn16.Image
            If AlarmRecordedPM_2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Phase Monitor#2 Alarm [" & Str(obj(12).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedPM_2 = True
            End If
        Else
            frmAlarms.LedPM2_Alarm.Image = RedOff16.Image
            AlarmRecordedPM_2 = False
        End If

        'LEDs for Outdoor Flow Alarm
        If IsAlarm(9) Then
            frmAlarms.LedODFLO_Alarm.Image = RedOn16.Image
            If AlarmRecordedODFLO = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor Flow Alarm [" & Str(obj(9).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedODFLO = True
            End If
        Else
            frmAlarms.LedODFLO_Alarm.Image = RedOff16.Image
            AlarmRecordedODFLO = False
        End If

        'LEDs for Indoor Flow Alarm
        If IsAlarm(10) Then
            frmAlarms.LedIDFLO_Alarm.Image = RedOn16.Image
            If AlarmRecordedIDFLO = False Then
                JALNODEXMainAlarmsList.Items.Add("Indoor Flow Alarm [" & Str(obj(10).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedIDFLO = True
            End If
        Else
            frmAlarms.LedIDFLO_Alarm.Image = RedOff16.Image
            AlarmRecordedIDFLO = False
        End If

        'LEDs for Condensate Alarm
        If IsAlarm(58) Then
            ' The condensate entry carries no count, unlike the other IsAlarm rows, and uses three
            ' tabs to keep its short text aligned.
            frmAlarms.LedCondensate.Image = RedOn16.Image
            If AlarmRecordedCondensate = False Then
                JALNODEXMainAlarmsList.Items.Add("Condensate Alarm" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedCondensate = True
            End If
        Else
            frmAlarms.LedCondensate.Image = RedOff16.Image
            AlarmRecordedCondensate = False
        End If

        'LED for LOC1
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV5_S1LOC) Then
            ' Low charge has two rows with separate flags. CheckAlarmEvent drives LedLowCharge1
            ' and logs a Low Charge/EEV entry. CheckPermAlarmEvent for the same EV5_S1LOC event
            ' drives the permanent LED and logs a Loss of Charge entry. When both are true on one
            ' pass, two entries are added.
            frmAlarms.LedLowCharge1.Image = RedOn16.Image
            If AlarmRecordedLowCharge1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Charge/EEV #1 Alarm" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLowCharge1 = True
            End If
        Else
            frmAlarms.LedLowCharge1.Image = RedOff16.Image
            AlarmRecordedLowCharge1 = False
        End If

        'LEDs for LOC1 Perm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV5_S1LOC) Then
            frmAlarms.LedLOC1_Permanent.Image = RedOn16.Image
            If AlarmRecordedLOC1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Loss of Charge#1 Alarm" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLOC1 = True
            End If
        Else
            frmAlarms.LedLOC1_Permanent.Image = RedOff16.Image
            AlarmRecordedLOC1 = False
        End If

        'LEDs for PM1 Perm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV6_S1PM) Then
            ' The phase monitor and condensate permanent LEDs only show state; they add no log
            ' entry and keep no Recorded flag.
            frmAlarms.LedPM1Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedPM1Permanent.Image = RedOff16.Image
        End If

        'LEDs for condensate Perm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV10_CONDENSATE) Then
            frmAlarms.LedCondensatePermanent.Image = RedOn16.Image
        Else
            frmAlarms.LedCondensatePermanent.Image = RedOff16.Image
        End If

        'LEDs for Multiple Defrosts Alarm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV11_MULT_DEFROST) Then
            ' Multiple defrosts is tested only as a permanent event; no CheckAlarmEvent row exists
            ' for it.
            frmAlarms.LedMultDefrost.Image = RedOn16.Image
            If AlarmRecordedMultDefrost = False Then
                JALNODEXMainAlarmsList.Items.Add("Multiple Defrosts Alarm" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedMultDefrost = True
            End If
        Else
            frmAlarms.LedMultDefrost.Image = RedOff16.Image
            AlarmRecordedMultDefrost = False
        End If

        'LEDs for Not Pumping Alarm
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV9_S1NotPumping) Then
            frmAlarms.LedS1NotPumpingAlarm.Image = RedOn16.Image
            If AlarmRecordedS1NotPumping = False Then
                JALNODEXMainAlarmsList.Items.Add("S1 Not Pumping / MAN HP Alarm" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedS1NotPumping = True
            End If
        Else
            frmAlarms.LedS1NotPumpingAlarm.Image = RedOff16.Image
            AlarmRecordedS1NotPumping = False
        End If

        'LEDs for Not Pumping Alarm
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV25_S2NotPumping) Then
            ' The Stage 2 not-pumping, low charge and master rows are evaluated for every model.
            ' Unlike the Stage 2 pressure faults further down, they have no model gate.
            frmAlarms.LedS2NotPumpingAlarm.Image = RedOn16.Image
            If AlarmRecordedS2NotPumping = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Not Pumping / MAN HP Alarm" & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedS2NotPumping = True
            End If
        Else
            frmAlarms.LedS2NotPumpingAlarm.Image = RedOff16.Image
            AlarmRecordedS2NotPumping = False
        End If

        'LEDs for Permanent Master Alarm #1
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) Then
            ' The master permanent LEDs use the 24-pixel images, larger than the other rows. Wcom
            ' and WC_Series log ALARM#1 to pair with the Stage 2 entry below. Any other model,
            ' ATW2 included, logs plain PERMANENT ALARM.
            frmAlarms.LedMaster1Permanent.Image = RedOn24.Image
            If AlarmRecordedPERM1 = False Then
                If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.WC_Series Then
                    JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM#1" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                End If
                AlarmRecordedPERM1 = True
            End If
        Else
            frmAlarms.LedMaster1Permanent.Image = RedOff24.Image
            AlarmRecordedPERM1 = False
        End If

        'LEDs for LOC2
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV21_S2LOC) Then
            frmAlarms.LedLowCharge2.Image = RedOn16.Image
            If AlarmRecordedLowCharge2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Charge/EEV #2 Alarm" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLowCharge2 = True
            End If
        Else
            frmAlarms.LedLowCharge2.Image = RedOff16.Image
            AlarmRecordedLowCharge2 = False
        End If

        'LEDs for LOC2 Perm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV21_S2LOC) Then
            frmAlarms.LedLOC2_Permanent.Image = RedOn16.Image
            If AlarmRecordedLOC2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Loss of Charge#2 Alarm" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedLOC2 = True
            End If
        Else
            frmAlarms.LedLOC2_Permanent.Image = RedOff16.Image
            AlarmRecordedLOC2 = False
        End If

        'LEDs for PM2 Perm
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV22_S2PM) Then
            frmAlarms.LedPM2Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedPM2Permanent.Image = RedOff16.Image
        End If

        'LEDs for permanent Master Alarm #2
        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) Then
            frmAlarms.LedMaster2Permanent.Image = RedOn24.Image
            If AlarmRecordedPERM2 = False Then
                JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM#2" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                AlarmRecordedPERM2 = True
            End If
        Else
            frmAlarms.LedMaster2Permanent.Image = RedOff24.Image
            AlarmRecordedPERM2 = False
        End If

        'LED for Stage 1 Off Because of Stage 2 Alarms
        If CheckBit(obj(77).IntValue, STAGE1_OFF_S2_ALARM) Then
            ' These two bits of obj(77) also count toward the temperature limit check that opens
            ' the alarm form on tab 2, because that check fires on any nonzero value.
            frmAlarms.S1offS2AlarmLED.Image = RedOn16.Image
            If LimitRecordedS1offS2Alarm = False Then
                JALNODEXMainAlarmsList.Items.Add("Stage 1 Off due to Stage 2 Alarm" & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedS1offS2Alarm = True
            End If
        Else
            frmAlarms.S1offS2AlarmLED.Image = RedOff16.Image
            LimitRecordedS1offS2Alarm = False
        End If

        'LED for Stage 2 Off Because of Stage 1 Alarms
        If CheckBit(obj(77).IntValue, STAGE2_OFF_S1_ALARM) Then
            frmAlarms.S2offS1AlarmLED.Image = RedOn16.Image
            If LimitRecordedS2offS1Alarm = False Then
                JALNODEXMainAlarmsList.Items.Add("Stage 2 Off due to Stage 1 Alarm" & vbTab & FormatDateTime(Now, vbGeneralDate))
                LimitRecordedS2offS1Alarm = True
            End If
        Else
            frmAlarms.S2offS1AlarmLED.Image = RedOff16.Image
            LimitRecordedS2offS1Alarm = False
        End If

        'LED for LPS1 Fault
        If IsFault(51) Then
            ' Fault LEDs use green for healthy and red for faulted rather than On and Off images.
            ' A row that does not apply shows WhiteOff16 with its label disabled.
            frmAlarms.LPS1FaultLED.Image = RedOn16.Image
            If FaultRecordedLPS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Pressure S1 Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedLPS1 = True
            End If
        Else
            frmAlarms.LPS1FaultLED.Image = GrnOn16.Image
            FaultRecordedLPS1 = False
        End If

        'LED for HPS1 Fault
        If IsFault(52) Then
            frmAlarms.HPS1FaultLED.Image = RedOn16.Image
            If FaultRecordedHPS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("High Pressure S1 Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedHPS1 = True
            End If
        Else
            frmAlarms.HPS1FaultLED.Image = GrnOn16.Image
            FaultRecordedHPS1 = False
        End If

        'LED for LPS2 Fault
        If Unit_Model = EnumModels.Wcom And IsTwoStage() Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Or Unit_Model = EnumModels.ATWC Then
            ' VB And binds tighter than Or, so this reads as (Wcom and two-stage) or WC_Series or
            ' ATW2 or ATWC, and a single-stage Wcom falls to the else branch. Neither And nor Or
            ' short-circuits, so IsTwoStage() runs on every pass whatever the model.
            frmAlarms.LPS2FaultLabel.Enabled = True
            frmAlarms.HPS2FaultLabel.Enabled = True
            If IsFault(53) Then
                frmAlarms.LPS2FaultLED.Image = RedOn16.Image
                If FaultRecordedLPS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("Low Pressure S2 Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedLPS2 = True
                End If
            Else
                frmAlarms.LPS2FaultLED.Image = GrnOn16.Image
                FaultRecordedLPS2 = False
            End If

            'LED for HPS2 Fault
            If IsFault(54) Then
                frmAlarms.HPS2FaultLED.Image = RedOn16.Image
                If FaultRecordedHPS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("High Pressure S2 Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedHPS2 = True
                End If
            Else
                frmAlarms.HPS2FaultLED.Image = GrnOn16.Image
                FaultRecordedHPS2 = False
            End If
        Else
            ' The disabled branch leaves FaultRecordedLPS2 and FaultRecordedHPS2 as they were. A
            ' fault logged before the model changed keeps its flag until a pass where the row is
            ' enabled and the fault is absent.
            frmAlarms.LPS2FaultLabel.Enabled = False
            frmAlarms.LPS2FaultLED.Image = WhiteOff16.Image
            frmAlarms.HPS2FaultLabel.Enabled = False
            frmAlarms.HPS2FaultLED.Image = WhiteOff16.Image
        End If

        'LED for TS1 Fault
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) Then
            ' TS1 and CTS faults are checked for every unit. TS2, HTS, the I_IN, I_OUT, O_IN and
            ' O_OUT sensors, and the two tanks are each gated by one bit of parameter 9: bits 1, 2
            ' and 4 to 9.
            frmAlarms.TS1FaultLED.Image = RedOn16.Image
            If FaultRecordedTS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("TS1 Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedTS1 = True
            End If
        Else
            frmAlarms.TS1FaultLED.Image = GrnOn16.Image
            FaultRecordedTS1 = False
        End If

        'LED for TS2 Fault
        If CheckBitParameter(9, 1) Then
            frmAlarms.TS2FaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.TS2_FAULT) Then
                frmAlarms.TS2FaultLED.Image = RedOn16.Image
                If FaultRecordedTS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("TS2 Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedTS2 = True
                End If
            Else
                frmAlarms.TS2FaultLED.Image = GrnOn16.Image
                FaultRecordedTS2 = False
            End If
        Else
            frmAlarms.TS2FaultLabel.Enabled = False
            frmAlarms.TS2FaultLED.Image = WhiteOff16.Image
        End If

        'LED for HTS Fault
        If CheckBitParameter(9, 2) Then
            ' Parameter 9 bit 2 also controls the outdoor temperature graph menu in the decoding
            ' section. The menu follows only on a decoding pass, while this row follows on every
            ' call.
            frmAlarms.HTSFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.HTS_FAULT) Then
                frmAlarms.HTSFaultLED.Image = RedOn16.Image
                If FaultRecordedHTS = False Then
                    JALNODEXMainAlarmsList.Items.Add("HTS(ODTS) Fault" & vbTab & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedHTS = True
                End If
            Else
                frmAlarms.HTSFaultLED.Image = GrnOn16.Image
                FaultRecordedHTS = False
            End If
        Else
            frmAlarms.HTSFaultLabel.Enabled = False
            frmAlarms.HTSFaultLED.Image = WhiteOff16.Image
        End If

        'LED for CTS Fault
        If CheckTSFault(TS_FAULTS_E.CTS_FAULT) Then
            frmAlarms.CTSFaultLED.Image = RedOn16.Image
            If FaultRecordedCTS = False Then
                JALNODEXMainAlarmsList.Items.Add("CTS (Calibration) Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedCTS = True
            End If
        Else
            frmAlarms.CTSFaultLED.Image = GrnOn16.Image
            FaultRecordedCTS = False
        End If

        'LED for I_IN Fault
        If CheckBitParameter(9, 4) Then
            frmAlarms.I_INFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Then
                frmAlarms.I_INFaultLED.Image = RedOn16.Image
                If FaultRecordedI_IN = False Then
                    JALNODEXMainAlarmsList.Items.Add("I_IN Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedI_IN = True
                End If
            Else
                frmAlarms.I_INFaultLED.Image = GrnOn16.Image
                FaultRecordedI_IN = False
            End If
        Else
            frmAlarms.I_INFaultLabel.Enabled = False
            frmAlarms.I_INFaultLED.Image = WhiteOff16.Image
        End If

        'LED for I_OUT Fault
        If CheckBitParameter(9, 5) Then
            frmAlarms.I_OUTFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Then
                frmAlarms.I_OUTFaultLED.Image = RedOn16.Image
                If FaultRecordedI_OUT = False Then
                    JALNODEXMainAlarmsList.Items.Add("I_OUT Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedI_OUT = True
                End If
            Else
                frmAlarms.I_OUTFaultLED.Image = GrnOn16.Image
                FaultRecordedI_OUT = False
            End If
        Else
            frmAlarms.I_OUTFaultLabel.Enabled = False
            frmAlarms.I_OUTFaultLED.Image = WhiteOff16.Image
        End If

        'LED for O_IN Fault
        If CheckBitParameter(9, 6) Then
            frmAlarms.O_INFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Then
                frmAlarms.O_INFaultLED.Image = RedOn16.Image
                If FaultRecordedO_IN = False Then
                    JALNODEXMainAlarmsList.Items.Add("O_IN Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedO_IN = True
                End If
            Else
                frmAlarms.O_INFaultLED.Image = GrnOn16.Image
                FaultRecordedO_IN = False
            End If
        Else
            frmAlarms.O_INFaultLabel.Enabled = False
            frmAlarms.O_INFaultLED.Image = WhiteOff16.Image
        End If

        'LED for O_OUT Fault
        If CheckBitParameter(9, 7) Then
            frmAlarms.O_OUTFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Then
                frmAlarms.O_OUTFaultLED.Image = RedOn16.Image
                If FaultRecordedO_OUT = False Then
                    JALNODEXMainAlarmsList.Items.Add("O_OUT Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedO_OUT = True
                End If
            Else
                frmAlarms.O_OUTFaultLED.Image = GrnOn16.Image
                FaultRecordedO_OUT = False
            End If
        Else
            frmAlarms.O_OUTFaultLabel.Enabled = False
            frmAlarms.O_OUTFaultLED.Image = WhiteOff16.Image
        End If

        'LED for Cold Tank Fault
        If CheckBitParameter(9, 8) Then
            frmAlarms.ColdTankFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) Then
                frmAlarms.ColdTankFaultLED.Image = RedOn16.Image
                If FaultRecordedCOLD_TANK = False Then
                    JALNODEXMainAlarmsList.Items.Add("Cold Tank (AI4) Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedCOLD_TANK = True
                End If
            Else
                frmAlarms.ColdTankFaultLED.Image = GrnOn16.Image
                FaultRecordedCOLD_TANK = False
            End If
        Else
            frmAlarms.ColdTankFaultLabel.Enabled = False
            frmAlarms.ColdTankFaultLED.Image = WhiteOff16.Image
        End If

        'LED for Hot Tank Fault
        If CheckBitParameter(9, 9) Then
            frmAlarms.HotTankFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) Then
                frmAlarms.HotTankFaultLED.Image = RedOn16.Image
                If FaultRecordedHOT_TANK = False Then
                    JALNODEXMainAlarmsList.Items.Add("Hot Tank (AI5) Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedHOT_TANK = True
                End If
            Else
                frmAlarms.HotTankFaultLED.Image = GrnOn16.Image
                FaultRecordedHOT_TANK = False
            End If
        Else
            frmAlarms.HotTankFaultLabel.Enabled = False
            frmAlarms.HotTankFaultLED.Image = WhiteOff16.Image
        End If

        'LEDs for Indoor Fans Errors
        If Unit_Model = EnumModels.APC_W_Variable_Fans Or Unit_Model = EnumModels.ATA_W_Ext_Vars _
                Or Unit_Model = EnumModels.ATF Or Unit_Model = EnumModels.PC _
                Or Unit_Model = EnumModels.R_Series Or Unit_Model = EnumModels.RS_Series Or Unit_Model = EnumModels.TF_Series Then
            frmAlarms.IndoorFanLabel.Enabled = True
            If CheckBit(obj(89).IntValue, 8) Then
                ' For the listed models, bit 8 of obj(89).IntValue is the indoor fan motor fault.
                ' The rows below use bits 0 to 7, 12 and 13 of the same word. Any nonzero obj(89)
                ' also opens the alarm form on the fan and flow tab.
                frmAlarms.IndoorFanFaultLED.Image = RedOn16.Image
                If FaultRecordedIDFanMotor = False Then
                    JALNODEXMainAlarmsList.Items.Add("Indoor Fan Motor Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedIDFanMotor = True
                End If
            Else
                frmAlarms.IndoorFanFaultLED.Image = GrnOn16.Image
                FaultRecordedIDFanMotor = False
            End If
        Else
            frmAlarms.IndoorFanLabel.Enabled = False
            frmAlarms.IndoorFanFaultLED.Image = WhiteOff16.Image
        End If

        'LED for Control Flash Error
        If CheckBit(obj(89).IntValue, 5) Then
            frmAlarms.Flash_FaultLED.Image = RedOn16.Image
            ' When the flash bit is set and parameter 0 is above 22, the label switches to the red
            ' FFFF text; otherwise it returns to plain black. The label is rewritten only while
            ' the fault is present, so it keeps its last text after the fault clears.
            If eepromparameters(0) > 22 Then
                frmAlarms.FlashLabel.Text = "Flash Memory FFFF"
                frmAlarms.FlashLabel.ForeColor = Color.Red
            Else
                frmAlarms.FlashLabel.Text = "Flash Memory"
                frmAlarms.FlashLabel.ForeColor = Color.Black
            End If
            If FaultRecordedFlash = False Then
                JALNODEXMainAlarmsList.Items.Add("Flash Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedFlash = True
            End If
        Else
            frmAlarms.Flash_FaultLED.Image = GrnOn16.Image
            FaultRecordedFlash = False
        End If

        'LED for Control LCD Error
        If CheckBit(obj(89).IntValue, 7) Then
            frmAlarms.LCD_FaultLED.Image = RedOn16.Image
            If FaultRecordedLCD = False Then
                JALNODEXMainAlarmsList.Items.Add("LCD Display Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedLCD = True
            End If
        Else
            frmAlarms.LCD_FaultLED.Image = GrnOn16.Image
            FaultRecordedLCD = False
        End If

        'LED for Control RTC Error
        If CheckBit(obj(89).IntValue, 4) Then
            frmAlarms.RTC_FaultLED.Image = RedOn16.Image
            If FaultRecordedRTC = False Then
                JALNODEXMainAlarmsList.Items.Add("Real Time Clock Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedRTC = True
            End If
        Else
            frmAlarms.RTC_FaultLED.Image = GrnOn16.Image
            FaultRecordedRTC = False
        End If

        'LED for Control D_IN Error
        If CheckBit(obj(89).IntValue, 0) Then
            frmAlarms.DI_FaultLED.Image = RedOn16.Image
            If FaultRecordedDI = False Then
                JALNODEXMainAlarmsList.Items.Add("Digital Inputs Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedDI = True
            End If
        Else
            frmAlarms.DI_FaultLED.Image = GrnOn16.Image
            FaultRecordedDI = False
        End If

        'LED for Control D_OUT Error
        If CheckBit(obj(89).IntValue, 1) Then
            frmAlarms.DO_FaultLED.Image = RedOn16.Image
            If FaultRecordedDO = False Then
                JALNODEXMainAlarmsList.Items.Add("Digital Outputs Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedDO = True
            End If
        Else
            frmAlarms.DO_FaultLED.Image = GrnOn16.Image
            FaultRecordedDO = False
        End If

        'LED for Control PWM_OUT Error
        If CheckBit(obj(89).IntValue, 2) Then
            frmAlarms.PWM_FaultLED.Image = RedOn16.Image
            If FaultRecordedPWM = False Then
                JALNODEXMainAlarmsList.Items.Add("PWM Outputs Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedPWM = True
            End If
        Else
            frmAlarms.PWM_FaultLED.Image = GrnOn16.Image
            FaultRecordedPWM = False
        End If

        'LED for Control CBAtoD Error
        If CheckBit(obj(89).IntValue, 3) Then
            frmAlarms.CBAtoD_FaultLED.Image = RedOn16.Image
            If FaultRecordedCBAtoD = False Then
                JALNODEXMainAlarmsList.Items.Add("Analog Inputs Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedCBAtoD = True
            End If
        Else
            frmAlarms.CBAtoD_FaultLED.Image = GrnOn16.Image
            FaultRecordedCBAtoD = False
        End If

        'LED for Control Keyboard Error
        If CheckBit(obj(89).IntValue, 6) Then
            frmAlarms.Keyboard_FaultLED.Image = RedOn16.Image
            If FaultRecordedKeyboard = False Then
                JALNODEXMainAlarmsList.Items.Add("Menu Buttons Fault" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedKeyboard = True
            End If
        Else
            frmAlarms.Keyboard_FaultLED.Image = GrnOn16.Image
            FaultRecordedKeyboard = False
        End If

        'LED for BACNet Fault
        If CheckBit(obj(89).IntValue, 13) Then
            frmAlarms.BACnet_FaultLED.Image = RedOn16.Image
            If FaultRecordedBACNet = False Then
                JALNODEXMainAlarmsList.Items.Add("BACNet Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                FaultRecordedBACNet = True
            End If
        Else
            frmAlarms.BACnet_FaultLED.Image = GrnOn16.Image
            FaultRecordedBACNet = False
        End If

        'LED for MODBUS Fault
        If CheckBitParameter(7, 6) = False Then
            ' With parameter 7 bit 6 clear, the MODBUS row is disabled. The Recorded flag is reset
            ' and the label reads DISABLED in red, whatever bit 12 of obj(89) holds. The same bit
            ' hides the MODBUSstatus label near the top.
            FaultRecordedMODBUS = False
            frmAlarms.MODBUS_FaultLED.Image = WhiteOff16.Image
            frmAlarms.ModbusCommsLabel.Text = " DISABLED !!!"
            frmAlarms.ModbusCommsLabel.ForeColor = Color.Red
        Else
            frmAlarms.ModbusCommsLabel.Text = "Main Comms"
            frmAlarms.ModbusCommsLabel.ForeColor = Color.Purple
            If CheckBit(obj(89).IntValue, 12) Then
                frmAlarms.MODBUS_FaultLED.Image = RedOn16.Image
                If FaultRecordedMODBUS = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - MAIN COMMS" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedMODBUS = True
                End If
            Else
                frmAlarms.MODBUS_FaultLED.Image = GrnOn16.Image
                FaultRecordedMODBUS = False
            End If
        End If

        If CheckBitParameter(195, 0) = False Then
            ' Each external MODBUS device row is enabled by one bit of parameter 195: 0 BAPISTAT,
            ' 2 local EEV, 3 remote EEV, 4 OD flowmeter, 5 ID flowmeter, 6 R454b detector, 7 P2057
            ' display. CheckMODBUSFault takes a TS_FAULTS_E member as the device position: TS1,
            ' HTS, CTS, I_IN, I_OUT, O_IN and O_OUT in that device order. A disabled row resets
            ' its Recorded flag.
            FaultRecordedBAPISTAT = False
            frmAlarms.BAPISTAT_FaultLED.Image = WhiteOff16.Image
            frmAlarms.BAPISTATLabel.Enabled = False
        Else
            frmAlarms.BAPISTATLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.TS1_FAULT) Then
                frmAlarms.BAPISTAT_FaultLED.Image = RedOn16.Image
                If FaultRecordedBAPISTAT = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - BAPISTAT" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedBAPISTAT = True
                End If
            Else
                frmAlarms.BAPISTAT_FaultLED.Image = GrnOn16.Image
                FaultRecordedBAPISTAT = False
            End If
        End If

        If CheckBitParameter(195, 2) = False Then
            FaultRecordedLocalEEV = False
            frmAlarms.LocalEEVBoard_FaultLED.Image = WhiteOff16.Image
            frmAlarms.LocalEEVBoardLabel.Enabled = False
        Else
            frmAlarms.LocalEEVBoardLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.HTS_FAULT) Then
                frmAlarms.LocalEEVBoard_FaultLED.Image = RedOn16.Image
                If FaultRecordedLocalEEV = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - Local EEV" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedLocalEEV = True
                End If
            Else
                frmAlarms.LocalEEVBoard_FaultLED.Image = GrnOn16.Image
                FaultRecordedLocalEEV = False
            End If
        End If

        If CheckBitParameter(195, 3) = False Then
            FaultRecordedRemoteEEV = False
            frmAlarms.RemoteEEVBoard_FaultLED.Image = WhiteOff16.Image
            frmAlarms.RemoteEEVBoardLabel.Enabled = False
        Else
            frmAlarms.RemoteEEVBoardLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.CTS_FAULT) Then
                frmAlarms.RemoteEEVBoard_FaultLED.Image = RedOn16.Image
                If FaultRecordedRemoteEEV = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - Remote EEV" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedRemoteEEV = True
                End If
            Else
                frmAlarms.RemoteEEVBoard_FaultLED.Image = GrnOn16.Image
                FaultRecordedRemoteEEV = False
            End If
        End If

        If CheckBitParameter(195, 4) = False Then
            FaultRecordedODflowmeter = False
            frmAlarms.ODflowmeter_FaultLED.Image = WhiteOff16.Image
            frmAlarms.ODflowmeterLabel.Enabled = False
        Else
            frmAlarms.ODflowmeterLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.I_IN_FAULT) Then
                frmAlarms.ODflowmeter_FaultLED.Image = RedOn16.Image
                If FaultRecordedODflowmeter = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - OD Flowmeter" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedODflowmeter = True
                End If
            Else
                frmAlarms.ODflowmeter_FaultLED.Image = GrnOn16.Image
                FaultRecordedODflowmeter = False
            End If
        End If

        If CheckBitParameter(195, 5) = False Then
            FaultRecordedIDflowmeter = False
            frmAlarms.IDflowmeter_FaultLED.Image = WhiteOff16.Image
            frmAlarms.IDflowmeterLabel.Enabled = False
        Else
            frmAlarms.IDflowmeterLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.I_OUT_FAULT) Then
                frmAlarms.IDflowmeter_FaultLED.Image = RedOn16.Image
                If FaultRecordedIDflowmeter = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - ID Flowmeter" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedIDflowmeter = True
                End If
            Else
                frmAlarms.IDflowmeter_FaultLED.Image = GrnOn16.Image
                FaultRecordedIDflowmeter = False
            End If
        End If

        If CheckBitParameter(195, 6) = False Then
            ' FaultRecordedRefrigerantLeak tracks the detector's comms fault. It is separate from
            ' AlarmRecordedRefrigerantLeak, which tracks the leak alarm itself.
            FaultRecordedRefrigerantLeak = False
            frmAlarms.R454bDetector_FaultLED.Image = WhiteOff16.Image
            frmAlarms.R454bDetectorLabel.Enabled = False
        Else
            frmAlarms.R454bDetectorLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.O_IN_FAULT) Then
                frmAlarms.R454bDetector_FaultLED.Image = RedOn16.Image
                If FaultRecordedRefrigerantLeak = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - R454b Detector" & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedRefrigerantLeak = True
                End If
            Else
                frmAlarms.R454bDetector_FaultLED.Image = GrnOn16.Image
                FaultRecordedRefrigerantLeak = False
            End If
        End If

        If CheckBitParameter(195, 7) = False Then
            FaultRecordedP2057Display = False
            frmAlarms.P2057Display_FaultLED.Image = WhiteOff16.Image
            frmAlarms.P2057DisplayLabel.Enabled = False
        Else
            frmAlarms.P2057DisplayLabel.Enabled = True
            If CheckMODBUSFault(TS_FAULTS_E.O_OUT_FAULT) Then
                frmAlarms.P2057Display_FaultLED.Image = RedOn16.Image
                If FaultRecordedP2057Display = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - P2057 Display" & vbTab & vbTab & FormatDateTime(Now, vbGeneralDate))
                    FaultRecordedP2057Display = True
                End If
            Else
                frmAlarms.P2057Display_FaultLED.Image = GrnOn16.Image
                FaultRecordedP2057Display = False
            End If
        End If


        'Show control sources
        If ManualOverrideButton.Checked Then
            ' Manual override shows both disable LEDs, disables both source labels and skips the
            ' source decoding. The source LEDs and texts keep what they showed before override was
            ' checked.
            LedDisableAir.Visible = True
            ControlSourceAirLabel.Enabled = False

            LedDisableHyd.Visible = True
            ControlSourceHydLabel.Enabled = False
        Else
            LedDisableAir.Visible = False
            ControlSourceAirLabel.Enabled = True

            LedDisableHyd.Visible = False
            ControlSourceHydLabel.Enabled = True

            'Promote control source
            If eepromparameters(10) = 0 Then
                ' Parameter 10 picks the air source: 0 BACnet, 1 SIGNALS, 2 MODBUS. Any other
                ' value changes neither the LED nor the text. For BACnet the wording depends on
                ' the model: PC first, then ATF or TF_Series, then all others.
                LedControlSourceAir.Image = BlueOn16.Image
                If Unit_Model = EnumModels.PC Then
                    ControlSourceAirLabel.Text = "Room / Pool Control: BACnet"
                Else
                    If Unit_Model = EnumModels.ATF Or Unit_Model = EnumModels.TF_Series Then
                        ControlSourceAirLabel.Text = "AIR / HYD Control: BACnet"
                    Else
                        ControlSourceAirLabel.Text = "AIR Control: BACnet"
                    End If
                End If
            ElseIf eepromparameters(10) = 1 Then
                LedControlSourceAir.Image = YelOn16.Image
                ControlSourceAirLabel.Text = "Air Control: SIGNALS"
            ElseIf eepromparameters(10) = 2 Then
                LedControlSourceAir.Image = PurpleOn16.Image
                ControlSourceAirLabel.Text = "Room Control: MODBUS"
            End If

            ' Parameter 11 picks the hydronic source the same way, with 2 meaning setpoints. That
            ' value also makes the Setpoints menu visible in the decoding section.
            If eepromparameters(11) = 0 Then
                LedControlSourcehyd.Image = BlueOn16.Image
                ControlSourceHydLabel.Text = "Hydronic Control: BACnet"
            ElseIf eepromparameters(11) = 1 Then
                LedControlSourcehyd.Image = YelOn16.Image
                ControlSourceHydLabel.Text = "Hydronic Control: SIGNALS"
            ElseIf eepromparameters(11) = 2 Then
                LedControlSourcehyd.Image = GrnOn16.Image
                If Unit_Model = EnumModels.PC Then
                    ControlSourceHydLabel.Text = "Pool Control: SETPOINTS"
                Else
                    ControlSourceHydLabel.Text = "Hydronic Control: SETPOINTS"
                End If
            End If
        End If

        'Show units
        If CheckBitParameter(6, 9) Then
            ' Parameter 6 bit 9 selects METRIC; the button only shows the setting read from the
            ' controller.
            UnitsButton.Text = "METRIC"
        Else
            UnitsButton.Text = "STANDARD"
        End If

        'Update any open child graph forms
        For Each f1 As Form In Me.MdiChildren
            ' Children are matched by f1.Name, but the call goes through the form named in the
            ' code rather than through f1. It refreshes that child only when both refer to the
            ' same form object. A new MDI form needs a matching If here, or it is never refreshed.
            If f1.Name = "frmSeries_Residential" Then
                frmSeries_Residential.UpdateForm()
            End If

            If f1.Name = "frmSeries_ComW" Then
                frmSeries_ComW.UpdateForm()
            End If

            If f1.Name = "frmDigitalInputs" Then
                frmDigitalInputs.UpdateForm()
            End If

            If f1.Name = "frmDigitalOutputs" Then
                frmDigitalOutputs.UpdateForm()
            End If

            If f1.Name = "frmIndoorFan" Then
                frmIndoorFan.UpdateForm()
            End If

            If f1.Name = "frmJumpers" Then
                frmJumpers.UpdateForm()
            End If

            If f1.Name = "frmAnalogInputs" Then
                frmAnalogInputs.UpdateForm()
            End If

            If f1.Name = "frmPWMChannels" Then
                frmPWMChannels.UpdateForm()
            End If

            If f1.Name = "frmEEVParameters" Then
                frmEEVParameters.UpdateForm()
            End If

            If f1.Name = "frmWater_Lines" Then
                frmWater_Lines.UpdateForm()
            End If

            If f1.Name = "frmAlarms" Then
                frmAlarms.UpdateForm()
            End If

            If f1.Name = "frmDefrostHistory" Then
                frmDefrostHistory.UpdateForm()
            End If

            If f1.Name = "frmSetpointControl" Then
                frmSetpointControl.UpdateForm()
            End If

            If f1.Name = "frmPoolRoomControl" Then
                frmPoolRoomControl.UpdateForm()
            End If

            If f1.Name = "frmViewHP_ComW" Then
                frmViewHP_ComW.UpdateForm()
            End If

            If f1.Name = "frmViewHP_ATWC" Then
                frmViewHP_ATWC.UpdateForm()
            End If

            If f1.Name = "frmConfiguration" Then
                frmConfiguration.UpdateForm()
            End If

            If f1.Name = "frmCalibration" Then
                frmCalibration.UpdateForm()
            End If

            If f1.Name = "frmParameters" Then
                frmParameters.UpdateForm()
            End If

            If f1.Name = "frmSystemTimers" Then
                frmSystemTimers.UpdateForm()
            End If

            If f1.Name = "frmDatalog" Then
                frmDatalog.UpdateForm()
            End If

            If f1.Name = "frmSetICRSampling" Then
                frmSetICRSampling.UpdateForm()
            End If

            If f1.Name = "frmSetStage2" Then
                frmSetStage2.UpdateForm()
            End If

            If f1.Name = "frmSetAirAUX" Then
                frmSetAirAUX.UpdateForm()
            End If

            If f1.Name = "frmModbusGeneric" Then
                frmModbusGeneric.UpdateForm()
            End If

            If f1.Name = "frmModbusWattnode" Then
                frmModbusWattnode.UpdateForm()
            End If

            If f1.Name = "frmStageStats" Then
                frmStageStats.UpdateForm()
            End If

            If f1.Name = "frmSelfTest" Then
                frmSelfTest.UpdateForm()
            End If

            If f1.Name = "frmPerformance" Then
                frmPerformance.UpdateForm()
            End If

            'Update All Graphs ONCE every time one of the Source Parameters change
            If f1.Name = "frmGraphEEV" Then frmGraphEEV.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            ' Open graph forms get a new Printed stamp on every pass, so a printout carries the
            ' time of the last pass. Their data is redrawn only in the RefreshGraphs block below.
            If f1.Name = "frmGraphEEV2" Then frmGraphEEV2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphESX1" Then frmGraphESX1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphESX2" Then frmGraphESX2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphESX3" Then frmGraphESX3.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphESX4" Then frmGraphESX4.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphVaporLines" Then frmGraphVaporLines.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphRefrigerationStage1" Then frmGraphRefrigerationStage1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphRefrigerationStage2" Then frmGraphRefrigerationStage2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphIndoorFan" Then frmGraphIndoorFan.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphOutdoorFan" Then frmGraphOutdoorFan.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphOutdoorTemp" Then frmGraphOutdoorTemp.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphDischargeVsHotTank" Then frmGraphDischargeVsHotTank.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPoolRoomTemperatureHumidity" Then frmGraphPoolRoomTemperatureHumidity.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphInputPower" Then frmGraphInputPower.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphBACnetTimeout" Then frmGraphBACnetTimeout.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphWaterLinesID" Then frmGraphWaterLinesID.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphWaterLinesOD" Then frmGraphWaterLinesOD.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphLeakDetector" Then frmGraphLeakDetector.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphHTS_CTS" Then frmGraphHTS_CTS.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_0" Then frmGraphAI_0.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_1" Then frmGraphAI_1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_2" Then frmGraphAI_2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_3" Then frmGraphAI_3.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_4" Then frmGraphAI_4.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphAI_5" Then frmGraphAI_5.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPWM_IN" Then frmGraphPWM_IN.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPWM1" Then frmGraphPWM1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPWM2" Then frmGraphPWM2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPWM3" Then frmGraphPWM3.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphPWM4" Then frmGraphPWM4.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphControlSignals" Then frmGraphControlSignals.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphOutputSignals" Then frmGraphOutputSignals.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphDigitalInputs" Then frmGraphDigitalInputs.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            If f1.Name = "frmGraphOperationMode" Then frmGraphOperationMode.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            ' frmPerformance gets both an UpdateForm call and a stamp on every pass, unlike the
            ' graph forms, whose UpdateForm waits for RefreshGraphs.
            If f1.Name = "frmPerformance" Then frmPerformance.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, vbGeneralDate)
            ' RefreshGraphs is tested once per child inside the loop and cleared only after it, so
            ' every open graph form is redrawn on the same pass.
            If RefreshGraphs Then
                If f1.Name = "frmGraphEEV" Then frmGraphEEV.UpdateForm()
                If f1.Name = "frmGraphEEV2" Then frmGraphEEV2.UpdateForm()
                If f1.Name = "frmGraphESX1" Then frmGraphESX1.UpdateForm()
                If f1.Name = "frmGraphESX2" Then frmGraphESX2.UpdateForm()
                If f1.Name = "frmGraphESX3" Then frmGraphESX3.UpdateForm()
                If f1.Name = "frmGraphESX4" Then frmGraphESX4.UpdateForm()
                If f1.Name = "frmGraphVaporLines" Then frmGraphVaporLines.UpdateForm()
                If f1.Name = "frmGraphRefrigerationStage1" Then frmGraphRefrigerationStage1.UpdateForm()
                If f1.Name = "frmGraphRefrigerationStage2" Then frmGraphRefrigerationStage2.UpdateForm()
                If f1.Name = "frmGraphIndoorFan" Then frmGraphIndoorFan.UpdateForm()
                If f1.Name = "frmGraphOutdoorFan" Then frmGraphOutdoorFan.UpdateForm()
                If f1.Name = "frmGraphOutdoorTemp" Then frmGraphOutdoorTemp.UpdateForm()
                If f1.Name = "frmGraphIndoorFan" Then frmGraphIndoorFan.UpdateForm()
                If f1.Name = "frmGraphDischargeVsHotTank" Then frmGraphDischargeVsHotTank.UpdateForm()
                If f1.Name = "frmGraphPoolRoomTemperatureHumidity" Then frmGraphPoolRoomTemperatureHumidity.UpdateForm()
                If f1.Name = "frmGraphInputPower" Then frmGraphInputPower.UpdateForm()
                If f1.Name = "frmGraphBACnetTimeout" Then frmGraphBACnetTimeout.UpdateForm()
                If f1.Name = "frmGraphWaterLinesID" Then frmGraphWaterLinesID.UpdateForm()
                If f1.Name = "frmGraphWaterLinesOD" Then frmGraphWaterLinesOD.UpdateForm()
                If f1.Name = "frmGraphLeakDetector" Then frmGraphLeakDetector.UpdateForm()
                If f1.Name = "frmGraphHTS_CTS" Then frmGraphHTS_CTS.UpdateForm()
                If f1.Name = "frmGraphAI_0" Then frmGraphAI_0.UpdateForm()
                If f1.Name = "frmGraphAI_1" Then frmGraphAI_1.UpdateForm()
                If f1.Name = "frmGraphAI_2" Then frmGraphAI_2.UpdateForm()
                If f1.Name = "frmGraphAI_3" Then frmGraphAI_3.UpdateForm()
                If f1.Name = "frmGraphAI_4" Then frmGraphAI_4.UpdateForm()
                If f1.Name = "frmGraphAI_5" Then frmGraphAI_5.UpdateForm()
                If f1.Name = "frmGraphPWM_IN" Then frmGraphPWM_IN.UpdateForm()
                If f1.Name = "frmGraphPWM1" Then frmGraphPWM1.UpdateForm()
                If f1.Name = "frmGraphPWM2" Then frmGraphPWM2.UpdateForm()
                If f1.Name = "frmGraphPWM3" Then frmGraphPWM3.UpdateForm()
                If f1.Name = "frmGraphPWM4" Then frmGraphPWM4.UpdateForm()
                If f1.Name = "frmGraphControlSignals" Then frmGraphControlSignals.UpdateForm()
                If f1.Name = "frmGraphOutputSignals" Then frmGraphOutputSignals.UpdateForm()
                If f1.Name = "frmGraphDigitalInputs" Then frmGraphDigitalInputs.UpdateForm()
                If f1.Name = "frmGraphOperationMode" Then frmGraphOperationMode.UpdateForm()
            End If
        Next

        ' Clearing the flag after the loop limits graph redraws to one pass each time the flag is
        ' set, even when no graph form is open.
        RefreshGraphs = False

        xfirm = eepromparameters(126)
        ' Until the READY_FOR_PC_APP bit of obj(88).status is set, the File and Edit menus and the
        ' tool strip buttons stay disabled and the title carries the initializing notice. View,
        ' Graphs and Tools are enabled in the ready branch but not disabled in the waiting one, so
        ' once enabled they stay enabled.
        If CheckBit(obj(88).status, READY_FOR_PC_APP) = True Then
            ' PCAPP_Ready is appended to the window title below, so the title ends in a single
            ' space once the controller reports ready.
            PCAPP_Ready = " "
            FileToolStripMenuItem.Enabled = True
            EditToolStripMenuItem.Enabled = True
            ViewToolStripMenuItem.Enabled = True
            GraphsToolStripMenuItem.Enabled = True
            ToolsToolStripMenuItem.Enabled = True
            ManualOverrideButton.Enabled = True
            UnitsButton.Enabled = True
            UpdateParametersButton.Enabled = True
            DatalogRate.Enabled = True
            PrintPreviewToolStripButton.Enabled = True
            PrintToolStripButton.Enabled = True
            OpenToolStripButton.Enabled = True
            SaveToolStripButton.Enabled = True
        Else
            PCAPP_Ready = "        SYSTEM INITIALIZING - PLEASE WAIT..."
            FileToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            ManualOverrideButton.Enabled = False
            UnitsButton.Enabled = False
            UpdateParametersButton.Enabled = False
            DatalogRate.Enabled = False
            PrintPreviewToolStripButton.Enabled = False
            PrintToolStripButton.Enabled = False
            OpenToolStripButton.Enabled = False
            SaveToolStripButton.Enabled = False
        End If

        ' Parameter 126 holds the firmware version in hundredths: 342 becomes 3.42 in the title.
        ' The title is rebuilt with the current date and time on every call, so its clock advances
        ' at the rate UpdateForms is called.
        xfirms = FormatNumber(xfirm / 100, 2)
        Me.Text = originalme_text & "     Control Board Firmware V" & xfirms & "    " & FormatDateTime(Now, vbLongDate) & "  " & FormatDateTime(Now, vbLongTime) & PCAPP_Ready

        'Label for selftest
        If xfirm = 342 Then
            ' A firmware value of 342 also switches the title to the self test wording and shows
            ' the self test menu item; this method sets that item visible but never hides it.
            SelfTestToolStripMenuItem.Visible = True
            Me.Text = originalme_text & "     GEN2 Control Board SELF TEST V" & xfirms & "    " & FormatDateTime(Now, vbLongDate) & "  " & FormatDateTime(Now, vbLongTime) & PCAPP_Ready
        End If

        'change phase monitor display for timeout
        SS_PM_2 = False
        ' SS_PM_2 is cleared first and set only when the model is neither Wcom nor PC and
        ' obj(12).BoolValue is true, so it cannot keep a True from a previous pass.
        If Unit_Model <> EnumModels.Wcom And Unit_Model <> EnumModels.PC Then  'no 2nd ss_pm for commercial W or PC
            If obj(12).BoolValue Then SS_PM_2 = True
        End If

        'update the forms if necessary
        If OldParameterChanged = ParameterChanged Then
            ' Everything after this point runs only on a pass where ParameterChanged differs from
            ' OldParameterChanged. The copy is updated before decoding, so one change yields one
            ' decoding pass.
            Exit Sub
        Else
            OldParameterChanged = ParameterChanged
        End If
        ' These four assignments feed the checks at the top of later calls. A model change read
        ' here reaches the service menu, AT defrost and model-gated fault rows from the next call
        ' on.
        Unit_Model = eepromparameters(0)
        Unit_Size = eepromparameters(1)
        Unit_Function = eepromparameters(2)
        Unit_Refrigerant = eepromparameters(3)
        Dim dateWord = Str(eepromparameters(82))       'Get edit number
        ' Str puts a leading space before a non-negative number, so Mid(dateWord, 3, 2) takes the
        ' second and third digits. Example: parameter 83 = 7 and parameter 82 = 1234 give
        ' dateWord " 1234", Mid "23" and Right "34", so the label reads 7-23-34.
        SerNumLabel.Text = Trim(Str(eepromparameters(83))) & "-" & Mid(dateWord, 3, 2) & "-" & Strings.Right(dateWord, 2)    'Get serial number

        'Check Triple Functions or not
        If Unit_Model = EnumModels.ATF Or Unit_Model = EnumModels.TF_Series Then
            IsTripleFunction = True
        Else
            IsTripleFunction = False
        End If

        'Decode the Unit Model
        Select Case Unit_Model
            ' This Select has no Case Else. Models with no assignment here,
            ' ATA_W_Ext_Defrost_and_VF and W_ODC, and codes that match no case leave
            ' Model_Series_Text as it was. The size, function and refrigerant decodes below fall
            ' back to Unknown text instead.
            Case EnumModels.ATA_W_Ext_Vars
                Model_Series_Text = "ATA"

            Case EnumModels.ATF
                Model_Series_Text = "ATF"

            Case EnumModels.ATW_stage1_Only
                Model_Series_Text = "ATW"

            Case EnumModels.ATW_Stash
                Model_Series_Text = "Stash M1"

            Case EnumModels.ATW2
                Model_Series_Text = "ATW2"

            Case EnumModels.ATWC
                Model_Series_Text = "ATWC"

            Case EnumModels.APC_W_Variable_Fans
                Model_Series_Text = "APC"

            Case EnumModels.ATA_W_Ext_Defrost_and_VF

            Case EnumModels.WP
                Model_Series_Text = "WP"

            Case EnumModels.EMW
                Model_Series_Text = "EMW"

            Case EnumModels.EMWT
                Model_Series_Text = "EMWT"

            Case EnumModels.EMWT2
                Model_Series_Text = "EMWT"

            Case EnumModels.PC
                Model_Series_Text = "PC"

            Case EnumModels.R_Series
                Model_Series_Text = "R(H)"

            Case EnumModels.RS_Series
                Model_Series_Text = "RS"

            Case EnumModels.TF_Series
                Model_Series_Text = "TF"

            Case EnumModels.W_ODC
                'Unknown if this model was made
            Case EnumModels.W_Series
                Model_Series_Text = "W"

            Case EnumModels.WC_Series
                Model_Series_Text = "Cascade Series: WC"

            Case EnumModels.WH
                Model_Series_Text = "WH"

            Case EnumModels.Wcom
                ' Wcom takes its series text from the refrigerant: R134A or R513A gives the WH
                ' wording, and any other refrigerant gives the W wording. It reads parameter 3
                ' directly, the same value just stored in Unit_Refrigerant.
                If eepromparameters(3) = EnumRefrigerant.R134A Or eepromparameters(3) = EnumRefrigerant.R513A Then
                    Model_Series_Text = "Commercial Series: WH"
                Else
                    Model_Series_Text = "Commercial Series: W"
                End If
            Case EnumModels.AT2
                Model_Series_Text = "Legacy Com Series: W"
        End Select

        'Decode the Unit Size
        Select Case Unit_Size
            Case EnumSize.S16
                Model_Size_Text = "16"

            Case EnumSize.S25
                Model_Size_Text = "25"

            Case EnumSize.S45
                Model_Size_Text = "45"

            Case EnumSize.S55
                Model_Size_Text = "55"

            Case EnumSize.S65
                Model_Size_Text = "65"

            Case EnumSize.S75
                Model_Size_Text = "75"

            Case EnumSize.S80
                Model_Size_Text = "80"

            Case EnumSize.S85
                Model_Size_Text = "85"

            Case EnumSize.S90
                Model_Size_Text = "90"

            Case EnumSize.S100
                Model_Size_Text = "100"

            Case EnumSize.S120
                Model_Size_Text = "120"

            Case EnumSize.S140
                Model_Size_Text = "140"

            Case EnumSize.S150
                Model_Size_Text = "150"

            Case EnumSize.S180
                Model_Size_Text = "180"

            Case EnumSize.S185
                Model_Size_Text = "185"

            Case EnumSize.S235
                Model_Size_Text = "235"

            Case EnumSize.S240
                Model_Size_Text = "240"

            Case EnumSize.S300
                Model_Size_Text = "300"
            Case EnumSize.S400
                Model_Size_Text = "400"
            Case EnumSize.S500
                Model_Size_Text = "500"
            Case EnumSize.S600
                Model_Size_Text = "600"
            Case EnumSize.S800
                Model_Size_Text = "800"
            Case EnumSize.S900
                Model_Size_Text = "900"
            Case EnumSize.S1000
                Model_Size_Text = "1000"
            ' Any size code without its own case shows Unknown Size rather than a number.
            Case Else
                Model_Size_Text = "Unknown Size"
        End Select

        'Decode the Function
        Select Case eepromparameters(2)
            Case EnumFunction.H_Only     'H Only
                ' For H_Only, PC and APC units get a -T suffix, and obj(13).BoolValue adds the
                ' with- or without-ODC note. Every other model gets -H. W_ODC uses the same
                ' obj(13) test with an -X suffix.
                If Unit_Model = EnumModels.PC Or Unit_Model = EnumModels.APC_W_Variable_Fans Then
                    If obj(13).BoolValue Then 'Round ODC
                        Model_Function_Text = "-T (W ODC)"
                    Else
                        Model_Function_Text = "-T (W/O ODC)"
                    End If
                Else
                    Model_Function_Text = "-H"
                End If
            Case EnumFunction.H_W
                Model_Function_Text = "-HW"
            Case EnumFunction.H_AC
                Model_Function_Text = "-HAC"
            Case EnumFunction.H_AC_W
                Model_Function_Text = "-HACW"
            Case EnumFunction.AC
                Model_Function_Text = "-AC"
            Case EnumFunction.W_ODC    'W ODC
                If obj(13).BoolValue Then 'Round ODC
                    Model_Function_Text = "-X (W ODC)"
                Else
                    Model_Function_Text = "-X (W/O ODC)"
                End If
            Case EnumFunction.H_S_CW
                Model_Function_Text = "-HSCW"    'H/spa/chilled water
            Case Else
                Model_Function_Text = "Unknown Function"
        End Select

        'Decode the Refrigerant
        Select Case eepromparameters(3)
            Case EnumRefrigerant.R410A
                Refrigerant_Text = "R410a"

            Case EnumRefrigerant.R407C      'Unknown - no longer made?
                Refrigerant_Text = "R407c"  'Unknown - no longer made?

            Case EnumRefrigerant.R404A      'Unknown - no longer made?
                Refrigerant_Text = "R404a"  'Unknown - no longer made?

            Case EnumRefrigerant.R134A
                Refrigerant_Text = "R134a"

            Case EnumRefrigerant.R22        'Unknown - no longer made?
                Refrigerant_Text = "R22"    'Unknown - no longer made?

            Case EnumRefrigerant.R410A_R134A_Mix
                Refrigerant_Text = "Stage1 R410a / Stage2 R134a"

            Case EnumRefrigerant.R454B
                Refrigerant_Text = "R454b"

            Case EnumRefrigerant.R513A
                Refrigerant_Text = "R513a"

            Case EnumRefrigerant.R454B_R513A_Mix
                Refrigerant_Text = "Stage1 R454b / Stage2 R513a"

            Case Else
                Refrigerant_Text = "Unknown"
        End Select

        'Label appropriately for single or dual stage
        If Unit_Model = EnumModels.Wcom Or Unit_Model = EnumModels.AT2 Or Unit_Model = EnumModels.ATW2 Then    'Dual-stage allowed?
            ' This stage menu check includes AT2, which the service menu check at the top does
            ' not. It runs only on decoding passes, while that one runs on every call.
            Stage1EnableDisableToolStripMenuItem.Text = "Stage 1 Enable/Disable"
            If IsTwoStage() Then
                Stage2EnableDisableToolStripMenuItem.Visible = True
            Else
                Stage2EnableDisableToolStripMenuItem.Visible = False
            End If
        Else
            Stage1EnableDisableToolStripMenuItem.Text = "System Enable/Disable"
            Stage2EnableDisableToolStripMenuItem.Visible = False      'No second stage created
        End If

        'Check AT Models
        If eepromparameters(0) = EnumModels.ATA_W_Ext_Vars Or eepromparameters(0) = EnumModels.ATW_Stash Or eepromparameters(0) = EnumModels.ATF _
                 Or eepromparameters(0) = EnumModels.ATW_stage1_Only Or eepromparameters(0) = EnumModels.ATW2 Or eepromparameters(0) = EnumModels.ATWC Then
            ' AT_Model is true for the six AT model codes listed. The AT defrost check at the top
            ' and the outdoor fan menu below both test it.
            AT_Model = True
        Else
            AT_Model = False
        End If

        'Set up the menus
        If AT_Model Then
            ' The outdoor fan graph is offered for AT models, and for PC only while
            ' obj(14).BoolValue is true. This runs only on decoding passes, so a later change in
            ' obj(14) does not update the menu until parameters change again.
            OutdoorFanGraphToolStripMenuItem.Visible = True     'make the outdoor fans available for an AT
        ElseIf eepromparameters(0) = EnumModels.PC And obj(14).BoolValue Then
            OutdoorFanGraphToolStripMenuItem.Visible = True     'if its a PC and EV1 is on (not OFF) then open it
        Else
            OutdoorFanGraphToolStripMenuItem.Visible = False    'dont want to see the outdoor fan graph
        End If

        ' The menu is shown when parameter 9 bit 2 is set and hidden when it is clear; the same
        ' bit enables the HTS fault row on the alarm form.
        If CheckBitParameter(9, 2) Then 'DO NOT DISPLAY ODCTS
            OutdoorTemperatureGraphToolStripMenuItem.Visible = True
        Else
            OutdoorTemperatureGraphToolStripMenuItem.Visible = False
        End If

        If Unit_Model = EnumModels.ATA_W_Ext_Vars Or Unit_Model = EnumModels.R_Series _
                Or Unit_Model = EnumModels.RS_Series Or Unit_Function = EnumFunction.W_ODC Then
            ' The discharge versus hot tank graph and its separator are hidden for ATA, R and RS
            ' models and for any unit whose function is W_ODC. The graph's text is set in the next
            ' block whether or not it is visible.
            DischargeVsHotTankToolStripMenuItem.Visible = False
            ToolStripSeparator11.Visible = False
        Else
            DischargeVsHotTankToolStripMenuItem.Visible = True
            ToolStripSeparator11.Visible = True
        End If

        If Unit_Model = EnumModels.PC Or Unit_Model = EnumModels.APC_W_Variable_Fans Then
            ' PC and APC rename the graph and setpoint menus for pool use and swap the HTS/CTS and
            ' water lines graphs for the pool room graph. WP keeps the standard menus but uses the
            ' pool graph title.
            DischargeVsHotTankToolStripMenuItem.Text = "Pool Water Temperature / Discharge Pressure Graph"
            SetpointsToolStripMenuItem.Text = "Pool Water Setpoints"
            HTSCTSGraphToolStripMenuItem.Visible = False
            PoolRoomTemperatureHumidityGraphToolStripMenuItem.Visible = True
            WaterLinesGraphToolStripMenuItem.Visible = False
        Else
            If Unit_Model = EnumModels.WP Then        'Graph without changing pump control
                DischargeVsHotTankToolStripMenuItem.Text = "Pool Water Temperature / Discharge Pressure Graph"
            Else
                DischargeVsHotTankToolStripMenuItem.Text = "Discharge Pressure Vs Hot Tank Graph"
            End If
            PoolRoomTemperatureHumidityGraphToolStripMenuItem.Visible = False
            WaterLinesGraphToolStripMenuItem.Visible = True
            SetpointsToolStripMenuItem.Text = "Setpoint Control"
            ' For models other than PC and APC, the HTS/CTS graph menu follows parameter 6 bit 1.
            If CheckBitParameter(6, 1) Then
                HTSCTSGraphToolStripMenuItem.Visible = True
            Else
                HTSCTSGraphToolStripMenuItem.Visible = False
            End If
        End If

        If eepromparameters(11) = 2 Then        'Show menu if hyd control is from setpoints
            ' The Setpoints menu needs hydronic control from setpoints, meaning parameter 11
            ' equals 2, and a function other than W_ODC. Every path that hides the menu also hides
            ' frmSetpointControl, so an open setpoint window does not stay open without its menu.
            If Unit_Function = EnumFunction.W_ODC Then      'W-ODC has no need for Setpoints menu
                SetpointsToolStripMenuItem.Visible = False
                frmSetpointControl.Hide()
            Else
                SetpointsToolStripMenuItem.Visible = True
            End If
        Else
            SetpointsToolStripMenuItem.Visible = False    'No setpoint menu
            frmSetpointControl.Hide()
        End If

        ' Show the pool room control menu?
        If eepromparameters(10) = 2 Then
            ' Parameter 10 equal to 2, the value labelled MODBUS room control above, makes the
            ' pool room control menu available. Any other value also hides the form.
            PoolRoomControlToolStripMenuItem.Visible = True
        Else
            PoolRoomControlToolStripMenuItem.Visible = False    'No ambient temp control
            frmPoolRoomControl.Hide()
        End If

        'Show the defrost history menu?
        If Unit_Model = EnumModels.ATA_W_Ext_Vars Or Unit_Model = EnumModels.ATW_Stash Or Unit_Model = EnumModels.ATF Or Unit_Model = EnumModels.ATW_stage1_Only Or Unit_Model = EnumModels.ATW2 Or Unit_Model = EnumModels.ATWC Then
            ' Defrost history uses the same six AT model codes as AT_Model but tests Unit_Model
            ' directly.
            DefrostHistoryToolStripMenuItem.Visible = True
        Else
            DefrostHistoryToolStripMenuItem.Visible = False
            frmDefrostHistory.Hide()
        End If

        'Show the cascade operation setup menu only for size>=16
        Select Case eepromparameters(0)
            Case EnumModels.Wcom
                ' Unit_Size >= 16 compares the raw size code from parameter 1 with the number 16,
                ' not with an EnumSize member.
                If Unit_Size >= 16 Then
                    CommercialWOperationToolStripMenuItem.Visible = True
                Else
                    CommercialWOperationToolStripMenuItem.Visible = False
                End If
            Case Else
                CommercialWOperationToolStripMenuItem.Visible = False
        End Select

        'hide the cascade operations for all series except ATWC
        If Unit_Model = EnumModels.ATWC Then
            ATWCOperationToolStripMenuItem.Visible = True
        Else
            ATWCOperationToolStripMenuItem.Visible = False
        End If

        'Hide the set stage 2 delay for single stage
        Select Case eepromparameters(0)
            ' Case WC_Series To Wcom is a range over the numeric enum values, so any model code
            ' between those two also hides the Stage 2 delay menu. That branch leaves
            ' ToolStripSeparator17 as it was.
            Case EnumModels.WC_Series To EnumModels.Wcom
                SetStage2DelayToolStripMenuItem.Visible = False
            Case Else
                If IsTwoStage() Then 'Dual-stage allowed?
                    SetStage2DelayToolStripMenuItem.Visible = True
                    ToolStripSeparator17.Visible = True
                Else
                    SetStage2DelayToolStripMenuItem.Visible = False
                    ToolStripSeparator17.Visible = False
                End If
        End Select

        'If second stage exists label refrigeration graph for stage 1
        If Unit_Model = EnumModels.Wcom And IsTwoStage() Or Unit_Model = EnumModels.WC_Series Or Unit_Model = EnumModels.ATW2 Or Unit_Model = EnumModels.ATWC Then    'Dual-stage active?
            ' This uses the same And/Or grouping as the Stage 2 fault rows. The Stage 2
            ' refrigeration graph is offered for a two-stage Wcom, WC_Series, ATW2 or ATWC, and
            ' only then does the Stage 1 graph text gain STAGE 1.
            RefrigerationPresTemp2GraphToolStripMenuItem.Visible = True
            RefrigerationPresTemp1GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs (STAGE 1)"
        Else
            RefrigerationPresTemp2GraphToolStripMenuItem.Visible = False
            RefrigerationPresTemp1GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs"
        End If


        'hide the indoor fan control if not used
        Select Case Unit_Model
            ' Both cases set the same three items. This model list adds ATW_Stash to those that
            ' get the indoor fan fault row on the alarm form. Models in neither case lose the
            ' indoor fan menu, the auxiliary delays menu and their separator.
            Case EnumModels.ATA_W_Ext_Vars, EnumModels.ATF, EnumModels.ATW_Stash, EnumModels.APC_W_Variable_Fans   'residential and com series
                IndoorFanToolStripMenuItem.Visible = True
                SetAuxiliaryDelaysToolStripMenuItem.Visible = True
                ToolStripSeparator1.Visible = True
            Case EnumModels.PC, EnumModels.R_Series, EnumModels.RS_Series, EnumModels.TF_Series
                IndoorFanToolStripMenuItem.Visible = True
                SetAuxiliaryDelaysToolStripMenuItem.Visible = True
                ToolStripSeparator1.Visible = True
            Case Else
                IndoorFanToolStripMenuItem.Visible = False      'only commercial and R series have variable fan control
                SetAuxiliaryDelaysToolStripMenuItem.Visible = False
                ToolStripSeparator1.Visible = False
        End Select

        'Hide the water lines menu where not used
        Select Case eepromparameters(0)
            Case EnumModels.ATA_W_Ext_Vars, EnumModels.PC
                Water_LinesToolStripMenuItem.Visible = False
            Case Else
                Water_LinesToolStripMenuItem.Visible = True
        End Select

        'Check if the Leco Detectors are enabled
        If CheckBitParameter(195, 6) Then
            ' Parameter 195 bit 6 also shows the leak detector group and the R454b detector fault
            ' row. The graph menu follows them only on a decoding pass.
            LeakDetectorGraphToolStripMenuItem.Visible = True
        Else
            LeakDetectorGraphToolStripMenuItem.Visible = False
        End If

        'Determine which control menu to open
        Select Case eepromparameters(0)
            Case EnumModels.ATA_W_Ext_Vars, EnumModels.ATW_Stash, EnumModels.R_Series, EnumModels.RS_Series
                AirControlGroup.Visible = True
                HydControlGroup.Visible = False

            'AIR/HYD control models checks the air control for MODBUS/ROOM control
            Case EnumModels.ATF, EnumModels.PC, EnumModels.TF_Series, EnumModels.W_ODC
                ' For ATF, PC, TF_Series and W_ODC, the hydronic group joins the air group
                ' whenever parameter 10 is not 0. APC_W_Variable_Fans, ATA_W_Ext_Defrost_and_VF
                ' and any model code outside these cases change neither group.
                If eepromparameters(10) = 0 Then
                    AirControlGroup.Visible = True
                    HydControlGroup.Visible = False
                Else
                    AirControlGroup.Visible = True
                    HydControlGroup.Visible = True
                End If

            Case EnumModels.ATW_stage1_Only, EnumModels.ATW2, EnumModels.ATWC, EnumModels.WP, EnumModels.EMW, EnumModels.EMWT, EnumModels.EMWT2, EnumModels.W_Series, EnumModels.WC_Series, EnumModels.WH, EnumModels.Wcom, EnumModels.AT2
                AirControlGroup.Visible = False
                HydControlGroup.Visible = True
            Case EnumModels.APC_W_Variable_Fans, EnumModels.ATA_W_Ext_Defrost_and_VF
                'unknown control at this time
        End Select

        'Autosave the desired graphing rate in manual (30s, 1min, 2min, 5min ,10min, 30min or 1hr graphs)
        ' Showing the board's rate must not write it back (a reply may come before the user's write).
        DatalogRateInit = True
        ' Parameter 201 maps to the DatalogRate list index in ascending order: 5 gives index 0,
        ' 120 gives index 5, and 3600 gives index 10.
        Select Case eepromparameters(201)
            Case 5
                DatalogRate.SelectedIndex = 0
            Case 10
                DatalogRate.SelectedIndex = 1
            Case 15
                DatalogRate.SelectedIndex = 2
            Case 30
                DatalogRate.SelectedIndex = 3
            Case 60
                DatalogRate.SelectedIndex = 4
            Case 120
                DatalogRate.SelectedIndex = 5
            Case 300
                DatalogRate.SelectedIndex = 6
            Case 600
                DatalogRate.SelectedIndex = 7
            Case 900
                DatalogRate.SelectedIndex = 8
            Case 1800
                DatalogRate.SelectedIndex = 9
            Case 3600
                DatalogRate.SelectedIndex = 10
            Case Else
                If eepromparameters(201) < 65000 Then
                    ' Any other value below 65000 selects index 5, writes 120 back through
                    ' ChangeParameterValue and requests a fresh read; for example, 45 is replaced
                    ' by 120. Values of 65000 and above leave both the selection and the parameter
                    ' unchanged.
                    DatalogRate.SelectedIndex = 5
                    ChangeParameterValue(201, 120)
                    SendReadParameters()
                End If
        End Select
        ' The guard swallows only a change made just above (none fires when the index is unchanged),
        ' so the user's next choice is written.
        DatalogRateInit = False
    End Sub

End Class
