''' <summary>
''' Shows and edits the indoor fan. UpdateForm copies object 64 into the speed box and ON/OFF state,
''' and object 4 into the AR button, then redraws the eight table boxes only when ParameterChanged
''' differs from the value stored last time. Auto boxes send an "OS" boolean with the box's Tag and
''' its inverted check state. Manual speed goes out as "OP" PWM2, and AR as "OP" SYSTEM_AR only
''' while A_SYSTEM_AR is unchecked.
''' </summary>
Public Class frmIndoorFan
    ''' <summary>
    ''' The indoor fan: its speed output (PWM2, %), the AR input and the fan speed table
    ''' (parameters 73-80, speeds up to the 2500 Configuration writes; each box's Tag is its
    ''' parameter).
    ''' </summary>
    Dim OldParameterChanged As Integer = -1

    Private ReadOnly Property TableBoxes As TextBox()
        Get
            Return New TextBox() {FHS_MAX, FHS_G, FHS_Y1_HEAT, FHS_Y2_HEAT, FHS_W2, FHS_Y1_COOL, FHS_Y2_COOL, FHS_AR_ADJUST}
        End Get
    End Property

    Private Sub frmIndoorFan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub Auto_Click(sender As Object, e As EventArgs) Handles A_FAN.Click, A_SYSTEM_AR.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
        ' AR can be clicked only while its auto box is enabled and unchecked. UpdateForm applies
        ' the same rule.
        AR.Enabled = A_SYSTEM_AR.Enabled And Not A_SYSTEM_AR.Checked
    End Sub

    Private Sub AR_Click(sender As Object, e As EventArgs) Handles AR.Click
        If Not A_SYSTEM_AR.Checked Then SendBoolean("OP", "SYSTEM_AR", AR.Checked)
    End Sub

    Private Sub FanSpeed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles FanSpeed.Validating
        ' Nothing is sent unless ValueTyped returns True for the 0 to 100 range.
        If Not ValueTyped(A_FAN, FanSpeed, 0, 100) Then Exit Sub
        SendFloat("OP", "PWM2", Val(FanSpeed.Text))
    End Sub

    Private Sub Table_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles FHS_MAX.Validating, FHS_G.Validating,
        FHS_Y1_HEAT.Validating, FHS_Y2_HEAT.Validating, FHS_W2.Validating, FHS_Y1_COOL.Validating, FHS_Y2_COOL.Validating, FHS_AR_ADJUST.Validating
        SendParameterBox(sender, 0, 2500)
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FanSpeed.KeyPress, FHS_MAX.KeyPress, FHS_G.KeyPress,
        FHS_Y1_HEAT.KeyPress, FHS_Y2_HEAT.KeyPress, FHS_W2.KeyPress, FHS_Y1_COOL.KeyPress, FHS_Y2_COOL.KeyPress, FHS_AR_ADJUST.KeyPress
        NumberKey(Me, e)
    End Sub

    Sub UpdateForm()
        ShowAuto(A_FAN, Not IsOutOfService(64))
        ShowAuto(A_SYSTEM_AR, Not IsOutOfService(4))
        ' A box the user has edited is not overwritten, so typing survives each refresh.
        If Not FanSpeed.Modified Then FanSpeed.Text = FormatNumber(obj(64).SingleValue, 1)
        ' Any speed above 0 shows ON, so 0.0 is the only OFF value.
        FanState.Text = If(obj(64).SingleValue > 0, "ON", "OFF")
        AR.Checked = obj(4).BoolValue
        AR.Image = If(AR.Checked, GrnOn16, GrnOff16)
        AR.Enabled = A_SYSTEM_AR.Enabled And Not A_SYSTEM_AR.Checked

        ' OldParameterChanged starts at -1, so the first call redraws the table unless
        ' ParameterChanged is also -1.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        For Each box As TextBox In TableBoxes
            ShowParameterBox(box)
        Next
    End Sub
End Class
