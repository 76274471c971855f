Public Class frmSetICRSampling
    ''' <summary>
    ''' The ICR output and its sampling cycle: ON time in seconds (parameter 28) and OFF time in
    ''' minutes (parameter 29); each box's Tag is its parameter.
    ''' </summary>
    Dim OldParameterChanged As Integer = -1

    Private Sub frmSetICRSampling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub A_ICR_Click(sender As Object, e As EventArgs) Handles A_ICR.Click
        SendBoolean("OS", "ICR", Not A_ICR.Checked)
        ShowAuto(A_ICR, A_ICR.Checked)
        ICR.Enabled = Not A_ICR.Checked
    End Sub

    Private Sub ICR_Click(sender As Object, e As EventArgs) Handles ICR.Click
        If Not A_ICR.Checked Then SendBoolean("OP", "ICR", ICR.Checked)
    End Sub

    Private Sub Time_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ICR_OnTime.Validating, ICR_OffTime.Validating
        SendParameterBox(sender, 0, 255)
    End Sub

    Private Sub Time_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ICR_OnTime.KeyPress, ICR_OffTime.KeyPress
        NumberKey(Me, e)
    End Sub

    Sub UpdateForm()
        ShowAuto(A_ICR, Not IsOutOfService(24))
        ICR.Checked = obj(24).BoolValue
        ICR.Image = If(ICR.Checked, GrnOn16, GrnOff16)
        ICR.Enabled = A_ICR.Enabled And Not A_ICR.Checked

        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        ShowParameterBox(ICR_OnTime)
        ShowParameterBox(ICR_OffTime)
    End Sub
End Class
