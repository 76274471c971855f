' Shows live unit readings from the shared obj array in an MDI child form: system mode, compressor
' stage status, suction and discharge pressures, temperatures, EEV positions, fan speed and analog
' inputs. UpdateForm is public and is never called from inside the form, so the host must call it
' again and again to keep the view current. Each call picks metric or imperial output through
' CheckBitParameter(6, 9). Unit labels are only rewritten when the shared ParameterChanged counter
' differs from the form's own copy, which Load seeds with a different value.
Imports ALLETO.Gen2_Objects

Public Class frmViewHP_ATWC

    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm acted on; a mismatch means a new parameter set
    ''' was loaded and the unit labels must be redone.
    ''' </summary>
    Dim OldParameterChanged As UInt16

    Private Sub Datalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' Adding 2 makes the stored copy differ from ParameterChanged, so the first UpdateForm
        ' call after loading always sets the unit labels.
        OldParameterChanged = ParameterChanged + 2


    End Sub

    ''' <summary>
    ''' Rewrites every displayed value from obj on each call. The colour and LED choices come first,
    ''' the numeric fields next, and the unit-label block only runs on a parameter change.
    ''' </summary>
    Public Sub UpdateForm()

        ' When obj(5) is true the inlet and outlet fields are blue and the cool label shows; when
        ' false they are red and the heat label shows.
        If obj(5).BoolValue = True Then
            I_INLabel.ForeColor = Color.RoyalBlue
            I_IN.ForeColor = Color.RoyalBlue
            UnitsLabel4.ForeColor = Color.RoyalBlue
            I_OUTLabel.ForeColor = Color.Blue
            I_OUT.ForeColor = Color.Blue
            UnitsLabel5.ForeColor = Color.Blue
        Else
            I_INLabel.ForeColor = Color.LightCoral
            I_IN.ForeColor = Color.LightCoral
            UnitsLabel4.ForeColor = Color.LightCoral
            I_OUTLabel.ForeColor = Color.Red
            I_OUT.ForeColor = Color.Red
            UnitsLabel5.ForeColor = Color.Red
        End If

        ''*** SYSTEM MODE - BEGIN
        If obj(5).BoolValue = True Then
            SystemModeCoolLabel.Visible = True
            SystemModeHeatLabel.Visible = False
            LEDSystemMode.Image = BlueOn24.Image
        Else
            SystemModeHeatLabel.Visible = True
            SystemModeCoolLabel.Visible = False
            LEDSystemMode.Image = RedOn24.Image
        End If


        ''*** COMPRESSOR STATUS - BEGIN
        If obj(17).BoolValue = True Then  ' ------------------------------- COMPRESSOR STAGE 1 IS STARTED
            LedStage1.Image = GrnOn24.Image
            S1_OnAlarm_Label.Text = "ON"
            S1_OnAlarm_Label.ForeColor = Color.Black
        Else

            ' A running stage shows ON even if an alarm is set. The permanent alarm is only
            ' checked when the stage is stopped, to choose between ALARM with a red LED and OFF.
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) Then
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "ALARM"
                S1_OnAlarm_Label.ForeColor = Color.Red
            Else
                LedStage1.Image = GrnOff24.Image
                S1_OnAlarm_Label.Text = "OFF"
                S1_OnAlarm_Label.ForeColor = Color.Black
            End If

        End If

        If obj(18).BoolValue = True Then  ' ------------------------------- COMPRESSOR STAGE 2 IS STARTED
            LedStage2.Image = GrnOn24.Image
            S2_OnAlarm_Label.Text = "ON"
            S2_OnAlarm_Label.ForeColor = Color.Black
        Else
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) Then
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "ALARM"
                S2_OnAlarm_Label.ForeColor = Color.Red
            Else
                LedStage2.Image = GrnOff24.Image
                S2_OnAlarm_Label.Text = "OFF"
                S2_OnAlarm_Label.ForeColor = Color.Black
            End If
        End If

        ' Metric branch. Gauge psi has 14.7 added to make it absolute, then it is multiplied by
        ' 6.89475729 kPa per psi. For example 50 psig gives 64.7 × 6.89475729 ≈ 446.09, shown as
        ' "446". Readings of zero or below show "0".
        If CheckBitParameter(6, 9) = True Then
            If obj(51).SingleValue > 0 Then
                LPS1.Text = Format(((obj(51).SingleValue + 14.7) * 6.89475729), "####")
            Else
                LPS1.Text = "0"
            End If
            If obj(53).SingleValue > 0 Then
                LPS2.Text = Format(((obj(53).SingleValue + 14.7) * 6.89475729), "####")
            Else
                LPS2.Text = "0"
            End If
            If obj(52).SingleValue > 0 Then
                HPS1.Text = Format(((obj(52).SingleValue + 14.7) * 6.89475729), "####")
            Else
                HPS1.Text = "0"
            End If
            If obj(54).SingleValue > 0 Then
                HPS2.Text = Format(((obj(54).SingleValue + 14.7) * 6.89475729), "####")
            Else
                HPS2.Text = "0"
            End If

            ' Superheat setpoints are temperature differences, so they are only scaled by 5/9 with
            ' no 32 offset. A setpoint of 9 shows as 5.0.
            SH1_Value.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
            SH2_Value.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1)

            ' Absolute temperatures get the full conversion: 50 °F becomes (50 − 32) × 5/9 = 10.0.
            I_IN.Text = FormatNumber((obj(41).SingleValue - 32) * 5 / 9, 1)
            I_OUT.Text = FormatNumber((obj(42).SingleValue - 32) * 5 / 9, 1)

        Else
            ' Imperial branch. Low-side pressures keep one decimal and high-side pressures are
            ' whole numbers; non-positive readings show as zero.
            If obj(51).SingleValue > 0 Then
                LPS1.Text = FormatNumber(obj(51).SingleValue, 1)
            Else
                LPS1.Text = "0.0"
            End If
            If obj(53).SingleValue > 0 Then
                LPS2.Text = FormatNumber(obj(53).SingleValue, 1)
            Else
                LPS2.Text = "0.0"
            End If
            If obj(52).SingleValue > 0 Then
                HPS1.Text = Format(obj(52).SingleValue, "####")
            Else
                HPS1.Text = "0"
            End If
            If obj(54).SingleValue > 0 Then
                HPS2.Text = Format(obj(54).SingleValue, "####")
            Else
                HPS2.Text = "0"
            End If

            SH1_Value.Text = FormatNumber(obj(37).setpoint, 1)
            SH2_Value.Text = FormatNumber(obj(38).setpoint, 1)

            I_IN.Text = FormatNumber(obj(41).SingleValue, 1)
            I_OUT.Text = FormatNumber(obj(42).SingleValue, 1)

        End If

        ' This runs after the value was written, so "NC" replaces any reading when the sensor
        ' reports a fault or parameter bit (9, 4) is clear.
        If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or (CheckBitParameter(9, 4) = False) Then
            I_IN.Text = "NC"
        End If

        If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or (CheckBitParameter(9, 5) = False) Then
            I_OUT.Text = "NC"

        End If

        ' EEV1
        CurrentPosition1.Text = FormatNumber(obj(72).SingleValue, 1)
        ' EEV2
        CurrentPosition2.Text = FormatNumber(obj(73).SingleValue, 1)
        ' EEV3
        CurrentPosition3.Text = FormatNumber(obj(74).SingleValue, 1)
        ' EEV4
        CurrentPosition4.Text = FormatNumber(obj(75).SingleValue, 1)

        ' OD Fan Speed
        ODFanSpeed.Text = FormatNumber(obj(63).SingleValue, 0)

        ' Outdoor Temp
        OutsideTemp.Text = GraphTemp(obj(39).SingleValue)

        ' Evaporating Temp 1
        If CheckBitParameter(6, 9) = True Then
            ' The same object obj(68) feeds two fields: its SingleValue is the evaporating
            ' temperature and its setpoint is shown as the condensing temperature.
            EvaporatingTemp1.Text = FormatNumber(((obj(68).SingleValue - 32) * 5 / 9), 1)
            CondensingTemp1.Text = FormatNumber(((obj(68).setpoint - 32) * 5 / 9), 1)
        Else
            EvaporatingTemp1.Text = FormatNumber(obj(68).SingleValue, 1)
            CondensingTemp1.Text = FormatNumber(obj(68).setpoint, 1)
        End If

        'Vapor Line1
        If CheckBitParameter(6, 9) = True Then
            ' obj(37) supplies both the superheat setpoint above and this vapor line reading from
            ' its SingleValue.
            VaporLineTemp1.Text = FormatNumber(((obj(37).SingleValue - 32) * 5 / 9), 1)
        Else
            VaporLineTemp1.Text = FormatNumber(obj(37).SingleValue, 1)
        End If
        ' A TS1 fault overrides the vapor line reading whatever unit branch ran.
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) Then
            VaporLineTemp1.Text = "NC"
        End If

        ' Evaporating Temp 2
        If CheckBitParameter(6, 9) = True Then
            EvaporatingTemp2.Text = FormatNumber(((obj(69).SingleValue - 32) * 5 / 9), 1)
            CondensingTemp2.Text = FormatNumber(((obj(69).setpoint - 32) * 5 / 9), 1)
        Else
            EvaporatingTemp2.Text = FormatNumber(obj(69).SingleValue, 1)
            CondensingTemp2.Text = FormatNumber(obj(69).setpoint, 1)
        End If
        'Vapor Line2
        If CheckBitParameter(6, 9) = True Then
            VaporLineTemp2.Text = FormatNumber(((obj(38).SingleValue - 32) * 5 / 9), 1)
        Else
            VaporLineTemp2.Text = FormatNumber(obj(38).SingleValue, 1)
        End If
        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) Then
            VaporLineTemp2.Text = "NC"
        End If

        'Analog Input 1
        AI_1.Text = FormatNumber(obj(57).SingleValue, 1)
        'Analog Input 0
        AI_0.Text = FormatNumber(obj(56).SingleValue, 1)

        ' The delta is parsed back from the text already in I_IN and I_OUT, so it depends on the
        ' NC overrides above. Outlet 15.5 and inlet 10.0 give 5.5.
        If (I_IN.Text = "NC") Or (I_OUT.Text = "NC") Then
            I_DELTA.Text = "---"
        Else
            I_DELTA.Text = FormatNumber(CDbl(I_OUT.Text) - CDbl(I_IN.Text), 1)
        End If


        ''*** DISPLAY CURRENT PARAMETER SET ONLY WHEN NEW PARAMETER SET IS LOADED ONTO RENRILIO BOARD
        If OldParameterChanged <> ParameterChanged Then
            ' Storing the new value makes the block below run only once per parameter change.
            OldParameterChanged = ParameterChanged

            ' All three branches, whether obj(84) is 26, 2 or 11, or anything else, leave the
            ' three RCD controls hidden.
            If obj(84).IntValue = 26 Then
                ATWC_CascadeRCD.Visible = False
                ATWC_WarmWeatherRCD.Visible = False
                ATWC_CoolDefrostRCD.Visible = False
            ElseIf obj(84).IntValue = 2 Or obj(84).IntValue = 11 Then
                ATWC_CascadeRCD.Visible = False
                ATWC_WarmWeatherRCD.Visible = False
                ATWC_CoolDefrostRCD.Visible = False
            Else
                ATWC_CascadeRCD.Visible = False
                ATWC_WarmWeatherRCD.Visible = False
                ATWC_CoolDefrostRCD.Visible = False
            End If

            ' These labels follow the same bit that picks the conversions above: °C and kPa when
            ' set, °F and PSIG when clear. They only change on a parameter change.
            If CheckBitParameter(6, 9) Then
                UnitsLabel4.Text = "°C"
                UnitsLabel5.Text = "°C"

                UnitsLabel6.Text = "°C"

                UnitsLabel7.Text = "kPa"
                UnitsLabel8.Text = "kPa"
                UnitsLabel9.Text = "kPa"
                UnitsLabel10.Text = "kPa"

                UnitsLabel12.Text = "°C"
                UnitsLabel13.Text = "°C"

                UnitsLabel14.Text = "°C"
                UnitsLabel15.Text = "°C"

                UnitsLabel16.Text = "°C"
                UnitsLabel17.Text = "°C"
                UnitsLabel18.Text = "°C"

                UnitsLabel19.Text = "°C"
                UnitsLabel20.Text = "°C"
            Else
                UnitsLabel4.Text = "°F"
                UnitsLabel5.Text = "°F"

                UnitsLabel6.Text = "°F"

                UnitsLabel7.Text = "PSIG"
                UnitsLabel8.Text = "PSIG"
                UnitsLabel9.Text = "PSIG"
                UnitsLabel10.Text = "PSIG"

                UnitsLabel12.Text = "°F"
                UnitsLabel13.Text = "°F"

                UnitsLabel14.Text = "°F"
                UnitsLabel15.Text = "°F"

                UnitsLabel16.Text = "°F"
                UnitsLabel17.Text = "°F"
                UnitsLabel18.Text = "°F"

                UnitsLabel19.Text = "°F"
                UnitsLabel20.Text = "°F"
            End If

        End If

    End Sub


    ''' <summary>
    ''' A single click raises this child above the other MDI windows.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double click pushes it behind the other MDI windows.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Me.SendToBack()
    End Sub

End Class
