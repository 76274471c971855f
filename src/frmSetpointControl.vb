Public Class frmSetpointControl
    ''' <summary>
    ''' Hydronic control from setpoints: the hot and cold tank temperatures (AI5 and AI4) and the
    ''' stage setpoints, differentials and Y3A delay (parameters 12-22, stored in °F; each box's
    ''' Tag is its parameter). SetpointsUnitsButton ticked shows °F, unticked °C.
    ''' </summary>
    Dim OldParameterChanged As Integer = -1

    Private ReadOnly Property Setpoints As TextBox()
        Get
            Return New TextBox() {Y1A_SetHeat, Y2A_SetHeat, Y3A_SetHeat, Y1A_SetCool, Y2A_SetCool}
        End Get
    End Property
    Private ReadOnly Property Differentials As TextBox()
        Get
            Return New TextBox() {Y1A_DifHeat, Y2A_DifHeat, Y3A_DifHeat, Y1A_DifCool, Y2A_DifCool}
        End Get
    End Property

    Private Sub frmSetpointControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' The units start as the unit's own (parameter 6 bit 9 is metric).
        SetpointsUnitsButton.Checked = Not CheckBitParameter(6, 9)
        SetpointsUnitsButton.Text = If(SetpointsUnitsButton.Checked, "°F", "°C")
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub SetpointsUnitsButton_Click(sender As Object, e As EventArgs) Handles SetpointsUnitsButton.Click
        SetpointsUnitsButton.Text = If(SetpointsUnitsButton.Checked, "°F", "°C")
        OldParameterChanged = -1
        UpdateForm()
    End Sub

    Private Sub A_Tank_Click(sender As Object, e As EventArgs) Handles A_HotTank.Click, A_ColdTank.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
    End Sub

    Private Sub Tank_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles HotTank.Validating, ColdTank.Validating
        Dim a As CheckBox = If(sender Is HotTank, A_HotTank, A_ColdTank)
        If Not ValueTyped(a, sender, -100, 300) Then Exit Sub
        If SetpointsUnitsButton.Checked Then
            SendFloat("OP", a.Tag, Val(sender.Text))
        Else
            SendFloat("OP", a.Tag, Val(sender.Text) * 9 / 5 + 32)
        End If
    End Sub

    ''' <summary>
    ''' A setpoint typed in °C is stored in °F: 20 °C is written as 68.
    ''' </summary>
    Private Sub Setpoint_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Y1A_SetHeat.Validating,
        Y2A_SetHeat.Validating, Y3A_SetHeat.Validating, Y1A_SetCool.Validating, Y2A_SetCool.Validating
        If SetpointsUnitsButton.Checked Then
            SendParameterBox(sender, 0, 255)
        ElseIf sender.Modified Then
            sender.Modified = False
            If ValueInRange(sender, -17.7, 123.8) Then ChangeParameterValue(CInt(sender.Tag), Val(sender.Text) * 9 / 5 + 32)
            SendReadParameters()
        End If
    End Sub

    ''' <summary>
    ''' A differential has no 32 offset: 5 °C is written as 9 °F.
    ''' </summary>
    Private Sub Differential_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Y1A_DifHeat.Validating,
        Y2A_DifHeat.Validating, Y3A_DifHeat.Validating, Y1A_DifCool.Validating, Y2A_DifCool.Validating
        If SetpointsUnitsButton.Checked Then
            SendParameterBox(sender, 0, 255)
        Else
            SendParameterBox(sender, 0, 141.6, 9 / 5)
        End If
    End Sub

    Private Sub Y3A_Delay_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Y3A_Delay.Validating
        SendParameterBox(Y3A_Delay, 0, 255)
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles HotTank.KeyPress, ColdTank.KeyPress,
        Y1A_SetHeat.KeyPress, Y1A_DifHeat.KeyPress, Y2A_SetHeat.KeyPress, Y2A_DifHeat.KeyPress, Y3A_SetHeat.KeyPress,
        Y3A_DifHeat.KeyPress, Y3A_Delay.KeyPress, Y1A_SetCool.KeyPress, Y1A_DifCool.KeyPress, Y2A_SetCool.KeyPress, Y2A_DifCool.KeyPress
        NumberKey(Me, e)
    End Sub

    Sub UpdateForm()
        ShowAuto(A_HotTank, Not IsOutOfService(61))
        ShowAuto(A_ColdTank, Not IsOutOfService(60))
        ' The board's values, except in a box the user is typing in.
        If Not HotTank.Modified Then
            HotTank.Text = GraphTemp(obj(61).SingleValue, Not SetpointsUnitsButton.Checked)
            If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) Then HotTank.Text = "NC"
        End If
        If Not ColdTank.Modified Then
            ColdTank.Text = GraphTemp(obj(60).SingleValue, Not SetpointsUnitsButton.Checked)
            If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) Then ColdTank.Text = "NC"
        End If

        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        For Each box As TextBox In Setpoints
            If Not box.Modified Then box.Text = GraphTemp(eepromparameters(CInt(box.Tag)), Not SetpointsUnitsButton.Checked)
        Next
        For Each box As TextBox In Differentials
            ShowParameterBox(box, If(SetpointsUnitsButton.Checked, 1, 9 / 5))
        Next
        ShowParameterBox(Y3A_Delay)
    End Sub
End Class
