Public Class frmSeries_Residential
    ''' <summary>
    ''' The control panel of every model that does not use frmSeries_ComW (all but 4, 5, 18, 20
    ''' and 21): one refrigeration circuit. A_ boxes are ticked in automatic; unticking one puts
    ''' the object out of service (OS) and the box next to it sends the manual value (OP, or OT
    ''' for the EEV positions).
    ''' </summary>
    Dim ReadyForService1 As Boolean
    ''' <summary>
    ''' -1 never equals ParameterChanged, so the first refresh rebuilds the parameter part.
    ''' </summary>
    Dim OldParameterChanged As Integer = -1

    Private Sub frmSeries_Residential_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        If sizeofparameters = 0 Then SendReadParameters()
        ReadyForService1 = False
        Service1Button.Text = "SERVICE"
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    ' The valve auto boxes and their on/off boxes, in matching order.
    Private ReadOnly Property ValveAutos As CheckBox()
        Get
            Return New CheckBox() {A_RV1, A_RV2, A_SOL1}
        End Get
    End Property
    Private ReadOnly Property ValveToggles As CheckBox()
        Get
            Return New CheckBox() {T_RV1, T_RV2, T_SOL1}
        End Get
    End Property

    ''' <summary>
    ''' Thermostat commands (Tag = object) go to the board only in Manual Override, as on
    ''' frmSeries_ComW. T_DH drives DI_0 (model 12) and T_O_HYD the hydronic O input (DHW_1).
    ''' </summary>
    Private Sub T_Click(sender As Object, e As EventArgs) Handles T_G.Click, T_Y1.Click, T_Y1A.Click, T_Y2.Click,
        T_Y2A.Click, T_W2.Click, T_O.Click, T_O_HYD.Click, T_DH.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            SendBoolean("OP", sender.Tag, sender.Checked)
        End If
    End Sub

    Private Sub T_Y3A_Click(sender As Object, e As EventArgs) Handles T_Y3A.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            ' Y3A drives DO_2 and DO_3 together and L4 the other way, as on frmSeries_ComW.
            SendBoolean("OP", "DO_2", T_Y3A.Checked)
            SendBoolean("OP", "L4", Not T_Y3A.Checked)
            SendBoolean("OP", "DO_3", T_Y3A.Checked)
        End If
    End Sub

    Private Sub A_Valve_Click(sender As Object, e As EventArgs) Handles A_RV1.Click, A_RV2.Click, A_SOL1.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            SendBoolean("OS", sender.Tag, Not sender.Checked)
        End If
        ShowAuto(sender, sender.Checked)
        ValveToggles(Array.IndexOf(ValveAutos, sender)).Enabled = Not sender.Checked
    End Sub

    Private Sub T_Valve_Click(sender As Object, e As EventArgs) Handles T_RV1.Click, T_RV2.Click, T_SOL1.Click
        ' The valve state is sent only while its auto box is off.
        If Not ValveAutos(Array.IndexOf(ValveToggles, sender)).Checked Then
            SendBoolean("OP", sender.Tag, sender.Checked)
        End If
    End Sub

    Private Sub A_Click(sender As Object, e As EventArgs) Handles A_LPS1.Click, A_HPS1.Click, A_LINE_TEMP.Click,
        A_OutdoorTemp.Click, A_PWM_1.Click, A_FAN.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
    End Sub

    Private Sub A_EEV_Click(sender As Object, e As EventArgs) Handles A_EEV1.Click, A_EEV2.Click
        Dim box As TextBox = If(sender Is A_EEV1, ManualPosition1, ManualPosition2)
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
        ' Going to manual starts from the present position, as on frmSeries_ComW.
        If sender.Checked Then
            box.Text = 0
        Else
            box.Text = FormatNumber(obj(ObjectIndex(sender.Tag)).SingleValue, 0)
        End If
    End Sub

    Private Sub ManualPosition_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ManualPosition1.Validating, ManualPosition2.Validating
        Dim a As CheckBox = If(sender Is ManualPosition1, A_EEV1, A_EEV2)
        If Not ValueTyped(a, sender, -1, 100) Then Exit Sub
        SendFloat("OT", a.Tag, Trim(sender.Text))
    End Sub

    ''' <summary>
    ''' Metric entries are kPa absolute; the board takes psig, so 689 kPa is sent as 85.
    ''' </summary>
    Private Sub Pressure_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles LPS1.Validating, HPS1.Validating
        Dim a As CheckBox = If(sender Is LPS1, A_LPS1, A_HPS1)
        If CheckBitParameter(6, 9) Then
            If ValueTyped(a, sender, 0, If(sender Is LPS1, 2000, 4200)) Then
                SendFloat("OP", a.Tag, Math.Max(0, CInt(Val(sender.Text) / 6.89 - 14.7)))
            End If
        ElseIf ValueTyped(a, sender, 0, If(sender Is LPS1, 300, 600)) Then
            SendFloat("OP", a.Tag, Val(sender.Text))
        End If
    End Sub

    ''' <summary>
    ''' The range applies to the number as typed; metric entries are sent in °F.
    ''' </summary>
    Private Sub Temp_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles VaporLineTemp1.Validating, OutdoorTemp.Validating
        Dim a As CheckBox = If(sender Is VaporLineTemp1, A_LINE_TEMP, A_OutdoorTemp)
        If Not ValueTyped(a, sender, If(sender Is VaporLineTemp1, -250, -100), If(sender Is VaporLineTemp1, 250, 300)) Then Exit Sub
        If CheckBitParameter(6, 9) Then
            SendFloat("OP", a.Tag, Val(sender.Text) * 9 / 5 + 32)
        Else
            SendFloat("OP", a.Tag, Val(sender.Text))
        End If
    End Sub

    Private Sub FanSpeed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OutdoorFanSpeed.Validating, IndoorFanSpeed.Validating
        Dim a As CheckBox = If(sender Is OutdoorFanSpeed, A_PWM_1, A_FAN)
        If Not ValueTyped(a, sender, 0, 100) Then Exit Sub
        SendFloat("OP", a.Tag, Val(sender.Text))
        ' The PWM channels form shows the same outdoor fan speed, as frmSeries_ComW keeps it.
        If sender Is OutdoorFanSpeed Then frmPWMChannels.PWM_1.Text = OutdoorFanSpeed.Text
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles LPS1.KeyPress, HPS1.KeyPress,
        VaporLineTemp1.KeyPress, OutdoorTemp.KeyPress, OutdoorFanSpeed.KeyPress, IndoorFanSpeed.KeyPress,
        ManualPosition1.KeyPress, ManualPosition2.KeyPress
        NumberKey(Me, e)
    End Sub

    Private Sub Service1_Click(sender As Object, e As EventArgs) Handles Service1Button.Click
        Service1_Mode()
    End Sub

    ''' <summary>
    ''' Puts the circuit into service (test) mode, as frmSeries_ComW.Service1_Mode does for stage 1:
    ''' the test bit is set, the compressor calls are taken over and switched off, and UpdateForm
    ''' shows the warning once the EEV reads fully open.
    ''' </summary>
    Public Sub Service1_Mode()
        Dim Response = MsgBox("Are you sure you want to enter service mode?",
                              vbOKCancel + vbCritical + vbQuestion + vbDefaultButton1 + vbApplicationModal + vbMsgBoxSetForeground, "Service Mode")
        If Response = vbCancel Then
            Service1Button.Checked = False
            Exit Sub
        End If
        frmServicePopUp.ServiceMessage.Text = "Please wait, unit entering service mode... "
        frmServicePopUp.Show()
        Dim temp1 As UShort
        temp1 = SetBitParameter(OPTIONS_E.DO_TEST, OPTIONS_BITPOS.DO_TEST)
        ChangeParameterValue(OPTIONS_E.DO_TEST, temp1)
        temp1 = ClearBitParameter(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, CHANGE_STATUS_BITPOS.SEND_SERVICE_PARAMETERS)
        ChangeParameterValue(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, temp1)
        SendReadParameters()
        Service1Button.Checked = False
        frmDigitalOutputs.A_Stage1.Enabled = False
        frmDigitalOutputs.Stage1.Enabled = False
        ManualPosition1.Text = 100
        ' Each call is set off before its override goes on, so the compressor stops.
        For Each n As String In New String() {"SYSTEM_Y1", "SYSTEM_Y2", "SYSTEM_Y1A", "SYSTEM_Y2A"}
            SendBoolean("OP", n, False)
            SendBoolean("OS", n, True)
        Next
        ReadyForService1 = False
    End Sub

    Public Sub UpdateForm()
        Dim i As Integer

        For Each a As CheckBox In New CheckBox() {A_RV1, A_RV2, A_SOL1, A_PWM_1, A_FAN, A_LPS1, A_HPS1, A_LINE_TEMP, A_EEV1, A_EEV2, A_OutdoorTemp}
            ShowAuto(a, Not IsOutOfService(ObjectIndex(a.Tag)))
        Next
        ' The toggles show the commanded state while their object is out of service.
        For Each t As CheckBox In New CheckBox() {T_G, T_Y1, T_Y1A, T_Y2, T_Y2A, T_W2, T_O, T_O_HYD, T_DH, T_Y3A, T_RV1, T_RV2, T_SOL1}
            i = ObjectIndex(t.Tag)
            t.Checked = IsOutOfService(i) And obj(i).BoolValue
            t.Image = If(t.Checked, GrnOn24, GrnOff24)
        Next
        For i = 0 To 2
            ValveToggles(i).Enabled = ValveAutos(i).Enabled And Not ValveAutos(i).Checked
        Next

        ' The board's values, except in a box the user is typing in.
        If Not LPS1.Modified Then LPS1.Text = GraphPressure(obj(51).SingleValue)
        If Not HPS1.Modified Then HPS1.Text = GraphPressure(obj(52).SingleValue)
        dP.Text = FormatNumber(obj(52).SingleValue - obj(51).SingleValue, 0)
        If Not VaporLineTemp1.Modified Then
            VaporLineTemp1.Text = GraphTemp(obj(37).SingleValue)
            If CheckTSFault(TS_FAULTS_E.TS1_FAULT) Then VaporLineTemp1.Text = "NC"
        End If
        SH_Value.Text = GraphTempDiff(obj(37).setpoint)
        If Not OutdoorTemp.Modified Then
            OutdoorTemp.Text = GraphTemp(obj(39).SingleValue)
            If CheckTSFault(TS_FAULTS_E.HTS_FAULT) Then OutdoorTemp.Text = "NC"
        End If
        If Not OutdoorFanSpeed.Modified Then OutdoorFanSpeed.Text = FormatNumber(obj(63).SingleValue, 1)
        If Not IndoorFanSpeed.Modified Then IndoorFanSpeed.Text = FormatNumber(obj(64).SingleValue, 1)
        If Not (A_EEV1.Checked Or ManualPosition1.Modified) Then ManualPosition1.Text = FormatNumber(obj(70).SingleValue, 0)
        If Not (A_EEV2.Checked Or ManualPosition2.Modified) Then ManualPosition2.Text = FormatNumber(obj(71).SingleValue, 0)
        EEV1Position.Text = FormatNumber(obj(70).SingleValue, 1)
        EEV2Position.Text = FormatNumber(obj(71).SingleValue, 1)

        LedStage1.Image = If(obj(17).BoolValue, GrnOn24, GrnOff24)
        S1amps.Text = FormatNumber(obj(56).SingleValue, 1)
        SC_Timer1.Text = TimeToStrMins(SysTimers(0))
        If AT_In_Defrost Then
            OperatingMode.Text = "Defrost"
        Else
            Select Case obj(84).IntValue
                Case 2
                    OperatingMode.Text = "Heat"
                Case 3
                    OperatingMode.Text = "Cool"
                Case 5
                    OperatingMode.Text = "Heat & Cool"
                Case 11, 12
                    OperatingMode.Text = "Off"
                Case 26
                    OperatingMode.Text = "Cascade"
                Case Else
                    OperatingMode.Text = "Standby"
            End Select
        End If

        ' Service mode: the board holds bit 6,4 while the circuit is in test. The warning is shown
        ' once, when the EEV reads fully open.
        If CheckBitParameter(6, 4) Then
            InServiceModeLED.Visible = True
            CompressorGroup.BackColor = Color.Silver
            Service1Button.Enabled = False
            If EEV1Position.Text = "100.0" And Not ReadyForService1 Then
                frmServicePopUp.Hide()
                MsgBox("                                        !!!WARNING!!!" + vbCr +
                       "                               UNIT IN SERVICE MODE" + vbCr +
                       "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" + vbCr + vbCr +
                       "*************************IMPORTANT************************" + vbCr +
                       "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" + vbCr +
                       "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" + vbCr +
                       "            HEAT EXCHANGERS TO PREVENT FREEZING AND" + vbCr +
                       "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")
                ReadyForService1 = True
                Service1Button.Text = "SERVICE MODE"
            End If
        Else
            InServiceModeLED.Visible = False
            CompressorGroup.BackColor = SystemColors.Control
            Service1Button.Enabled = True
            Service1Button.Text = "SERVICE"
            ReadyForService1 = False
        End If

        ' Below: only what depends on parameters, rebuilt when ParameterChanged moved.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

        UnitsLabel1.Text = GraphPressureUnits()
        UnitsLabel2.Text = GraphPressureUnits()
        UnitsLabel3.Text = GraphTempUnits()
        UnitsLabel4.Text = GraphTempUnits()
        UnitsLabel5.Text = GraphTempUnits()
        ' The outdoor sensor row shows only when its sensor is enabled (bit 9,2).
        Label5.Visible = CheckBitParameter(9, 2)
        A_OutdoorTemp.Visible = Label5.Visible
        OutdoorTemp.Visible = Label5.Visible
        UnitsLabel5.Visible = Label5.Visible
        ' DH is the hydrostation's dehumidify call (model 12 only).
        T_DH.Visible = (eepromparameters(0) = 12)
    End Sub
End Class
