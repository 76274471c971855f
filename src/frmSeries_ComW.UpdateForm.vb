' Refreshes the two-stage monitoring form from the shared controller state: the obj() point table,
' SysTimers, eepromparameters and the bits read through CheckBitParameter. UpdateForm works in
' three phases in a fixed order. First it writes live readings and colours. Next comes a cascade
' of status checks, where each later check overwrites the group titles and mode label set by
' earlier ones. Last, a layout pass sets form size, control parents, positions and visibility, and
' it runs only when ParameterChanged differs from the copy kept in OldParameterChanged. Some
' branches read control state that a later part of the method writes, such as A_HPS1.Checked and
' HPS1.Text, so they act on the values left by the previous call.
Imports System.Windows.Forms.DataVisualization.Charting

Imports ALLETO.Module2
Imports ALLETO.Gen2_Objects
Imports System.Threading
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole display in one pass and returns nothing; its only outputs are control
    ''' properties, the flash flags, Stage1Started and Stage2Started, OldParameterChanged, the
    ''' ReadyForService flags and, in one case, a parameter write. Because the controls keep their
    ''' state between calls, any branch that assigns nothing leaves the previous text, colour or
    ''' image on screen.
    ''' </summary>
    Public Sub UpdateForm()
        ' The pressure locals hold whole-number copies that are used only for the colour bands.
        ' The text boxes are filled straight from obj() further down, so rounding here never
        ' reaches the displayed figures.
        Dim lowPressure1 As Integer
        Dim lowPressure2 As Integer
        Dim highPressure1 As UShort
        Dim highPressure2 As UShort
        Dim FSP As Object
        Dim CR As Decimal
        Dim auxOnlyTemp As Int16

        ' When HP_ID still shows its "HP#" text, its fore colour is set to the standard control
        ' background colour, so the text blends in; any other text is drawn in sea green.
        If HP_ID.Text = "HP#" Then
            HP_ID.ForeColor = SystemColors.Control
        Else
            HP_ID.ForeColor = Color.LightSeaGreen
        End If

        ' Only model 4 shows the Modbus group, always at the same fixed point. For every other
        ' model it is hidden, and the images and label inside it are not touched.
        If Unit_Model = 4 Then

            ModbusGroup.Location = New Point(354, 4)
            ModbusGroup.Visible = True

            ' The three LED images are taken from the matching controls on frmAlarms, so this
            ' panel shows whatever those LEDs were last set to, and it does not work out any fault
            ' state itself.
            MODBUS_FaultLED.Image = frmAlarms.MODBUS_FaultLED.Image
            LocalEEVBoard_FaultLED.Image = frmAlarms.LocalEEVBoard_FaultLED.Image
            RemoteEEVBoard_FaultLED.Image = frmAlarms.RemoteEEVBoard_FaultLED.Image

            ' The label reads "DISABLED !!!" in red whenever parameter bit (7, 6) is clear, and
            ' "Main Comms" in purple when it is set.
            If CheckBitParameter(7, 6) = False Then
                ModbusCommsLabel.Text = "DISABLED !!!"
                ModbusCommsLabel.ForeColor = Color.Red
            Else
                ModbusCommsLabel.Text = "Main Comms"
                ModbusCommsLabel.ForeColor = Color.Purple
            End If

        Else

            ModbusGroup.Visible = False

        End If

        'SC TIMERS
        If SysTimers(STIMERS_E.SHORT_CYCLE_TIMER1) = 0 Then
            ' Timer 1 is written before the delay check below, so its countdown keeps moving even
            ' while object updates are held back. The full timer block near the end writes it
            ' again, together with its flashing state.
            SC_Timer1.Text = "0:00"
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(STIMERS_E.SHORT_CYCLE_TIMER1))
        End If


        ' While DelayObjectUpdateFlag is set, everything below is skipped, including the status
        ' cascade and the layout pass. The controls then keep the values from the last complete
        ' refresh.
        If DelayObjectUpdateFlag = True Then
            Exit Sub
        End If

        ' Both current readings are shown to one decimal on every call, whether the stage is
        ' running or not. Only the flashing below depends on obj(17) and obj(18).
        S1amps.Text = FormatNumber(obj(56).SingleValue, 1)
        S2amps.Text = FormatNumber(obj(57).SingleValue, 1)

        ' While obj(17) is set and obj(56) reads under 0.5, the flash timer is started once;
        ' S1ampsFlashing records that, so the timer is only enabled on the change into this state.
        ' A reading of exactly 0.5 counts as normal. Every other case stops the timer and restores
        ' green on white, which replaces whatever colours were showing when it stopped.
        If obj(17).BoolValue Then

            If obj(56).SingleValue < 0.5 Then
                If S1ampsFlashing = False Then
                    S1ampsTimerFlash.Enabled = True
                    S1ampsFlashing = True
                End If
            Else
                S1amps.ForeColor = Color.Green
                S1amps.BackColor = Color.White
                S1ampsFlashing = False
                S1ampsTimerFlash.Enabled = False
            End If

        Else
            S1ampsFlashing = False
            S1ampsTimerFlash.Enabled = False
            S1amps.ForeColor = Color.Green
            S1amps.BackColor = Color.White
        End If

        ' Same rule for stage 2, using obj(18) as the condition, obj(57) as the reading and its
        ' own flag and timer. For example, 0.3 starts the flash and 4.2 shows steady green.
        If obj(18).BoolValue Then

            If obj(57).SingleValue < 0.5 Then
                If S2ampsFlashing = False Then
                    S2ampsTimerFlash.Enabled = True
                    S2ampsFlashing = True
                End If
            Else
                S2amps.ForeColor = Color.Green
                S2amps.BackColor = Color.White
                S2ampsFlashing = False
                S2ampsTimerFlash.Enabled = False
            End If

        Else
            S2ampsFlashing = False
            S2ampsTimerFlash.Enabled = False
            S2amps.ForeColor = Color.Green
            S2amps.BackColor = Color.White
        End If

        ' Each stage's difference is high side minus low side, rounded to a whole number. For
        ' example, obj(52) = 250.4 and obj(51) = 100.2 give "150". A negative result is shown as
        ' it is.
        dP1.Text = FormatNumber(obj(52).SingleValue - obj(51).SingleValue, 0)
        dP2.Text = FormatNumber(obj(54).SingleValue - obj(53).SingleValue, 0)

        ' obj(5) picks which temperature feeds each difference, and the same flag later drives the
        ' COOL/HEAT toggle. obj(68) carries two readings: SingleValue also fills EvaporatingTemp1
        ' and setpoint fills CondensingTemp1, and obj(69) does the same for stage 2. For example,
        ' with model 4 and obj(5) set, obj(41) = 55 and obj(68) = 40 give EVAP_DELTA1 "15.0".
        If Unit_Model = 4 Or Unit_Model = 5 Then
            'Water-to-Air Units with EEV
            If obj(5).BoolValue Then

                EVAP_DELTA1.Text = FormatNumber((obj(41).SingleValue - obj(68).SingleValue), 1)
                EVAP_DELTA2.Text = FormatNumber((obj(41).SingleValue - obj(69).SingleValue), 1)
                COND_APP1.Text = FormatNumber((obj(39).SingleValue - obj(68).setpoint), 1)
                COND_APP2.Text = FormatNumber((obj(39).SingleValue - obj(69).setpoint), 1)

            Else

                ' With obj(5) clear, the condenser figure flips its operands to setpoint minus
                ' obj(42). A condensing value of 105 against obj(42) = 95 shows "10.0".
                EVAP_DELTA1.Text = FormatNumber((obj(39).SingleValue - obj(68).SingleValue), 1)
                EVAP_DELTA2.Text = FormatNumber((obj(39).SingleValue - obj(69).SingleValue), 1)
                COND_APP1.Text = FormatNumber((obj(68).setpoint - obj(42).SingleValue), 1)
                COND_APP2.Text = FormatNumber((obj(69).setpoint - obj(42).SingleValue), 1)

            End If
        Else

            If obj(5).BoolValue Then

                EVAP_DELTA1.Text = FormatNumber((obj(41).SingleValue - obj(68).SingleValue), 1)
                EVAP_DELTA2.Text = FormatNumber((obj(41).SingleValue - obj(69).SingleValue), 1)

                ' For models other than 4 and 5 with obj(5) set, the condenser figure is measured
                ' against obj(44) instead of obj(39).
                COND_APP1.Text = FormatNumber(obj(68).setpoint - obj(44).SingleValue, 1)
                COND_APP2.Text = FormatNumber(obj(69).setpoint - obj(44).SingleValue, 1)

            Else

                EVAP_DELTA1.Text = FormatNumber((obj(43).SingleValue - obj(68).SingleValue), 1)
                ' Only model 18 builds the stage-2 evaporator figure from stage 1's condensing
                ' value, obj(68).setpoint, minus stage 2's evaporating value. All other models
                ' subtract from obj(43) for both stages.
                If Unit_Model = 18 Then
                    EVAP_DELTA2.Text = FormatNumber((obj(68).setpoint - obj(69).SingleValue), 1)
                Else
                    EVAP_DELTA2.Text = FormatNumber((obj(43).SingleValue - obj(69).SingleValue), 1)
                End If

                COND_APP1.Text = FormatNumber((obj(68).setpoint - obj(42).SingleValue), 1)
                COND_APP2.Text = FormatNumber((obj(69).setpoint - obj(42).SingleValue), 1)
            End If

        End If

        ' obj(15) disables both compressor groups at once. Otherwise the group title shows the
        ' start sequence while the STAGE1_STARTING bit is set in obj(17).status, and a plain title
        ' when it is not.
        If obj(15).BoolValue = True Then
            Compressor1Group.Text = "Compressor Control - DISABLED"
            Compressor1Group.Enabled = False
        Else
            'When coming out of DI restart mode or power up waiting for EEV's or water valve
            If CheckBit(obj(17).status, STAGE1_STARTING) Then
                ' While WATER_VALVE_DELAY_TIMER is above zero, the title carries its countdown; at
                ' zero the title switches to the generic starting message until the starting bit
                ' clears.
                If SysTimers(STIMERS_E.WATER_VALVE_DELAY_TIMER) > 0 Then
                    Compressor1Group.Text = "Stage1 - Waiting for Water Valves: " + TimeToStrMins(SysTimers(STIMERS_E.WATER_VALVE_DELAY_TIMER))
                Else
                    Compressor1Group.Text = "Stage1 Starting - Please wait..."
                End If
                Compressor1Group.Enabled = True
            Else
                Compressor1Group.Text = "Compressor Control"
                Compressor1Group.Enabled = True
            End If
        End If

        If obj(15).BoolValue = True Then
            Compressor2Group.Text = "Compressor Control - DISABLED"
            Compressor2Group.Enabled = False
        Else
            'When coming out of DI restart mode or power up waiting for EEV's or water valve
            If CheckBit(obj(18).status, STAGE2_STARTING) Then
                If SysTimers(STIMERS_E.WATER_VALVE_DELAY_TIMER) > 0 Then
                    ' Stage 2 uses the same water-valve delay timer as stage 1. Only the wording
                    ' changes for models 4 and 5.
                    If Unit_Model = 4 Or Unit_Model = 5 Then
                        Compressor2Group.Text = "Stage2 - Waiting for EEVs: " + TimeToStrMins(SysTimers(STIMERS_E.WATER_VALVE_DELAY_TIMER))
                    Else
                        Compressor2Group.Text = "Stage2 - Waiting for Water Valves: " + TimeToStrMins(SysTimers(STIMERS_E.WATER_VALVE_DELAY_TIMER))
                    End If
                Else
                    Compressor2Group.Text = "Stage2 Starting - Please wait..."
                End If
                Compressor2Group.Enabled = True
            Else
                Compressor2Group.Text = "Compressor Control"
                Compressor2Group.Enabled = True
            End If
        End If

        ' These mirror obj(7) and obj(8), but the manual-menu block near the end sets
        ' T_Y1A.Checked and T_Y2A.Checked again from IsOutOfService. That later value is the one
        ' that stays.
        If obj(7).BoolValue Then
            T_Y1A.Checked = True
        Else
            T_Y1A.Checked = False
        End If

        If obj(8).BoolValue Then
            T_Y2A.Checked = True
        Else
            T_Y2A.Checked = False
        End If

        ' lowPressure1 and lowPressure2 take the stage low-side readings (obj 51 and 53), and
        ' highPressure1 and highPressure2 the high-side readings (obj 52 and 54). Conversion rounds
        ' to a whole number; the high-side values are UShort, so a negative or over-65535 high-side
        ' reading raises OverflowException.
        lowPressure1 = obj(51).SingleValue
        lowPressure2 = obj(53).SingleValue
        highPressure1 = obj(52).SingleValue
        highPressure2 = obj(54).SingleValue

        ' obj(5) picks the threshold parameters for the colour bands. The cooling branch uses
        ' eepromparameters(56) as the low-side reference and (64) as the high-side one; the
        ' heating branch uses (55) for the low side, except for stage 2 on models 18 and 5.
        If obj(5).BoolValue = True Then

            T_O.Checked = True
            T_O.ForeColor = Color.Blue
            T_O.Text = "COOL"

            'Adjust Alarm Relative to TES1
            If lowPressure1 < (eepromparameters(56) + 3) Then
                LPS1.BackColor = Color.SteelBlue
            Else
                If lowPressure1 < (eepromparameters(56) + 6) Then
                    LPS1.BackColor = Color.SkyBlue
                Else
                    LPS1.BackColor = Color.White
                End If
            End If

            ' The high-side band works below the limit. With eepromparameters(64) = 400, a reading
            ' of 395 is red, 380 is DarkSalmon and 375 or less is white, since both tests use
            ' strictly greater-than.
            If highPressure1 > (eepromparameters(64) - 10) Then
                HPS1.BackColor = Color.Red
            Else
                If highPressure1 > (eepromparameters(64) - 25) Then
                    HPS1.BackColor = Color.DarkSalmon
                Else
                    HPS1.BackColor = Color.White
                End If
            End If

            ' display Slave status
            'Adjust Alarm Relative to TES1
            If lowPressure2 < (eepromparameters(56) + 3) Then
                LPS2.BackColor = Color.SteelBlue
            Else
                If lowPressure2 < (eepromparameters(56) + 6) Then
                    LPS2.BackColor = Color.SkyBlue
                Else
                    LPS2.BackColor = Color.White
                End If
            End If

            If highPressure2 > (eepromparameters(64) - 10) Then
                HPS2.BackColor = Color.Red
            Else
                If highPressure2 > (eepromparameters(64) - 25) Then
                    HPS2.BackColor = Color.DarkSalmon
                Else
                    HPS2.BackColor = Color.White
                End If
            End If

        Else

            'HEAT MODE
            T_O.Checked = False
            ' Heat mode shows a red "HEAT" toggle and measures the stage-1 low side against
            ' eepromparameters(55) instead of (56).
            T_O.ForeColor = Color.Red
            T_O.Text = "HEAT"

            'Adjust Alarm Relative to TES1
            If lowPressure1 < (eepromparameters(55) + 3) Then
                LPS1.BackColor = Color.SteelBlue
            Else
                If lowPressure1 < (eepromparameters(55) + 6) Then
                    LPS1.BackColor = Color.SkyBlue
                Else
                    LPS1.BackColor = Color.White
                End If
            End If

            If highPressure1 > (eepromparameters(64) - 10) Then
                HPS1.BackColor = Color.Red
            Else
                If highPressure1 > (eepromparameters(64) - 25) Then
                    HPS1.BackColor = Color.DarkSalmon
                Else
                    HPS1.BackColor = Color.White
                End If
            End If

            ' display Slave status
            'Adjust Alarm Relative to TES1
            If Unit_Model = 18 Or Unit_Model = 5 Then

                ' For models 18 and 5, stage 2 keeps the cooling low reference (56) even in heat
                ' mode and uses its own high limit (65). Every other model colours stage 2 exactly
                ' like stage 1 in heat mode.
                If lowPressure2 < (eepromparameters(56) + 3) Then
                    LPS2.BackColor = Color.SteelBlue
                Else
                    If lowPressure2 < (eepromparameters(56) + 6) Then
                        LPS2.BackColor = Color.SkyBlue
                    Else
                        LPS2.BackColor = Color.White
                    End If
                End If

                If highPressure2 > (eepromparameters(65) - 10) Then
                    HPS2.BackColor = Color.Red
                Else
                    If highPressure2 > (eepromparameters(65) - 25) Then
                        HPS2.BackColor = Color.DarkSalmon
                    Else
                        HPS2.BackColor = Color.White
                    End If
                End If

            Else

                If lowPressure2 < (eepromparameters(55) + 3) Then
                    LPS2.BackColor = Color.SteelBlue
                Else
                    If lowPressure2 < (eepromparameters(55) + 6) Then
                        LPS2.BackColor = Color.SkyBlue
                    Else
                        LPS2.BackColor = Color.White
                    End If
                End If

                If highPressure2 > (eepromparameters(64) - 10) Then
                    HPS2.BackColor = Color.Red
                Else
                    If highPressure2 > (eepromparameters(64) - 25) Then
                        HPS2.BackColor = Color.DarkSalmon
                    Else
                        HPS2.BackColor = Color.White
                    End If
                End If

            End If

        End If

        ' These defaults are restored on every call before the status cascade. Later blocks only
        ' overwrite them, so when no condition below matches, the title reads "SYSTEM MODE" in
        ' black.
        SystemModeGroup.Text = "SYSTEM MODE"
        OperatingModeLabel.ForeColor = Color.Black
        SystemModeGroup.ForeColor = Color.Black

        SH_Setpoint.BackColor = Color.White
        SH_SetpointCopy.BackColor = Color.White

        ' Models 18 and 5 choose between two pairs of circuit titles by eepromparameters(3); other
        ' models get plain stage titles. Later status checks may replace these titles in the same
        ' call.
        If Unit_Model = 18 Or Unit_Model = 5 Then
            'Warm Weather Heat Pump
            If eepromparameters(3) = 8 Then
                Stage1Group.Text = "STAGE1 - R454b"
                Stage2Group.Text = "STAGE2 - R513a"
            Else
                Stage1Group.Text = "STAGE1 - R410a"
                Stage2Group.Text = "STAGE2 - R134a"
            End If
        Else
            Stage1Group.Text = "STAGE1"
            Stage2Group.Text = "STAGE2"
        End If

        ' Defrost takes priority over the whole mode selection: the mode label, the LED and the
        ' defrost LED all show defrost, the force button is disabled, and the obj(84) select below
        ' is skipped.
        If AT_In_Defrost Then

            OperatingModeLabel.Text = "Defrost"
            OperatingModeLabel.ForeColor = Color.Goldenrod
            OperatingModeLED.Image = YelOn24.Image
            DefrostLed.Image = YelOn24.Image

            ForceDefrostButton.Enabled = False

        Else

            ' obj(88) values 1 and 8 are the defrost states labelled "Re-checking low in:" and
            ' "Disabled for:" further down. In those states the defrost LED is red and forcing is
            ' blocked. In any other state, forcing is allowed only while at least one stage
            ' output, obj(17) or obj(18), is on.
            If obj(88).IntValue = 8 Or obj(88).IntValue = 1 Then
                DefrostLed.Image = RedOn16.Image
                ForceDefrostButton.Enabled = False
            Else
                DefrostLed.Image = YelOff24.Image

                If (obj(17).BoolValue Or obj(18).BoolValue) Then
                    ForceDefrostButton.Enabled = True
                Else
                    ForceDefrostButton.Enabled = False
                End If

            End If

            ' Give Operation Mode and state LED
            ' Selection of Messages go here
            Select Case obj(84).IntValue

                ' obj(84) picks the mode text and LED. A value outside the six cases below leaves
                ' OperatingModeLabel and OperatingModeLED as the previous call set them, apart
                ' from the label colour, which was reset to black above.
                Case 11

                    ' The suspension checks read bits of obj(77). Because the second test is an
                    ' ElseIf, the indoor-too-hot bit wins when both bits are set.
                    If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                        Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                    ElseIf CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                        Stage2Group.Text = "S2-OUTDOOR LOOP TOO COLD"
                    End If

                    ' Parameter bit (6, 8) switches the off-state wording to the chiller text.
                    ' Without it, obj(33) picks between the amber auxiliary text and the plain
                    ' heating-off text.
                    If CheckBitParameter(6, 8) Then
                        'Chiller
                        OperatingModeLabel.Text = "Off (Chiller)"
                        OperatingModeLED.Image = BlueOff24.Image
                    Else
                        If obj(33).BoolValue Then
                            OperatingModeLabel.Text = "Auxiliary Hydronic Heat"
                            OperatingModeLabel.ForeColor = Color.DarkOrange
                            OperatingModeLED.Image = AmberOn24.Image
                        Else
                            OperatingModeLabel.Text = "Off (Heating)"
                            OperatingModeLED.Image = RedOff24.Image
                        End If
                    End If

                    ' In this off state the defrost group stays enabled, but forcing is blocked,
                    ' and the disabled-defrost marker is shown.
                    DefrostGroup.Enabled = True
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 12

                    ' The cooling-off state only checks the indoor-too-cold bit. It also disables
                    ' the whole defrost group, overriding the force-button decision made above.
                    OperatingModeLED.Image = BlueOff24.Image

                    If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                        Stage1Group.Text = "S1-INDOOR LOOP TOO COLD"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO COLD"
                    End If

                    OperatingModeLabel.Text = "Off (Cooling)"
                    OperatingModeLabel.ForeColor = Color.Black

                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                ' This mode repeats the heating suspension checks. It then chooses chiller,
                ' cascade-with-auxiliary or plain cascade wording by bit (6, 8) and obj(33), and
                ' leaves the force button as set above.
                Case 26

                    'v2.18 - Added Check of System Status for OFF due to SC stages
                    If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                        Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                    ElseIf CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                        Stage2Group.Text = "S2-OUTDOOR LOOP TOO COLD"
                    End If

                    If CheckBitParameter(6, 8) Then
                        'Chiller
                        OperatingModeLabel.Text = "Chiller Mode"
                        OperatingModeLabel.ForeColor = Color.Blue
                        OperatingModeLED.Image = BlueOn24.Image
                    Else
                        If obj(33).BoolValue Then
                            OperatingModeLabel.Text = "Cascade Heating / Auxiliary"
                            OperatingModeLabel.ForeColor = Color.DarkOrange
                            OperatingModeLED.Image = AmberOn24.Image
                        Else
                            OperatingModeLabel.Text = "Cascade Heating"
                            OperatingModeLabel.ForeColor = Color.Teal
                            OperatingModeLED.Image = GrnOn24.Image
                        End If

                    End If

                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False

                ' For model 5 the heating text uses its own wording, both with and without the
                ' auxiliary output obj(33). All other models share the hydronic wording.
                Case 2
                    'Heat

                    'v2.18 - Added Check of System Status for OFF due to SC stages
                    If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                        Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                    ElseIf CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                        Stage2Group.Text = "S2-OUTDOOR LOOP TOO COLD"
                    End If

                    If CheckBitParameter(6, 8) Then
                        'Chiller
                        OperatingModeLabel.Text = "Chiller Mode"
                        OperatingModeLabel.ForeColor = Color.DeepSkyBlue
                        OperatingModeLED.Image = BlueOn24.Image
                    Else

                        'V 2.12 - Added Auxiliary Heating Mode

                        If obj(33).BoolValue = True Then
                            'V1.43 CHANGED

                            If Unit_Model = 5 Then
                                OperatingModeLabel.Text = "WW Heating / Auxiliary"
                            Else
                                OperatingModeLabel.Text = "Hyd. Heating / Auxiliary"
                            End If

                            OperatingModeLabel.ForeColor = Color.DarkOrange
                            OperatingModeLED.Image = AmberOn24.Image
                        Else
                            If Unit_Model = 5 Then
                                OperatingModeLabel.Text = "Warm Weather Heating"
                            Else
                                OperatingModeLabel.Text = "Hydronic Heating"
                            End If

                            OperatingModeLabel.ForeColor = Color.Red
                            OperatingModeLED.Image = RedOn24.Image
                        End If

                    End If

                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False

                Case 3

                    ' Cooling lights the blue LED before the suspension check, so the LED stays
                    ' blue even when the indoor-too-cold title is shown.
                    OperatingModeLED.Image = BlueOn24.Image

                    If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) Then
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                        Stage1Group.Text = "S1-INDOOR LOOP TOO COLD"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO COLD"
                    End If

                    OperatingModeLabel.Text = "Hydronic Cooling"

                    OperatingModeLabel.ForeColor = Color.Blue

                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 5

                    ' Only the group titles and SystemModeGroup keep the suspension text here.
                    ' OperatingModeLabel is set to the heating-and-cooling text two lines later,
                    ' whether or not the bit is set.
                    If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                        Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                        Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                        OperatingModeLabel.Text = "INDOOR TOO HOT"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    End If

                    OperatingModeLabel.Text = "Heating & Cooling"

                    OperatingModeLabel.ForeColor = Color.Purple
                    OperatingModeLED.Image = PurpleOn24.Image

                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

            End Select

        End If

        If (DebugManualTemps) Then
            ' DebugManualTemps re-enables forcing after all the decisions above, including during
            ' defrost.
            ForceDefrostButton.Enabled = True
        End If

        'V1.49
        If AT_In_Defrost Then
            ' In defrost, the setpoint comes from obj(90).IntValue. The metric form adds 14.7,
            ' multiplies by 6.89 and truncates, so 100 gives Int(790.28) = 790. The pressure boxes
            ' use 6.89475729 and round instead, so the same 100 shows as 791 there.
            If CheckBitParameter(6, 9) Then
                FanPressureSetpoint.Text = Int((obj(90).IntValue + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = Int(obj(90).IntValue)
            End If

            ' CurrentPressure copies the text that the pressure boxes hold at this point, which is
            ' what the previous call wrote, because the boxes are refreshed further down. Model 5
            ' follows stage 2's high side, and other models follow stage 1's.
            If Unit_Model = 5 Then
                CurrentPressure.Text = HPS2.Text
            Else
                CurrentPressure.Text = HPS1.Text
            End If
            'V1.49 Control #4 is preferred over control #6 for group 4 when less
            If Unit_Model = 4 Then
                ' For model 4 with both stages running, the higher of the two high-side texts is
                ' shown, compared by Val. "391" against "402" picks HPS2. With only stage 2
                ' running, HPS2 is used; otherwise HPS1 is used.
                If (obj(17).BoolValue And obj(18).BoolValue) Then
                    If Val(HPS2.Text) > Val(HPS1.Text) Then
                        CurrentPressure.Text = HPS2.Text
                    Else
                        CurrentPressure.Text = HPS1.Text
                    End If
                Else
                    If obj(18).BoolValue Then
                        CurrentPressure.Text = HPS2.Text
                    Else
                        CurrentPressure.Text = HPS1.Text
                    End If
                End If
            End If

        ElseIf obj(84).IntValue = 2 Then
            ' Mode 2 shows eepromparameters(103) as the setpoint and a low-side box as the current
            ' value. For model 4, when neither stage is running, no branch matches, so
            ' CurrentPressure keeps its previous text.
            If CheckBitParameter(6, 9) Then
                'psig = kpa x 0.145037738
                'kpa = (psig * 6.89475729)
                FanPressureSetpoint.Text = Int((eepromparameters(103) + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = (eepromparameters(103))
            End If

            If Unit_Model = 5 Then
                CurrentPressure.Text = LPS2.Text
            ElseIf Unit_Model = 4 Then
                'MULTI-UNITS
                If obj(17).BoolValue And Not obj(18).BoolValue Then
                    CurrentPressure.Text = LPS1.Text
                ElseIf Not obj(17).BoolValue And obj(18).BoolValue Then
                    CurrentPressure.Text = LPS2.Text
                ElseIf obj(17).BoolValue And obj(18).BoolValue Then
                    ' With both model 4 stages running in mode 2, the lower low-side reading is
                    ' shown; "58.2" against "61.0" picks LPS2.
                    If Val(LPS2.Text) < Val(LPS1.Text) Then
                        CurrentPressure.Text = LPS2.Text
                    Else
                        CurrentPressure.Text = LPS1.Text
                    End If
                End If

            Else
                CurrentPressure.Text = LPS1.Text
            End If

        ElseIf obj(84).IntValue = 26 Then
            ' Mode 26 uses eepromparameters(87) and always stage 1's low side, whatever the model.
            If CheckBitParameter(6, 9) Then
                'psig = kpa x 0.145037738
                'kpa = (psig * 6.89475729)
                FanPressureSetpoint.Text = Int((eepromparameters(87) + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = (eepromparameters(87))
            End If
            CurrentPressure.Text = LPS1.Text

        ElseIf obj(84).IntValue = 3 Then
            ' Mode 3 uses eepromparameters(104) and the high side. Model 4 picks the running
            ' stage, or the higher reading when both run, and shows nothing new when neither runs.
            If CheckBitParameter(6, 9) Then
                'psig = kpa x 0.145037738
                'kpa = (psig * 6.89475729)
                FanPressureSetpoint.Text = Int((eepromparameters(104) + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = (eepromparameters(104))
            End If

            If Unit_Model = 5 Then
                CurrentPressure.Text = HPS2.Text
            ElseIf Unit_Model = 4 Then
                'MULTI-UNITS
                If obj(17).BoolValue And Not obj(18).BoolValue Then
                    CurrentPressure.Text = HPS1.Text
                ElseIf Not obj(17).BoolValue And obj(18).BoolValue Then
                    CurrentPressure.Text = HPS2.Text
                ElseIf obj(17).BoolValue And obj(18).BoolValue Then
                    If Val(HPS2.Text) > Val(HPS1.Text) Then
                        CurrentPressure.Text = HPS2.Text
                    Else
                        CurrentPressure.Text = HPS1.Text
                    End If
                End If

            Else
                CurrentPressure.Text = HPS1.Text
            End If

        Else
            ' Every other mode blanks both fields with dashes when not in defrost.
            FanPressureSetpoint.Text = "------- "
            CurrentPressure.Text = "------- "

        End If

        ' The sensor-fault checks run after the mode selection, so "SYSTEM FAULT" replaces any
        ' "SYSTEM SUSPENDED" title. Each check overwrites the stage titles, so when several
        ' sensors fail at once, the last failing check in this sequence decides what the titles
        ' show.
        If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Then
            'AI8
            Stage1Group.Text = "S1-CHECK I_IN SENSOR"
            Stage2Group.Text = "S2-CHECK I_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Then
            'AI9
            Stage1Group.Text = "S1-CHECK O_IN SENSOR"
            Stage2Group.Text = "S2-CHECK O_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed

        End If

        If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Then
            'AI10
            Stage1Group.Text = "S1-CHECK O_OUT SENSOR"
            Stage2Group.Text = "S2-CHECK O_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        'AI1 stage1 coil temperature
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) Then
            ' The coil sensors are per stage: a TS1 fault changes only the stage-1 title and a TS2
            ' fault only the stage-2 title, while each still marks the whole system as faulted.
            Stage1Group.Text = "S1-CHECK TS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        'AI2 stage2 coil temperature 
        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) Then
            Stage2Group.Text = "S2-CHECK TS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        'AI3 MODE=Heating I_OUT entering water temp, Cooling= I_OUT leaving water/air
        If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Then
            Stage1Group.Text = "S1-CHECK I_OUT SENSOR"
            Stage2Group.Text = "S2-CHECK I_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        'V 2.11 - Changed so that in single setpoint mode an I_OUT fault does not stop the heat 
        If eepromparameters(11) = 2 Then
            ' With eepromparameters(11) = 2 and bit (6, 6) clear, an I_OUT fault is titled "SYSTEM
            ' SUSPENDED". The I_OUT branch of the next eepromparameters(11) block writes "SYSTEM
            ' FAULT" again for the same fault, and because it runs later, that is the title left
            ' on screen.
            If Not CheckBitParameter(6, 6) Then
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
            End If
        End If


        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) Then
            Stage1Group.Text = "S1-CHECK ODTS SENSOR"
            Stage2Group.Text = "S2-CHECK ODTS SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' Room Temperature if installed 
        If CheckTSFault(TS_FAULTS_E.CTS_FAULT) Then
            Stage1Group.Text = "S1-CHECK CAL(CTS) SENSOR"
            Stage2Group.Text = "S2-CHECK CAL(CTS) SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        'V 2.11 - Changed so that in single setpoint mode AI4 and AI5 alarms do not stop the heat
        If eepromparameters(11) = 2 Then
            ' With eepromparameters(11) = 2, bit (6, 6) picks which sensors are checked. When set,
            ' the AI5 hot and AI4 cold tank faults are checked, and AI5 also retitles HydAuxGroup.
            ' When clear, I_OUT is checked again, this time also retitling HydAuxGroup.
            If CheckBitParameter(6, 6) Then
                If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) Then
                    Stage1Group.Text = "S1-CHECK AI5 (HOT) SENSOR"
                    Stage2Group.Text = "S2-CHECK AI5 (HOT) SENSOR"
                    HydAuxGroup.Text = "AUX-CHECK AI5 (HOT) SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If

                If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) Then
                    Stage1Group.Text = "S1-CHECK AI4 (COLD) SENSOR"
                    Stage2Group.Text = "S2-CHECK AI4 (COLD) SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
            Else
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Then
                    Stage1Group.Text = "S1-CHECK I_OUT SENSOR"
                    Stage2Group.Text = "S2-CHECK I_OUT SENSOR"
                    HydAuxGroup.Text = "AUX-CHECK I_OUT SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If

            End If
        End If

        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) Then
            ' Because this ODTS check repeats after the tank and I_OUT checks, its titles replace
            ' theirs whenever the outdoor sensor has failed.
            Stage1Group.Text = "S1-CHECK ODTS SENSOR"
            Stage2Group.Text = "S2-CHECK ODTS SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' Check S1 Alarms and other faults
        If IsFault(51) Then
            ' Pressure-sensor faults come after all the temperature-sensor checks, so their titles
            ' win. Low-side faults colour the system title dark blue and high-side faults dark
            ' red, and a stage-1 fault leaves the stage-2 title alone.
            Stage1Group.Text = "S1-CHECK LPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkBlue
        End If

        If IsFault(52) Then
            Stage1Group.Text = "S1-CHECK HPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' Check S2 Alarms and other faults
        If IsFault(53) Then
            Stage2Group.Text = "S2-CHECK LPS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkBlue
        End If

        If IsFault(54) Then
            Stage2Group.Text = "S2-CHECK HPS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' When eepromparameters(0) = 20, the permanent-alarm display needs both obj(79) and
        ' obj(81) above zero. Otherwise obj(79) alone triggers it. In both cases it replaces the
        ' mode label, its colour and the LED chosen earlier.
        If eepromparameters(0) = 20 Then
            If obj(79).IntValue > 0 And obj(81).IntValue > 0 Then

                OperatingModeLabel.Text = "OFF"
                SystemModeGroup.Text = "PERMANENT ALARM"
                SystemModeGroup.ForeColor = Color.DarkRed
                OperatingModeLabel.ForeColor = Color.Black
                OperatingModeLED.Image = WhiteOff24.Image

            End If
        Else
            If obj(79).IntValue > 0 Then
                OperatingModeLabel.Text = "OFF"
                SystemModeGroup.Text = "PERMANENT ALARM"
                SystemModeGroup.ForeColor = Color.DarkRed
                OperatingModeLabel.ForeColor = Color.Black
                OperatingModeLED.Image = WhiteOff24.Image
            End If
        End If

        ' When both stage enable bits, (7, 8) and (7, 9), are clear, the disabled message
        ' overrides every fault and alarm title above.
        If CheckBitParameter(7, 8) = False And CheckBitParameter(7, 9) = False Then

            SystemModeGroup.Text = "SYSTEM DISABLED"
            SystemModeGroup.ForeColor = Color.DarkRed
            OperatingModeLabel.Text = "Use PC or Menu"
            OperatingModeLabel.ForeColor = Color.DarkRed
            OperatingModeLED.Image = RedOff24.Image
        End If

        'Additional Status Messages for DC Inverters
        If eepromparameters(0) = 18 Then

            'Stage1
            If CheckBit(obj(77).IntValue, STAGE1_OFF_S2_ALARM) Then
                ' When eepromparameters(0) = 18, the cross-stage alarm bits in obj(77) come first.
                ' Only without that bit does a clear enable bit give a disabled title, whose
                ' wording is chosen by eepromparameters(3) just as the circuit titles are.
                Stage1Group.Text = "STAGE1 DISABLED DUE TO STAGE2 ALARM"
            Else
                If CheckBitParameter(7, 8) = False Then
                    'Warm Weather Heat Pump
                    If eepromparameters(3) = 8 Then
                        Stage1Group.Text = "STAGE1 - R454b DISABLED"
                    Else
                        Stage1Group.Text = "STAGE1 - R410a DISABLED"
                    End If

                End If
            End If

            'Stage2
            If CheckBit(obj(77).IntValue, STAGE2_OFF_S1_ALARM) Then
                Stage2Group.Text = "STAGE2 DISABLED DUE TO STAGE1 ALARM"
            Else
                If CheckBitParameter(7, 9) = False Then
                    'Warm Weather Heat Pump
                    If eepromparameters(3) = 8 Then
                        Stage2Group.Text = "STAGE2 - R513a DISABLED"
                    Else
                        Stage2Group.Text = "STAGE2 - R134a DISABLED"
                    End If

                End If
            End If

        Else
            'Normal
            If CheckBitParameter(7, 8) = False Then
                ' For every other unit, each stage title becomes a plain disabled text when its
                ' enable bit is clear; a set bit leaves the title from the cascade above.
                Stage1Group.Text = "STAGE1 DISABLED"
            Else

            End If
            If CheckBitParameter(7, 9) = False Then
                Stage2Group.Text = "STAGE2 DISABLED"
            Else

            End If

        End If

        'Override Operating mode if menu parameter override is selected
        If obj(84).IntValue = 1022 Then
            ' Mode 1022 changes only the label text. The colour and LED stay as the checks above
            ' left them.
            OperatingModeLabel.Text = "Power On Reset"
        End If

        ' Timers
        If SysTimers(STIMERS_E.SHORT_CYCLE_TIMER1) = 0 Then
            ' At zero, the short-cycle display stops flashing and returns the timer, its label and
            ' the override button to black. While counting, SC1Flashing makes sure the flash timer
            ' is enabled only once, on the change from zero.
            SC_Timer1.Text = "0:00"
            SC1TimerFlash.Enabled = False
            SC1Flashing = False
            SC_Timer1.ForeColor = Color.Black
            SC_Timer1Label.ForeColor = Color.Black
            SC1_OverrideButton.ForeColor = Color.Black
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(STIMERS_E.SHORT_CYCLE_TIMER1))

            If SC1Flashing = False Then
                SC1TimerFlash.Enabled = True
                SC1Flashing = True
            End If
        End If

        ' Stage 2's short-cycle timer follows the same pattern with its own flag, flash timer and
        ' controls.
        If SysTimers(STIMERS_E.SHORT_CYCLE_TIMER2) = 0 Then
            SC_Timer2.Text = "0:00"
            SC2TimerFlash.Enabled = False
            SC2Flashing = False
            SC_Timer2.ForeColor = Color.Black
            SC_Timer2Label.ForeColor = Color.Black
            SC2_OverrideButton.ForeColor = Color.Black
        Else
            SC_Timer2.Text = TimeToStrMins(SysTimers(STIMERS_E.SHORT_CYCLE_TIMER2))

            If SC2Flashing = False Then
                SC2TimerFlash.Enabled = True
                SC2Flashing = True
            End If
        End If

        ' SysTimers(2) and SysTimers(3) are shown through the hours formatter. A zero value shows
        ' a literal "0:00:00" instead of calling it.
        If SysTimers(2) = 0 Then
            Stage1Timer.Text = "0:00:00"
        Else
            Stage1Timer.Text = TimeToStrHours(SysTimers(2))
        End If

        If SysTimers(3) = 0 Then
            Stage2Timer.Text = "0:00:00"
        Else
            Stage2Timer.Text = TimeToStrHours(SysTimers(3))
        End If

        ' Output LEDS

        If obj(7).BoolValue Then
            ' LEDY1A always follows obj(7). When eepromparameters(0) = 18, LEDY2A follows obj(7)
            ' too; otherwise it follows obj(8).
            LEDY1A.Image = GrnOn24.Image
        Else
            LEDY1A.Image = GrnOff24.Image
        End If

        'Changed Numbering to Y1B and Y2B for Modbus Direct control of outputs
        If eepromparameters(0) = 18 Then
            If obj(7).BoolValue Then
                LEDY2A.Image = GrnOn24.Image
            Else
                LEDY2A.Image = GrnOff24.Image
            End If
        Else
            If obj(8).BoolValue Then
                LEDY2A.Image = GrnOn24.Image
            Else
                LEDY2A.Image = GrnOff24.Image
            End If
        End If

        ' A running stage shows red with "ON (ALARM)" when IsAlarm(17) is true or the not-pumping
        ' event is active, and green "ON" otherwise. vbCr splits the label text over two lines.
        If obj(17).BoolValue Then
            If IsAlarm(17) Or CheckAlarmEvent(PERMANENT_ALARM_E.EV9_S1NotPumping) Then
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "ON" + vbCr + "(ALARM)"
                S1_OnAlarm_Label.ForeColor = Color.Red
            Else
                LedStage1.Image = GrnOn24.Image
                S1_OnAlarm_Label.Text = "ON"
                S1_OnAlarm_Label.ForeColor = Color.Black
            End If
        Else

            'Need to check for PERM Alarm vs just Alarm else the fan will stop in PERM Alarm during FD
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) Then
                ' For a stopped stage the checks run in priority order: permanent alarm, then a
                ' positive obj(78), then plain OFF. Every stopped branch clears Stage1Started,
                ' whichever text it shows.
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "PERM" + vbCr + "ALARM"
                S1_OnAlarm_Label.ForeColor = Color.Red
                Stage1Started = False
            Else
                If obj(78).IntValue > 0 Then
                    LedStage1.Image = RedOn24.Image
                    S1_OnAlarm_Label.Text = "ALARM"
                    S1_OnAlarm_Label.ForeColor = Color.Red
                    Stage1Started = False
                Else
                    LedStage1.Image = GrnOff24.Image
                    S1_OnAlarm_Label.Text = "OFF"
                    S1_OnAlarm_Label.ForeColor = Color.Black
                    Stage1Started = False
                End If
            End If
        End If

        ' Stage 2 uses the same rules with obj(18), its own not-pumping and permanent events, and
        ' obj(80) as the alarm count. Stage2Started is cleared only in the stopped branches.
        If obj(18).BoolValue Then
            If IsAlarm(18) Or CheckAlarmEvent(PERMANENT_ALARM_E.EV25_S2NotPumping) Then
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "ON" + vbCr + "(ALARM)"
                S2_OnAlarm_Label.ForeColor = Color.Red

            Else
                LedStage2.Image = GrnOn24.Image
                S2_OnAlarm_Label.Text = "ON"
                S2_OnAlarm_Label.ForeColor = Color.Black
            End If

        Else
            'Need to check for PERM Alarm vs just Alarm else the fan will stop in PERM Alarm during FD
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) Then
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "PERM" + vbCr + "ALARM"
                S2_OnAlarm_Label.ForeColor = Color.Red
                Stage2Started = False
            Else
                If obj(80).IntValue > 0 Then
                    LedStage2.Image = RedOn24.Image
                    S2_OnAlarm_Label.Text = "ALARM"
                    S2_OnAlarm_Label.ForeColor = Color.Red
                    Stage2Started = False
                Else
                    LedStage2.Image = GrnOff24.Image
                    S2_OnAlarm_Label.Text = "OFF"
                    S2_OnAlarm_Label.ForeColor = Color.Black
                    Stage2Started = False
                End If

            End If

        End If

        ' The reversing-valve and solenoid LEDs are plain mirrors of obj(19), obj(20) and obj(22),
        ' with no alarm colouring.
        If obj(19).BoolValue Then
            LedRV1.Image = GrnOn24.Image
        Else
            LedRV1.Image = GrnOff24.Image
        End If

        If obj(20).BoolValue Then
            LedRV2.Image = GrnOn24.Image
        Else
            LedRV2.Image = GrnOff24.Image
        End If

        If obj(22).BoolValue Then
            SOL2Led.Image = GrnOn24.Image
        Else
            SOL2Led.Image = GrnOff24.Image
        End If

        ' A_HPS1.Checked and the other auto checkboxes are set in the manual-menu block below, so
        ' this test uses the value from the previous call. When a box is unchecked, its text is
        ' not touched. In metric, the gauge reading is made absolute and turned into kPa: 100
        ' becomes 114.7 × 6.89475729 = 790.8, which "####" rounds to "791". A reading of zero or
        ' less shows "0".
        If CheckBitParameter(6, 9) = True Then
            If A_HPS1.Checked Then
                If obj(52).SingleValue > 0 Then

                    'psig = kpa x 0.145037738
                    'kpa = (psig * 6.89475729)
                    HPS1.Text = Format((obj(52).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    HPS1.Text = "0"
                End If
            End If

            If A_HPS2.Checked Then
                If obj(54).SingleValue > 0 Then

                    'psig = kpa x 0.145037738
                    'kpa = (psig * 6.89475729)

                    HPS2.Text = Format((obj(54).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    HPS2.Text = "0"
                End If
            End If

        Else
            ' In US units the number of decimals depends on size: above 100 none are shown, so
            ' 250.6 becomes "251"; from just above 0 up to 100, one decimal is shown, so 55.25
            ' becomes "55.3"; zero or less shows "0".
            If A_HPS1.Checked Then
                If obj(52).SingleValue > 100 Then
                    HPS1.Text = Format(obj(52).SingleValue, "####")
                ElseIf obj(52).SingleValue > 0 Then
                    HPS1.Text = FormatNumber((obj(52).SingleValue), 1)
                Else
                    HPS1.Text = "0"
                End If
            End If

            If A_HPS2.Checked Then
                If obj(54).SingleValue > 100 Then
                    HPS2.Text = Format(obj(54).SingleValue, "####")
                ElseIf obj(54).SingleValue > 0 Then
                    HPS2.Text = FormatNumber(obj(54).SingleValue, 1)
                Else
                    HPS2.Text = "0"
                End If
            End If
        End If

        If CheckBitParameter(6, 9) = True Then
            If A_LPS1.Checked Then
                If obj(51).SingleValue > 0 Then

                    'psig = kpa x 0.145037738
                    'kpa = (psig * 6.89475729)
                    LPS1.Text = Format((obj(51).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    LPS1.Text = "0"
                End If
            End If

            If A_LPS2.Checked Then
                If obj(53).SingleValue > 0 Then

                    'psig = kpa x 0.145037738
                    'kpa = (psig * 6.89475729)
                    LPS2.Text = Format((obj(53).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    LPS2.Text = "0"
                End If

            End If

        Else
            ' In US units the low side is always shown with one decimal, with no whole-number
            ' branch above 100. Assigning the integer 0 to Text gives "0".
            If A_LPS1.Checked Then
                If obj(51).SingleValue > 0 Then
                    LPS1.Text = FormatNumber(obj(51).SingleValue, 1)
                Else
                    LPS1.Text = 0
                End If
            End If

            If A_LPS2.Checked Then
                If obj(53).SingleValue > 0 Then
                    LPS2.Text = FormatNumber(obj(53).SingleValue, 1)
                Else
                    LPS2.Text = 0
                End If
            End If

        End If

        ' An active alarm shows the blue LED. If there is no alarm but the IGNORE_LOW_STAGE1 bit
        ' is set in obj(78).status, the LED is white and the label shows SysTimers(14). Str keeps
        ' a leading space for positive numbers, so 30 reads "Ignore:  30s ".
        If IsAlarm(51) Then
            LPS1_AlarmLED.Image = BlueOn24.Image
            S1AlarmIgnoreLabel.Text = "Alarm"

        ElseIf CheckBit(obj(78).status, IGNORE_LOW_STAGE1) Then
            LPS1_AlarmLED.Image = WhiteOn24.Image
            S1AlarmIgnoreLabel.Text = "Ignore: " + Str(SysTimers(14)) + "s "

        Else
            LPS1_AlarmLED.Image = BlueOff24.Image
            S1AlarmIgnoreLabel.Text = "Alarm"

        End If

        If IsAlarm(52) Then
            HPS1_AlarmLED.Image = RedOn24.Image
        Else
            HPS1_AlarmLED.Image = RedOff24.Image
        End If

        ' Stage 2 follows the same pattern, using obj(80).status and SysTimers(15).
        If IsAlarm(53) Then
            LPS2_AlarmLED.Image = BlueOn24.Image
            S2AlarmIgnoreLabel.Text = "Alarm"
        ElseIf CheckBit(obj(80).status, IGNORE_LOW_STAGE2) Then
            LPS2_AlarmLED.Image = WhiteOn24.Image
            S2AlarmIgnoreLabel.Text = "Ignore: " + Str(SysTimers(15)) + "s "
        Else
            LPS2_AlarmLED.Image = BlueOff24.Image
            S2AlarmIgnoreLabel.Text = "Alarm"
        End If

        If IsAlarm(54) Then
            HPS2_AlarmLED.Image = RedOn24.Image
        Else
            HPS2_AlarmLED.Image = RedOff24.Image
        End If

        ' When point 63 is out of service, the auto box is cleared and the speed text is left as
        ' it is. The progress bar below is still updated from obj(63) either way.
        If IsOutOfService(63) Then
            A_PWM_1.Checked = False
        Else
            A_PWM_1.Checked = True
            OutdoorFanSpeed.Text = FormatNumber(Val(obj(63).SingleValue), 1)

        End If

        ' Val reads the numeric value into FSP. Only the upper bound is clamped, so 105.5 shows as
        ' 100, and the bar's Value is then set straight from FSP.
        FSP = Val(obj(63).SingleValue)

        If FSP > 100 Then FSP = 100

        PWM1ProgressBar.Value = FSP

        'V1.49
        If CheckBitParameter(6, 9) Then
            'psig = kpa x 0.145037738
            'kpa = (psig * 6.89475729)
            DefrostStartPressure.Text = Int((obj(90).Limit_cnt + 14.7) * 6.89)
        Else
            ' The defrost start pressure comes from obj(90).Limit_cnt. Its metric form uses the
            ' same truncating 6.89 formula as the fan setpoint above.
            DefrostStartPressure.Text = obj(90).Limit_cnt
        End If

        ' This override runs after the value is written, so model 5 in mode 2 always shows dashes
        ' here.
        If Unit_Model = 5 And (obj(84).IntValue = 2) Then
            DefrostStartPressure.Text = "-------"
        End If

        ' Defrost Timers Skip timers that are null
        Select Case obj(88).IntValue

            ' obj(88) selects the defrost phase text. The phases with a countdown read
            ' SysTimers(10), SysTimers(13) or DEFROST_TIMER. Cases 2 and 3 change only the label,
            ' so DefrostTimer keeps the last text written.
            Case 0
                DefrostTimerLabel.Text = "Defrost Off"
                DefrostTimer.Text = "0:00"

            Case 1
                DefrostTimerLabel.Text = "Re-checking low in:"
                If SysTimers(10) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(10))
                End If

            Case 2
                DefrostTimerLabel.Text = "Defrost Starting."

            Case 3
                DefrostTimerLabel.Text = "Wait for EEV's..."

            Case 4
                DefrostTimerLabel.Text = "Equalizing for:"
                If SysTimers(13) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(13))
                End If

            Case 5, 6, 7
                'Normal or Rapid Defrosting - Normal defrosting time

                'DEFAULT WAS INCORRECTLY INDICATING DEFROSTING TIMER
                If (obj(88).IntValue = 5) Then
                    DefrostTimerLabel.Text = "Defrosting for:"
                Else

                    DefrostTimerLabel.Text = "Exiting Defrost:"

                End If

                If SysTimers(STIMERS_E.DEFROST_TIMER) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(STIMERS_E.DEFROST_TIMER))
                End If

            Case 8
                ' Code 8 reuses DEFROST_TIMER for the disabled period, so the same timer shows
                ' whichever of these phases is active.
                DefrostTimerLabel.Text = "Disabled for:"
                If SysTimers(STIMERS_E.DEFROST_TIMER) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(STIMERS_E.DEFROST_TIMER))
                End If

            Case Else
                DefrostTimerLabel.Text = "Defrost Timer:"
                DefrostTimer.Text = "0:00"

        End Select

        ' Steps are derived from the percentage and the full-travel count in
        ' eepromparameters(156). For example, 50.0% with 480 gives 240, and format "0" rounds any
        ' fraction to a whole number.
        EEV1CurrentPosition.Text = FormatNumber(obj(70).SingleValue, 1)
        EEV1CurrentSteps.Text = Format((obj(70).SingleValue / 100 * eepromparameters(156)), 0)

        ' The valve LED lights only when point 70 is in use and the stage-1 enable bit (7, 8) is
        ' set. EEV2 checks (7, 9), while all four ESX LEDs check (7, 8).
        If IsInUse(70) Then
            If CheckBitParameter(7, 8) Then
                EEV1Led.Image = GrnOn16.Image
            Else
                EEV1Led.Image = GrnOff16.Image
            End If
        Else
            EEV1Led.Image = GrnOff16.Image
        End If

        ' With the auto box checked, the manual position entry and its percent label are disabled.
        ' That box's state comes from the manual-menu block of the previous call.
        If A_EEV1.Checked Then
            EEV1ManualPosition.Enabled = False
            EEV1ManualPositionPCTLabel.Enabled = False

        Else
            EEV1ManualPosition.Enabled = True
            EEV1ManualPositionPCTLabel.Enabled = True

        End If


        EEV2CurrentPosition.Text = FormatNumber(obj(71).SingleValue, 1)
        EEV2CurrentSteps.Text = Format((obj(71).SingleValue / 100 * eepromparameters(156)), 0)

        If IsInUse(71) Then
            If CheckBitParameter(7, 9) Then
                EEV2Led.Image = GrnOn16.Image
            Else
                EEV2Led.Image = GrnOff16.Image
            End If
        Else
            EEV2Led.Image = GrnOff16.Image
        End If

        If A_EEV2.Checked Then
            EEV2ManualPosition.Enabled = False
            EEV2ManualPositionPCTLabel.Enabled = False
        Else
            EEV2ManualPosition.Enabled = True
            EEV2ManualPositionPCTLabel.Enabled = True

        End If


        ESX1CurrentPosition.Text = FormatNumber(obj(72).SingleValue, 1)
        ESX1CurrentSteps.Text = Format((obj(72).SingleValue / 100 * eepromparameters(156)), 0)

        If IsInUse(72) Then
            If CheckBitParameter(7, 8) Then
                ESX1Led.Image = GrnOn16.Image
            Else
                ESX1Led.Image = GrnOff16.Image
            End If
        Else
            ESX1Led.Image = GrnOff16.Image
        End If

        If A_ESX1.Checked Then
            ESX1ManualPosition.Enabled = False
            ESX1ManualPositionPCTLabel.Enabled = False
        Else
            ' The manual entry stays locked while ESX1manTimer runs, until the reported position
            ' matches the request. The comparison turns the text into a number: "45.0" against
            ' Val("45") is 45 = 45, so the box unlocks.
            If ESX1manTimer.Enabled = False Or ESX1CurrentPosition.Text = Val(ESX1ManualPosition.Text) Then
                ESX1ManualPosition.Enabled = True
            Else
                ESX1ManualPosition.Enabled = False
            End If
            ESX1ManualPositionPCTLabel.Enabled = True
        End If

        ESX2CurrentPosition.Text = FormatNumber(obj(73).SingleValue, 1)
        ESX2CurrentSteps.Text = Format((obj(73).SingleValue / 100 * eepromparameters(156)), 0)

        If IsInUse(73) Then
            If CheckBitParameter(7, 8) Then
                ESX2Led.Image = GrnOn16.Image
            Else
                ESX2Led.Image = GrnOff16.Image
            End If
        Else
            ESX2Led.Image = GrnOff16.Image
        End If

        If A_ESX2.Checked Then
            ESX2ManualPosition.Enabled = False
            ESX2ManualPositionPCTLabel.Enabled = False
        Else
            If ESX2manTimer.Enabled = False Or ESX2CurrentPosition.Text = Val(ESX2ManualPosition.Text) Then
                ESX2ManualPosition.Enabled = True
            Else
                ESX2ManualPosition.Enabled = False
            End If
            ESX2ManualPositionPCTLabel.Enabled = True
        End If

        ESX3CurrentPosition.Text = FormatNumber(obj(74).SingleValue, 1)
        ESX3CurrentSteps.Text = Format((obj(74).SingleValue / 100 * eepromparameters(156)), 0)

        If IsInUse(74) Then
            If CheckBitParameter(7, 8) Then
                ESX3Led.Image = GrnOn16.Image
            Else
                ESX3Led.Image = GrnOff16.Image
            End If
        Else
            ESX3Led.Image = GrnOff16.Image
        End If

        If A_ESX3.Checked Then
            ESX3ManualPosition.Enabled = False
            ESX3ManualPositionPCTLabel.Enabled = False
        Else
            If ESX3manTimer.Enabled = False Or ESX3CurrentPosition.Text = Val(ESX3ManualPosition.Text) Then
                ESX3ManualPosition.Enabled = True
            Else
                ESX3ManualPosition.Enabled = False
            End If
            ESX3ManualPositionPCTLabel.Enabled = True
        End If

        ESX4CurrentPosition.Text = FormatNumber(obj(75).SingleValue, 1)
        ESX4CurrentSteps.Text = Format((obj(75).SingleValue / 100 * eepromparameters(156)), 0)

        If IsInUse(75) Then
            If CheckBitParameter(7, 8) Then
                ESX4Led.Image = GrnOn16.Image
            Else
                ESX4Led.Image = GrnOff16.Image
            End If
        Else
            ESX4Led.Image = GrnOff16.Image
        End If

        If A_ESX4.Checked Then
            ESX4ManualPosition.Enabled = False
            ESX4ManualPositionPCTLabel.Enabled = False
        Else
            If ESX4manTimer.Enabled = False Or ESX4CurrentPosition.Text = Val(ESX4ManualPosition.Text) Then
                ESX4ManualPosition.Enabled = True
            Else
                ESX4ManualPosition.Enabled = False
            End If
            ESX4ManualPositionPCTLabel.Enabled = True
        End If
        ' The absolute temperatures use the full Fahrenheit-to-Celsius conversion, so 50 becomes
        ' (50 − 32) × 5 / 9 = "10.0".
        If CheckBitParameter(6, 9) Then
            EvaporatingTemp1.Text = FormatNumber((obj(68).SingleValue - 32) * 5 / 9, 1)
            CondensingTemp1.Text = FormatNumber((obj(68).setpoint - 32) * 5 / 9, 1)
        Else
            EvaporatingTemp1.Text = FormatNumber(obj(68).SingleValue, 1)
            CondensingTemp1.Text = FormatNumber(obj(68).setpoint, 1)
        End If

        'V1.43 Added for Line Temp Only Applications
        If A_LINE_TEMP.Checked Then
            ' The vapour-line temperature is refreshed only in auto. A TS1 fault replaces the
            ' converted value with "NC", because that check comes after the value is written.
            If CheckBitParameter(6, 9) Then
                VaporLineTemp1.Text = FormatNumber((obj(37).SingleValue - 32) * 5 / 9, 1)
            Else
                VaporLineTemp1.Text = FormatNumber(obj(37).SingleValue, 1)
            End If

            If CheckTSFault(TS_FAULTS_E.TS1_FAULT) Then
                VaporLineTemp1.Text = "NC"
            End If
        End If

        ' DischargeTemp1 is filled from obj(59) and DischargeTemp2 from obj(58).
        If CheckBitParameter(6, 9) Then
            DischargeTemp1.Text = FormatNumber((obj(59).SingleValue - 32) * 5 / 9, 1)
            DischargeTemp2.Text = FormatNumber((obj(58).SingleValue - 32) * 5 / 9, 1)
        Else
            DischargeTemp1.Text = FormatNumber(obj(59).SingleValue, 1)
            DischargeTemp2.Text = FormatNumber(obj(58).SingleValue, 1)
        End If

        ' In modes 9, 10, 11, 12, 15 and 16, both setpoint displays show 0 instead of a setpoint.
        If obj(84).IntValue = 10 Or obj(84).IntValue = 9 Or obj(84).IntValue = 15 Or obj(84).IntValue = 12 Or obj(84).IntValue = 11 Or obj(84).IntValue = 16 Then
            SH_Setpoint.Text = 0
            SH_SetpointCopy.Text = 0
        Else

            ' Models 18 and 5 show two separate setpoints, eepromparameters(4) and (5). Setpoints
            ' are scaled by 5/9 with no 32 offset, unlike the absolute temperatures, so 10 shows
            ' as "5.6".
            If Unit_Model = 18 Or Unit_Model = 5 Then
                'v1.52 Rewrite setpoint display for Warm Weather Hydro Heat
                If CheckBitParameter(6, 9) Then
                    SH_Setpoint.Text = FormatNumber(eepromparameters(4) * 5 / 9, 1)
                Else
                    SH_Setpoint.Text = FormatNumber(eepromparameters(4), 1)
                End If
                If CheckBitParameter(6, 9) Then
                    SH_SetpointCopy.Text = FormatNumber(eepromparameters(5) * 5 / 9, 1)
                Else
                    SH_SetpointCopy.Text = FormatNumber(eepromparameters(5), 1)
                End If

            Else
                ' Other models show obj(85) in both boxes. The copy is parsed back from
                ' SH_Setpoint's text, so it always matches the first box to one decimal.
                If CheckBitParameter(6, 9) Then
                    SH_Setpoint.Text = FormatNumber(obj(85).SingleValue * 5 / 9, 1)
                Else
                    SH_Setpoint.Text = FormatNumber(obj(85).SingleValue, 1)
                End If
                SH_SetpointCopy.Text = FormatNumber(Val(SH_Setpoint.Text), 1)

            End If
        End If
        '   MODIFIED 2.12.03 - C/F issue
        If CheckBitParameter(6, 9) Then
            ' The two stage values come from the setpoint field of obj(37) and obj(38). In metric
            ' they are scaled by 5/9 without an offset, the same way as the setpoint.
            SH1_Value.Text = FormatNumber((obj(37).setpoint) * 5 / 9, 1)
            SH2_Value.Text = FormatNumber((obj(38).setpoint) * 5 / 9, 1)
        Else
            SH1_Value.Text = FormatNumber(obj(37).setpoint, 1)
            SH2_Value.Text = FormatNumber(obj(38).setpoint, 1)
        End If


        'REVISION 1.26 Added Alarm Limits
        If CheckBitParameter(6, 9) Then
            ' Stage 1 is coloured by its distance from SH_Setpoint, with wider bands in US units.
            ' With a setpoint of 10 °F, 15 is red, 13 salmon, 7 royal blue, 5 blue and 10 black.
            ' Metric uses ±1 and ±2 instead of ±2 and ±4.
            If Val(SH1_Value.Text) > (Val(SH_Setpoint.Text) + 2) Then
                SH1_Value.ForeColor = Color.Red
            Else
                If Val(SH1_Value.Text) > (Val(SH_Setpoint.Text) + 1) Then
                    SH1_Value.ForeColor = Color.Salmon
                Else
                    If Val(SH1_Value.Text) < (Val(SH_Setpoint.Text) - 2) Then
                        SH1_Value.ForeColor = Color.Blue
                    Else
                        If Val(SH1_Value.Text) < (Val(SH_Setpoint.Text) - 1) Then
                            SH1_Value.ForeColor = Color.RoyalBlue
                        Else
                            SH1_Value.ForeColor = Color.Black
                        End If
                    End If
                End If
            End If
        Else
            If Val(SH1_Value.Text) > (Val(SH_Setpoint.Text) + 4) Then
                SH1_Value.ForeColor = Color.Red
            Else
                If Val(SH1_Value.Text) > (Val(SH_Setpoint.Text) + 2) Then
                    SH1_Value.ForeColor = Color.Salmon
                Else
                    If Val(SH1_Value.Text) < (Val(SH_Setpoint.Text) - 4) Then
                        SH1_Value.ForeColor = Color.Blue
                    Else
                        If Val(SH1_Value.Text) < (Val(SH_Setpoint.Text) - 2) Then
                            SH1_Value.ForeColor = Color.RoyalBlue
                        Else
                            SH1_Value.ForeColor = Color.Black
                        End If
                    End If
                End If
            End If
        End If

        If CheckBitParameter(6, 9) Then
            EvaporatingTemp2.Text = FormatNumber((obj(69).SingleValue - 32) * 5 / 9, 1)
            CondensingTemp2.Text = FormatNumber((obj(69).setpoint - 32) * 5 / 9, 1)
        Else
            EvaporatingTemp2.Text = FormatNumber(obj(69).SingleValue, 1)
            CondensingTemp2.Text = FormatNumber(obj(69).setpoint, 1)
        End If

        If A_LINE_TEMP2.Checked Then
            If CheckBitParameter(6, 9) Then
                VaporLineTemp2.Text = FormatNumber((obj(38).SingleValue - 32) * 5 / 9, 1)
            Else
                VaporLineTemp2.Text = FormatNumber(obj(38).SingleValue, 1)
            End If

            If CheckTSFault(TS_FAULTS_E.TS2_FAULT) Then
                VaporLineTemp2.Text = "NC"
            End If
        End If

        'REVISION 1.26 Added Alarm Limits
        If CheckBitParameter(6, 9) Then
            ' Stage 2 is also compared with SH_Setpoint, not SH_SetpointCopy, and its bands are
            ' half the width of stage 1's. In metric, 0.6 above the setpoint is already salmon.
            If Val(SH2_Value.Text) > (Val(SH_Setpoint.Text) + 1) Then
                SH2_Value.ForeColor = Color.Red
            Else
                If Val(SH2_Value.Text) > (Val(SH_Setpoint.Text) + 0.5) Then
                    SH2_Value.ForeColor = Color.Salmon
                Else
                    If Val(SH2_Value.Text) < (Val(SH_Setpoint.Text) - 1) Then
                        SH2_Value.ForeColor = Color.Blue
                    Else
                        If Val(SH2_Value.Text) < (Val(SH_Setpoint.Text) - 0.5) Then
                            SH2_Value.ForeColor = Color.RoyalBlue
                        Else
                            SH2_Value.ForeColor = Color.Black
                        End If
                    End If
                End If
            End If
        Else
            If Val(SH2_Value.Text) > (Val(SH_Setpoint.Text) + 2) Then
                SH2_Value.ForeColor = Color.Red
            Else
                If Val(SH2_Value.Text) > (Val(SH_Setpoint.Text) + 1) Then
                    SH2_Value.ForeColor = Color.Salmon
                Else
                    If Val(SH2_Value.Text) < (Val(SH_Setpoint.Text) - 2) Then
                        SH2_Value.ForeColor = Color.Blue
                    Else
                        If Val(SH2_Value.Text) < (Val(SH_Setpoint.Text) - 1) Then
                            SH2_Value.ForeColor = Color.RoyalBlue
                        Else
                            SH2_Value.ForeColor = Color.Black
                        End If
                    End If
                End If
            End If
        End If

        ' Update Manual Menu

        If IsOutOfService(7) Then
            ' The output buttons show an output's real state only while its point is out of
            ' service. In auto they read unchecked with the off image, whatever the output is
            ' doing.
            If obj(7).BoolValue Then
                T_Y1A.Checked = True
                T_Y1A.Image = GrnOn24.Image
            Else
                T_Y1A.Checked = False
                T_Y1A.Image = GrnOff24.Image
            End If
        Else
            T_Y1A.Checked = False
            T_Y1A.Image = GrnOff24.Image
        End If

        If IsOutOfService(8) Then
            If obj(8).BoolValue Then
                T_Y2A.Checked = True
                T_Y2A.Image = GrnOn24.Image
            Else
                T_Y2A.Checked = False
                T_Y2A.Image = GrnOff24.Image
            End If
        Else
            T_Y2A.Checked = False
            T_Y2A.Image = GrnOff24.Image
        End If

        If IsOutOfService(33) Then
            If obj(33).BoolValue Then
                T_Y3A.Checked = True
                T_Y3A.Image = AmberOn16.Image
            Else
                T_Y3A.Checked = False
                T_Y3A.Image = AmberOff16.Image
            End If
        Else
            T_Y3A.Checked = False
            T_Y3A.Image = AmberOff16.Image
        End If

        ' The reversing valves use a pair of controls. The A_ box shows Man or Auto from
        ' IsOutOfService, and the T_ toggle mirrors obj(19) only in manual, otherwise it reads
        ' off.
        If IsOutOfService(19) Then
            A_RV1.Checked = False
            A_RV1.Image = BlueOff16.Image
            A_RV1.Text = "Man"
            If obj(19).BoolValue Then
                T_RV1.Checked = True
                T_RV1.Image = GrnOn16.Image
            Else
                T_RV1.Checked = False
                T_RV1.Image = GrnOff16.Image
            End If
        Else
            A_RV1.Checked = True
            A_RV1.Image = BlueOn16.Image
            A_RV1.Text = "Auto"
            T_RV1.Checked = False
            T_RV1.Image = GrnOff16.Image
        End If

        If IsOutOfService(20) Then
            A_RV2.Checked = False
            A_RV2.Image = BlueOff16.Image
            A_RV2.Text = "Man"
            If obj(20).BoolValue Then
                T_RV2.Checked = True
                T_RV2.Image = GrnOn16.Image
            Else
                T_RV2.Checked = False
                T_RV2.Image = GrnOff16.Image
            End If

        Else
            A_RV2.Checked = True
            A_RV2.Image = BlueOn16.Image
            A_RV2.Text = "Auto"
            T_RV2.Checked = False
            T_RV2.Image = GrnOff16.Image
        End If

        ' For each sensor or valve point, Checked = True means automatic. Earlier in the next
        ' call, these states decide whether the matching readout is refreshed and whether the
        ' manual entry is enabled.
        If IsOutOfService(51) Then
            A_LPS1.Checked = False
            A_LPS1.Image = BlueOff16.Image
            A_LPS1.Text = "Man"
        Else
            A_LPS1.Checked = True
            A_LPS1.Image = BlueOn16.Image
            A_LPS1.Text = "Auto"
        End If

        If IsOutOfService(52) Then
            A_HPS1.Checked = False
            A_HPS1.Image = BlueOff16.Image
            A_HPS1.Text = "Man"
        Else
            A_HPS1.Checked = True
            A_HPS1.Image = BlueOn16.Image
            A_HPS1.Text = "Auto"
        End If

        If IsOutOfService(53) Then
            A_LPS2.Checked = False
            A_LPS2.Image = BlueOff16.Image
            A_LPS2.Text = "Man"
        Else
            A_LPS2.Checked = True
            A_LPS2.Image = BlueOn16.Image
            A_LPS2.Text = "Auto"
        End If

        If IsOutOfService(54) Then
            A_HPS2.Checked = False
            A_HPS2.Image = BlueOff16.Image
            A_HPS2.Text = "Man"
        Else
            A_HPS2.Checked = True
            A_HPS2.Image = BlueOn16.Image
            A_HPS2.Text = "Auto"

        End If

        If IsOutOfService(37) Then
            A_LINE_TEMP.Checked = False
            A_LINE_TEMP.Image = BlueOff16.Image
            A_LINE_TEMP.Text = "Man"
        Else
            A_LINE_TEMP.Checked = True
            A_LINE_TEMP.Image = BlueOn16.Image
            A_LINE_TEMP.Text = "Auto"
        End If

        If IsOutOfService(70) Then
            A_EEV1.Checked = False
            A_EEV1.Image = BlueOff16.Image
            A_EEV1.Text = "Man"
        Else
            A_EEV1.Checked = True
            A_EEV1.Image = BlueOn16.Image
            A_EEV1.Text = "Auto"
        End If

        If IsOutOfService(38) Then
            A_LINE_TEMP2.Checked = False
            A_LINE_TEMP2.Image = BlueOff16.Image
            A_LINE_TEMP2.Text = "Man"
        Else
            A_LINE_TEMP2.Checked = True
            A_LINE_TEMP2.Image = BlueOn16.Image
            A_LINE_TEMP2.Text = "Auto"
        End If


        If IsOutOfService(71) Then
            A_EEV2.Checked = False
            A_EEV2.Image = BlueOff16.Image
            A_EEV2.Text = "Man"
        Else
            A_EEV2.Checked = True
            A_EEV2.Image = BlueOn16.Image
            A_EEV2.Text = "Auto"
        End If

        If IsOutOfService(72) Then
            A_ESX1.Checked = False
            A_ESX1.Image = BlueOff16.Image
            A_ESX1.Text = "Man"
        Else
            A_ESX1.Checked = True
            A_ESX1.Image = BlueOn16.Image
            A_ESX1.Text = "Auto"
        End If

        If IsOutOfService(73) Then
            A_ESX2.Checked = False
            A_ESX2.Image = BlueOff16.Image
            A_ESX2.Text = "Man"
        Else
            A_ESX2.Checked = True
            A_ESX2.Image = BlueOn16.Image
            A_ESX2.Text = "Auto"
        End If

        If IsOutOfService(74) Then
            A_ESX3.Checked = False
            A_ESX3.Image = BlueOff16.Image
            A_ESX3.Text = "Man"
        Else
            A_ESX3.Checked = True
            A_ESX3.Image = BlueOn16.Image
            A_ESX3.Text = "Auto"
        End If

        If IsOutOfService(75) Then
            A_ESX4.Checked = False
            A_ESX4.Image = BlueOff16.Image
            A_ESX4.Text = "Man"
        Else
            A_ESX4.Checked = True
            A_ESX4.Image = BlueOn16.Image
            A_ESX4.Text = "Auto"
        End If

        If IsOutOfService(39) Then
            A_OutdoorTemp.Checked = False
            A_OutdoorTemp.Image = BlueOff16.Image
            A_OutdoorTemp.Text = "Man"
        Else
            A_OutdoorTemp.Checked = True
            A_OutdoorTemp.Image = BlueOn16.Image
            A_OutdoorTemp.Text = "Auto"
        End If

        ' The four counters show the Limit_cnt field of each pressure point as it is, with no
        ' formatting or units.
        LPS1_Count.Text = obj(51).Limit_cnt
        LPS2_Count.Text = obj(53).Limit_cnt
        HPS1_Count.Text = obj(52).Limit_cnt
        HPS2_Count.Text = obj(54).Limit_cnt


        'OUTDOOR TEMPERATURE BOX
        If A_OutdoorTemp.Checked = True Then

            ' In auto, the outdoor value is written first. It is then replaced by "NC" on an
            ' outdoor sensor fault, or by "MB" when bit 3 of obj(92).setpoint is set; only a
            ' healthy reading is coloured green.
            OutdoorTemp.Text = FormatNumber(obj(39).SingleValue, 1)

            'Check Alarms with Override
            If CheckTSFault(TS_FAULTS_E.HTS_FAULT) Then

                OutdoorTemp.Text = "NC"
                OutdoorTemp.ForeColor = Color.Red
                OutdoorTempC.ForeColor = Color.Red

            ElseIf CheckBit(obj(92).setpoint, 3) = True Then

                OutdoorTemp.Text = "MB"
                OutdoorTemp.ForeColor = Color.Red
                OutdoorTempC.ForeColor = Color.Red

            Else
                OutdoorTemp.ForeColor = Color.Green
                OutdoorTempC.ForeColor = Color.Green
            End If

        End If


        ' The Celsius box converts whatever text the Fahrenheit box holds, including a value left
        ' there while it is in manual. "50" becomes "10.0", the markers "NC" and "MB" pass
        ' through, and any other text shows dashes.
        If OutdoorTemp.Text = "NC" Then
            OutdoorTempC.Text = "NC"
        ElseIf OutdoorTemp.Text = "MB" Then
            OutdoorTempC.Text = "MB"
        ElseIf IsNumeric(OutdoorTemp.Text) Then
            'C Conversion
            OutdoorTempC.Text = FormatNumber(((Val(OutdoorTemp.Text) - 32) * 5 / 9), 1)
        Else
            OutdoorTempC.Text = "-------"
        End If

        'Service Mode for Last Group

        If Unit_Model = 18 Or Unit_Model = 21 Or Unit_Model = 5 Then
            'SINGLE STAGE ROOFTOP
            If CheckBitParameter(6, 4) Then

                ' For models 18, 21 and 5, bit (6, 4) puts the whole unit into service mode. Both
                ' stages and the system, outdoor and button groups are disabled and both stages
                ' are greyed, on every call while the bit stays set.
                InServiceMode1LED.Visible = True

                Stage1Group.Enabled = False
                Stage1Group.BackColor = Color.Silver

                Stage2Group.Enabled = False
                Stage2Group.BackColor = Color.Silver

                SystemModeGroup.Enabled = False

                Service1Button.Enabled = False

                OutdoorTempGroup.Enabled = False
                OutdoorFanGroup.Enabled = False

                ' The warning appears once, when both position texts read exactly "100.0". A value
                ' of 99.96 also formats as "100.0" and triggers it. MsgBox is modal, so the
                ' refresh stops here until it is closed, and setting both ready flags keeps it
                ' from appearing again.
                If EEV1CurrentPosition.Text = "100.0" And EEV2CurrentPosition.Text = "100.0" And Not ReadyForService1 Then

                    frmServicePopUp.Hide()

                    MsgBox("                                        !!!WARNING!!!" + vbCr + _
                           "                               UNIT IN SERVICE MODE" + vbCr + _
                           "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr + _
                           "*************************IMPORTANT************************" + vbCr + _
                           "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr + _
                           "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr + _
                           "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr + _
                           "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                    ReadyForService1 = True
                    ReadyForService2 = True
                    Service1Button.Text = "SERVICE MODE"

                End If

            End If

        Else

            'ALL OTHER UNITS
            If CheckBitParameter(6, 4) Then

                ' On other units, each stage has its own service bit: (6, 4) for stage 1 and (6,
                ' 5) for stage 2. Model 4 waits for both valve groups of the stage to reach
                ' "100.0", while the rest watch a single EEV.
                InServiceMode1LED.Visible = True

                Stage1Group.Enabled = False
                Stage1Group.BackColor = Color.Silver

                If Unit_Model = 4 Then
                    'MULTI-UNITS
                    If ESX1CurrentPosition.Text = "100.0" And ESX3CurrentPosition.Text = "100.0" And Not ReadyForService1 Then

                        frmServicePopUp.Hide()

                        MsgBox("                                        !!!WARNING!!!" + vbCr + _
                       "                     STAGE 1 (LEFT) IN SERVICE MODE" + vbCr + _
                       "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr + _
                       "*************************IMPORTANT************************" + vbCr + _
                       "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr + _
                       "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr + _
                       "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr + _
                       "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical, "SERVICE MODE")

                        ReadyForService1 = True
                        Service1Button.Text = "SERVICE MODE"

                    End If

                Else

                    If EEV1CurrentPosition.Text = "100.0" And Not ReadyForService1 Then

                        frmServicePopUp.Hide()

                        MsgBox("                                        !!!WARNING!!!" + vbCr + _
                       "                   STAGE 1 (BOTTOM) IN SERVICE MODE" + vbCr + _
                       "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr + _
                       "*************************IMPORTANT************************" + vbCr + _
                       "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr + _
                       "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr + _
                       "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr + _
                       "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical, "SERVICE MODE")

                        ReadyForService1 = True
                        Service1Button.Text = "SERVICE MODE"

                    End If

                End If

            End If

            ' Stage 2's service mode greys only its own group and sets only ReadyForService2, so
            ' each stage's warning is shown independently.
            If CheckBitParameter(6, 5) Then

                InServiceMode2LED.Visible = True

                Stage2Group.Enabled = False
                Stage2Group.BackColor = Color.Silver

                If Unit_Model = 4 Then
                    'MULTI_UNITS
                    If ESX2CurrentPosition.Text = "100.0" And ESX4CurrentPosition.Text = "100.0" And Not ReadyForService2 Then

                        frmServicePopUp.Hide()

                        MsgBox("                                        !!!WARNING!!!" + vbCr + _
                       "                    STAGE 2 (RIGHT) IN SERVICE MODE" + vbCr + _
                       "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr + _
                       "*************************IMPORTANT************************" + vbCr + _
                       "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr + _
                       "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr + _
                       "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr + _
                       "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                        ReadyForService2 = True
                        Service2Button.Text = "SERVICE MODE"

                    End If

                Else

                    If EEV2CurrentPosition.Text = "100.0" And Not ReadyForService2 Then

                        frmServicePopUp.Hide()

                        MsgBox("                                        !!!WARNING!!!" + vbCr + _
                       "                      STAGE 2 (TOP) IN SERVICE MODE" + vbCr + _
                       "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr + _
                       "*************************IMPORTANT************************" + vbCr + _
                       "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr + _
                       "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr + _
                       "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr + _
                       "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                        ReadyForService2 = True
                        Service2Button.Text = "SERVICE MODE"

                    End If

                End If

            End If

        End If
        ' COMPRESSOR RATIO

        If obj(52).SingleValue >= obj(51).SingleValue And obj(51).SingleValue > 1 Then

            ' The ratio uses absolute pressures: high side 250 and low side 100 give 264.7 / 114.7
            ' = 2.31, shown as 2.3. It is computed only when the high side is at least the low
            ' side and the low side is above 1, and it is shown only while that stage is running;
            ' otherwise 0 is shown.
            CR = FormatNumber((obj(52).SingleValue + 14.7) / (obj(51).SingleValue + 14.7), 1)

            'REV 2.26 - ONLY DISPLAY RATIO WHEN RUNNING ON STAGE 1 AND SENSOR HAS PRESSURE
            If obj(17).BoolValue Then
                CompressionRatio1.Text = CR
            Else
                CompressionRatio1.Text = 0

            End If

        Else
            CompressionRatio1.Text = 0

        End If

        If obj(54).SingleValue >= obj(53).SingleValue And obj(53).SingleValue > 1 Then

            ' The stage-2 ratio follows the same rule with obj(54), obj(53) and obj(18).
            CR = FormatNumber((obj(54).SingleValue + 14.7) / (obj(53).SingleValue + 14.7), 1)

            'REV 2.26 - ONLY DISPLAY RATIO WHEN RUNNING ON STAGE 2 AND SENSOR HAS PRESSURE
            If obj(18).BoolValue Then
                CompressionRatio2.Text = CR
            Else
                CompressionRatio2.Text = 0

            End If

        Else
            CompressionRatio2.Text = 0

        End If

        ' All valve group titles are reset to black on every call before the mode colouring, so a
        ' colour from an earlier mode never stays behind.
        EEV1_Position_Group.ForeColor = Color.Black
        EEV2_Position_Group.ForeColor = Color.Black

        ESX1_Position_Group.ForeColor = Color.Black
        ESX2_Position_Group.ForeColor = Color.Black
        ESX3_Position_Group.ForeColor = Color.Black
        ESX4_Position_Group.ForeColor = Color.Black

        'REV 2.27 - MODE COLORING CODE
        If Unit_Model = 21 Then
            'MULTI-UNITS

            If obj(84).IntValue = 3 Then
                ' Model 21 colours EEV2 blue in mode 3 and EEV1 red in mode 2, and changes no
                ' titles.
                EEV2_Position_Group.ForeColor = Color.Blue
            End If

            If obj(84).IntValue = 2 Then
                EEV1_Position_Group.ForeColor = Color.Red
            End If

        ElseIf Unit_Model = 4 Then
            'MULTI-UNITS Grayish single Stage IDEA

            If AT_In_Defrost And obj(17).BoolValue = True Then
                ' For model 4, each stage's ESX1 or ESX2 title depends on defrost and mode.
                ' Defrost with that stage running wins; mode 3 gives blue cooling; mode 2 colours
                ' the outdoor group red and leaves the title; any other mode gives the cooling
                ' title in black.
                ESX1_Position_Group.Text = "    EEV1 (ID EEV1) Defrost"
                ESX1_Position_Group.ForeColor = Color.Goldenrod
            Else
                If obj(84).IntValue = 3 Then
                    ESX1_Position_Group.Text = "    EEV1 (ID EEV1) Cooling"
                    ESX1_Position_Group.ForeColor = Color.Blue

                Else

                    If obj(84).IntValue = 2 Then
                        ESX3_Position_Group.ForeColor = Color.Red
                    Else
                        ESX1_Position_Group.Text = "    EEV1 (ID EEV1) Cooling"
                    End If

                End If

            End If

            If AT_In_Defrost And obj(18).BoolValue = True Then
                ESX2_Position_Group.Text = "    EEV2 (ID EEV2) Defrost"
                ESX2_Position_Group.ForeColor = Color.Goldenrod
            Else
                If obj(84).IntValue = 3 Then
                    ESX2_Position_Group.Text = "    EEV2 (ID EEV2) Cooling"
                    ESX2_Position_Group.ForeColor = Color.Blue
                Else
                    If obj(84).IntValue = 2 Then
                        ESX4_Position_Group.ForeColor = Color.Red
                    Else
                        ESX2_Position_Group.Text = "    EEV2 (ID EEV2) Cooling"
                    End If

                End If
            End If
        ElseIf Unit_Model = 5 Then
            'MULTI-UNITS - Left is indoor

            If obj(84).IntValue = 3 Or AT_In_Defrost Then
                ' For model 5, cooling or defrost colours ESX2 blue, mode 2 colours ESX4 red, and
                ' mode 26 colours ESX1 and ESX3 teal. These tests are an ElseIf chain, so defrost
                ' takes priority over mode 2 and mode 26.
                ESX2_Position_Group.ForeColor = Color.Blue
            ElseIf obj(84).IntValue = 2 Then
                ESX4_Position_Group.ForeColor = Color.Red
            ElseIf obj(84).IntValue = 26 Then
                'Req 627 Heating COLD
                ESX1_Position_Group.ForeColor = Color.Teal
                ESX3_Position_Group.ForeColor = Color.Teal
            End If

        End If

        ' Everything below is layout that depends only on parameters. It runs on the first call in
        ' which ParameterChanged differs from the stored copy, and is then skipped until
        ' ParameterChanged changes again.
        If OldParameterChanged = ParameterChanged Then
            Exit Sub
        Else
            OldParameterChanged = ParameterChanged
        End If

        'REVISION 1.43 Update Temperature Display Boxes

        If CheckBitParameter(8, 10) = True Then
            ' The discharge temperature readouts are shown only when their display bits are set:
            ' bit (8, 10) for stage 1 and bit (8, 11) for stage 2. Their values are still written
            ' on every refresh above.
            DisTemp1Label.Visible = True
            DischargeTemp1.Visible = True
        Else
            DisTemp1Label.Visible = False
            DischargeTemp1.Visible = False
        End If

        'Normally only displayed for low side - with Single Compressor display higher pressure
        If CheckBitParameter(8, 11) = True Then
            DisTemp2Label.Visible = True
            DischargeTemp2.Visible = True
        Else
            DisTemp2Label.Visible = False
            DischargeTemp2.Visible = False
        End If

        'REV  2.05
        If CheckBitParameter(6, 9) Then
            ' Both discharge labels switch units on the same bit, (6, 9), that switches every
            ' temperature conversion in the method.
            DisTemp1Label.Text = "Discharge" + vbCr + "Line °C"
            DisTemp2Label.Text = "Discharge" + vbCr + "Line °C"
        Else
            DisTemp1Label.Text = "Discharge" + vbCr + "Line °F"
            DisTemp2Label.Text = "Discharge" + vbCr + "Line °F"
        End If

        'Enable View of Outdoor Temperature Sensor
        If CheckBitParameter(9, 2) Then
            ' Bit (9, 2) controls whether the outdoor temperature group is shown. Model 5 layouts
            ' with eepromparameters(2) of 2 or 3 force it visible later, whatever this bit says.
            OutdoorTempGroup.Visible = True
        Else
            OutdoorTempGroup.Visible = False
        End If

        'First check for 2-Stage Units
        If Unit_Model = 20 And IsTwoStage() Then
            'AWSC Only 2 Stages

            Stage2Group.Visible = True
            ' The form size is chosen by model and IsTwoStage. The eepromparameters(2) layout
            ' below then replaces only the height when that parameter is 0 to 3. For example,
            ' model 4 with value 2 ends at a width of 708 and a height of 788.
            Me.Size = New System.Drawing.Size(708, 628)

        ElseIf Unit_Model = 21 And IsTwoStage() Then
            'MULTI-UNIT with Stage 2 Option

            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 628)

        ElseIf Unit_Model = 21 And Not IsTwoStage() Then
            'MULTI-UNIT Single Stage

            Stage2Group.Visible = False
            Me.Size = New System.Drawing.Size(360, 690)

        ElseIf Unit_Model = 18 Then
            'DC 2-Stage Rooftops

            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 628)

        ElseIf Unit_Model = 4 Or Unit_Model = 5 Then
            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 746)

        Else
            'Single Stage
            Stage2Group.Visible = False
            Me.Size = New System.Drawing.Size(370, 628)

        End If

        'Put in Code to handle additional Outputs for DC Inverter
        If Unit_Model = 18 Or Unit_Model = 5 Then

            ' Models 18 and 5 move the stage-1 service button and LED onto the form itself at the
            ' top right and hide the stage-2 button. For model 5, the eepromparameters(2) layout
            ' later moves them into ESX1_Position_Group, and that later move is the one that
            ' stays.
            Service1Button.Parent = Me
            Service1Button.Location = New Point(597, 14)
            Service1Button.SendToBack()
            InServiceMode1LED.Parent = Me
            InServiceMode1LED.Location = New Point(665, 21)

            Service2Button.Visible = False

            'Warm Weather Heat Pump
            If eepromparameters(3) = 8 Then
                ' eepromparameters(3) picks the stage title colours for models 18 and 5. All other
                ' models reset both to black, so switching models never leaves coloured titles
                ' behind.
                Stage1Group.ForeColor = Color.DeepPink
                Stage2Group.ForeColor = Color.SteelBlue
            Else
                Stage1Group.ForeColor = Color.HotPink
                Stage2Group.ForeColor = Color.DeepSkyBlue
            End If

            If Unit_Model = 18 Then
                T_Y2A.Visible = False
            Else
                T_Y2A.Visible = True
            End If
        Else
            ' For all other models, the service button and its LED are placed inside
            ' EEV1_Position_Group. Model 21 hides the stage-2 service controls completely.
            Service1Button.Parent = EEV1_Position_Group
            Service1Button.Location = New Point(8, 24)
            InServiceMode1LED.Parent = EEV1_Position_Group
            InServiceMode1LED.Location = New Point(76, 31)

            'NORMAL 
            If Unit_Model = 21 Then
                Service2Button.Visible = False
                InServiceMode2LED.Visible = False
            Else
                Service2Button.Visible = True
            End If
            Stage1Group.ForeColor = Color.Black
            Stage2Group.ForeColor = Color.Black

            T_Y2A.Visible = True

        End If

        ' Current readouts are shown when the display bit is set or for the listed models. Model
        ' 21 always shows stage 1 current but shows stage 2 current only when bit (8, 7) is set.
        If CheckBitParameter(8, 6) Or Unit_Model = 21 Or Unit_Model = 20 Or Unit_Model = 4 Or Unit_Model = 5 Then
            Current1Label.Visible = True
            Current1UnitsLabel.Visible = True
            S1amps.Visible = True
        Else
            Current1Label.Visible = False
            Current1UnitsLabel.Visible = False
            S1amps.Visible = False
        End If

        If CheckBitParameter(8, 7) Or Unit_Model = 20 Or Unit_Model = 4 Or Unit_Model = 5 Then
            Current2Label.Visible = True
            Current2UnitsLabel.Visible = True
            S2amps.Visible = True
        Else
            Current2Label.Visible = False
            Current2UnitsLabel.Visible = False
            S2amps.Visible = False
        End If

        Select Case eepromparameters(2)

            ' eepromparameters(2) values 0 and 1 hide the heat/cool toggle, the hot-water groups
            ' and the reversing-valve groups, and move the remaining groups up. Values above 3
            ' match no case and leave the layout as it was.
            Case 0, 1
                T_O.Visible = False
                HeatLabel.Visible = False
                SlashLabel.Visible = False
                CoolLabel.Visible = False

                DHW1_Group.Visible = False
                ReversingValve1_Group.Visible = False

                Pressures1_Group.Location = New Point(8, 127)
                Temperatures1_Group.Location = New Point(8, 216)

                EEV1_Position_Group.Location = New Point(8, 352)
                SolenoidValve2Group.Visible = False

                ' When eepromparameters(0) = 21, the two EEV groups are titled for heating and
                ' cooling and the second one is hidden. Otherwise EEV2 moves into Stage2Group at
                ' the same height as EEV1 and stays visible.
                If eepromparameters(0) = 21 Then

                    EEV1_Position_Group.Text = "    EEV1 Position (Heating)"
                    EEV2_Position_Group.Text = "    EEV2 Position (Cooling)"
                    EEV2_Position_Group.Visible = False
                    Stage1Group.Height = 430
                    Me.Height = 528

                Else

                    EEV1_Position_Group.Text = "    EEV1 Position"
                    EEV2_Position_Group.Text = "    EEV2 Position"
                    EEV2_Position_Group.Parent = Stage2Group
                    EEV2_Position_Group.Location = New Point(8, 352)
                    EEV2_Position_Group.Visible = True
                    Stage1Group.Height = 432
                    Me.Height = 538
                End If


                'REFRIGERANT SIDE COOLING SHOWN BY ON LEFT & RIGHT AND VICE VERSA

                DHW2_Group.Visible = False

                ReversingValve2_Group.Visible = False

                Pressures2_Group.Location = New Point(8, 127)
                Temperatures2_Group.Location = New Point(8, 216)

                Stage2Group.Height = 432

            Case 2, 3
                ' Values 2 and 3 show the heat/cool toggle and the reversing valves, and shift the
                ' pressure, temperature and valve groups about 50 pixels down to make room.
                T_O.Visible = True
                HeatLabel.Visible = True
                SlashLabel.Visible = True
                CoolLabel.Visible = True

                DHW1_Group.Visible = False
                ReversingValve1_Group.Location = New Point(8, 127)

                Pressures1_Group.Location = New Point(8, 178)
                Temperatures1_Group.Location = New Point(8, 266)

                EEV1_Position_Group.Location = New Point(8, 402)

                Stage2Group.Height = 482

                'REFRIGERANT SIDE COOLING SHOWN BY ON LEFT & RIGHT AND VICE VERSA
                If Unit_Model = 21 Then
                    ' Model 21 stacks EEV2 under EEV1 inside Stage1Group and hides all four ESX
                    ' groups, so a single column shows both valves.
                    ReversingValve1_Group.Visible = True

                    EEV1_Position_Group.Text = "    EEV1 Position (Heating)"
                    EEV2_Position_Group.Text = "    EEV2 Position (Cooling)"
                    EEV2_Position_Group.Parent = Stage1Group
                    EEV2_Position_Group.Location = New Point(8, 478)
                    ESX1_Position_Group.Visible = False
                    ESX2_Position_Group.Visible = False
                    ESX3_Position_Group.Visible = False
                    ESX4_Position_Group.Visible = False
                    SolenoidValve2Group.Visible = False

                    Stage1Group.Height = 556

                    Me.Height = 654

                ElseIf Unit_Model = 4 Then
                    ' Model 4 uses the four ESX groups in two columns, indoor above outdoor. The
                    ' service button and LED of each stage move into that stage's upper group, and
                    ' BringToFront keeps them drawn above the group's other controls.
                    ReversingValve1_Group.Visible = True

                    ESX3_Position_Group.Text = "    EEV3 (OD EEV1) Heating"
                    ESX4_Position_Group.Text = "    EEV4 (OD EEV2) Heating"
                    EEV1_Position_Group.Visible = False
                    EEV2_Position_Group.Visible = False

                    ESX1_Position_Group.Parent = Stage1Group
                    ESX1_Position_Group.Visible = True
                    ESX1_Position_Group.Location = New Point(8, 402)
                    Service1Button.Parent = ESX1_Position_Group
                    Service1Button.BringToFront()
                    InServiceMode1LED.Parent = ESX1_Position_Group
                    InServiceMode1LED.BringToFront()

                    ESX2_Position_Group.Parent = Stage2Group
                    ESX2_Position_Group.Visible = True
                    ESX2_Position_Group.Location = New Point(8, 402)
                    Service2Button.Parent = ESX2_Position_Group
                    Service2Button.BringToFront()
                    InServiceMode2LED.Parent = ESX2_Position_Group
                    InServiceMode2LED.BringToFront()

                    ESX3_Position_Group.Parent = Stage1Group
                    ESX3_Position_Group.Visible = True
                    ESX3_Position_Group.Location = New Point(8, 477)

                    ESX4_Position_Group.Parent = Stage2Group
                    ESX4_Position_Group.Visible = True
                    ESX4_Position_Group.Location = New Point(8, 477)
                    SolenoidValve2Group.Visible = False

                    'Change Heights - New model 330,420,500,570 
                    Stage1Group.Height = 557
                    Stage2Group.Height = 557

                    'OUTDOOR CONTROLS
                    OutdoorTempGroup.Location = New Point(6, 620)
                    OutdoorFanGroup.Location = New Point(6, 666)
                    DefrostGroup.Location = New Point(462, 620)
                    AuxOnlyLabel.Location = New Point(468, 734)
                    AuxOnlyTempDropBox.Location = New Point(581, 734)

                    Me.Height = 788

                ElseIf Unit_Model = 5 Then
                    ReversingValve1_Group.Visible = False

                    OutdoorTempGroup.Visible = True

                    ' Model 5 places three valve groups and the second solenoid group in
                    ' Stage2Group, with only ESX3 in Stage1Group. Stage2Group grows to 680 so all
                    ' of them fit, and the form grows to 832.
                    ESX1_Position_Group.Text = "    EEV1 (ID EEV1) Cascade"
                    ESX2_Position_Group.Text = "    EEV2 (ID EEV2) Cooling"
                    ESX3_Position_Group.Text = "    EEV3 (OD EEV1) Cascade"
                    ESX4_Position_Group.Text = "    EEV4 (OD EEV2) Heating"
                    EEV1_Position_Group.Visible = False
                    EEV2_Position_Group.Visible = False

                    ESX1_Position_Group.Parent = Stage2Group
                    ESX1_Position_Group.Visible = True
                    ESX1_Position_Group.Location = New Point(8, 402)
                    Service1Button.Parent = ESX1_Position_Group
                    Service1Button.BringToFront()
                    InServiceMode1LED.Parent = ESX1_Position_Group
                    InServiceMode1LED.BringToFront()

                    ESX2_Position_Group.Parent = Stage2Group
                    ESX2_Position_Group.Visible = True
                    ESX2_Position_Group.Location = New Point(8, 477)

                    ESX3_Position_Group.Parent = Stage1Group
                    ESX3_Position_Group.Visible = True
                    ESX3_Position_Group.Location = New Point(8, 402)

                    ESX4_Position_Group.Parent = Stage2Group
                    ESX4_Position_Group.Visible = True
                    ESX4_Position_Group.Location = New Point(8, 552)

                    SolenoidValve2Group.Parent = Stage2Group
                    SolenoidValve2Group.Visible = True
                    SolenoidValve2Group.Location = New Point(8, 625)

                    'Change Heights - New model 330,420,500,570 
                    Stage1Group.Height = 482
                    Stage2Group.Height = 680

                    'OUTDOOR CONTROLS
                    OutdoorTempGroup.Location = New Point(6, 550)
                    OutdoorFanGroup.Location = New Point(6, 596)

                    DefrostGroup.Location = New Point(6, 685)
                    AuxOnlyLabel.Location = New Point(240, 552)
                    AuxOnlyTempDropBox.Location = New Point(243, 572)

                    Me.Height = 832

                Else
                    ' Every other model keeps the EEV pair, one per stage at the same height, and
                    ' hides the ESX groups.
                    ReversingValve1_Group.Visible = True
                    EEV2_Position_Group.Parent = Stage2Group
                    EEV2_Position_Group.Location = New Point(8, 402)
                    ESX1_Position_Group.Visible = False
                    ESX2_Position_Group.Visible = False
                    ESX3_Position_Group.Visible = False
                    ESX4_Position_Group.Visible = False

                    'Change Heights - New model 245 & 360
                    Stage1Group.Height = 482
                    Me.Height = 588

                End If


                'REFRIGERANT SIDE COOLING SHOWN BY ON LEFT & RIGHT AND VICE VERSA

                DHW2_Group.Visible = False

                ' Values 2 and 3 also show stage 2's reversing valve and move its pressure and
                ' temperature groups to the same positions as stage 1's.
                ReversingValve2_Group.Visible = True

                ReversingValve2_Group.Location = New Point(8, 127)
                Pressures2_Group.Location = New Point(8, 178)
                Temperatures2_Group.Location = New Point(8, 266)

        End Select

        'Aux Only Set up for Units with Cascade Heating
        auxOnlyTemp = frmCalibration.CalUIntToSingle(eepromparameters(26))

        ' Each accepted temperature maps to a list index of (41 − value) / 4, so 29 selects index
        ' 3 and −7 selects index 12. Setting SelectedIndex raises the list's SelectedIndexChanged
        ' event when the index changes.
        Select Case auxOnlyTemp

            Case -7
                AuxOnlyTempDropBox.SelectedIndex = 12

            Case -3
                AuxOnlyTempDropBox.SelectedIndex = 11

            Case 1
                AuxOnlyTempDropBox.SelectedIndex = 10

            Case 5
                AuxOnlyTempDropBox.SelectedIndex = 9

            Case 9
                AuxOnlyTempDropBox.SelectedIndex = 8

            Case 13
                AuxOnlyTempDropBox.SelectedIndex = 7

            Case 17
                AuxOnlyTempDropBox.SelectedIndex = 6

            Case 21
                AuxOnlyTempDropBox.SelectedIndex = 5

            Case 25
                AuxOnlyTempDropBox.SelectedIndex = 4

            Case 29
                AuxOnlyTempDropBox.SelectedIndex = 3

            Case 33
                AuxOnlyTempDropBox.SelectedIndex = 2

            Case 37
                AuxOnlyTempDropBox.SelectedIndex = 1

            Case 41
                AuxOnlyTempDropBox.SelectedIndex = 0

            Case Else
                'DEFAULT to Previous setting of Aux Only Temp

                If eepromparameters(0) < 65000 Then
                    ' For any other value, while eepromparameters(0) is below 65000, the list
                    ' falls back to −7. That value is written to parameter 26 and the parameters
                    ' are re-read.
                    AuxOnlyTempDropBox.SelectedIndex = 12
                    ChangeParameterValue(26, -7)
                    SendReadParameters()
                End If

        End Select

        If CheckBitParameter(6, 1) Then
            ' The two hot-water enable toggles mirror bits (6, 1) and (6, 2), and only change when
            ' the layout pass runs.
            T_DHW1_EN.Checked = True
            T_DHW1_EN.Image = GrnOn16.Image
        Else
            T_DHW1_EN.Checked = False
            T_DHW1_EN.Image = GrnOff16.Image
        End If

        If CheckBitParameter(6, 2) Then
            T_DHW2_EN.Checked = True
            T_DHW2_EN.Image = GrnOn16.Image
        Else
            T_DHW2_EN.Checked = False
            T_DHW2_EN.Image = GrnOff16.Image
        End If

        'Change Displayed Unit Labels for Pressure and Temperature
        If CheckBitParameter(6, 9) Then
            'metric
            UnitsLabel1.Text = "kPA"
            ' All fourteen unit labels switch together on bit (6, 9). Four are for pressure and
            ' ten for temperature, matching the conversions applied to the readings above.
            UnitsLabel2.Text = "kPA"
            UnitsLabel3.Text = "kPA"
            UnitsLabel4.Text = "kPA"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
            UnitsLabel7.Text = "°C"
            UnitsLabel8.Text = "°C"
            UnitsLabel9.Text = "°C"
            UnitsLabel10.Text = "°C"
            UnitsLabel11.Text = "°C"
            UnitsLabel12.Text = "°C"
            UnitsLabel13.Text = "°C"
            UnitsLabel14.Text = "°C"

        Else
            'US
            UnitsLabel1.Text = "PSIG"
            UnitsLabel2.Text = "PSIG"
            UnitsLabel3.Text = "PSIG"
            UnitsLabel4.Text = "PSIG"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
            UnitsLabel7.Text = "°F"
            UnitsLabel8.Text = "°F"
            UnitsLabel9.Text = "°F"
            UnitsLabel10.Text = "°F"
            UnitsLabel11.Text = "°F"
            UnitsLabel12.Text = "°F"
            UnitsLabel13.Text = "°F"
            UnitsLabel14.Text = "°F"
        End If
        ' The window title joins the model series, size, function and refrigerant texts. It is
        ' updated only during the layout pass.
        Me.Text = Model_Series_Text & "-" & Model_Size_Text & Model_Function_Text & "    " & Refrigerant_Text

    End Sub


End Class
