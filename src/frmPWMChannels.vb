Public Class frmPWMChannels
    ''' <summary>
    ''' The four PWM outputs and the PWM input, in %. An A_ box (Tag = object name) takes a channel
    ''' out of service; its box then sends the typed value.
    ''' </summary>
    Private ReadOnly Property Autos As CheckBox()
        Get
            Return New CheckBox() {A_PWM_1, A_PWM_2, A_PWM_3, A_PWM_4, A_PWM_IN}
        End Get
    End Property
    Private ReadOnly Property Values As TextBox()
        Get
            Return New TextBox() {PWM_1, PWM_2, PWM_3, PWM_4, PWM_IN}
        End Get
    End Property

    Private Sub frmPWMChannels_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub Auto_Click(sender As Object, e As EventArgs) Handles A_PWM_1.Click, A_PWM_2.Click, A_PWM_3.Click, A_PWM_4.Click, A_PWM_IN.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
    End Sub

    Private Sub Value_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_1.Validating, PWM_2.Validating,
        PWM_3.Validating, PWM_4.Validating, PWM_IN.Validating
        Dim a As CheckBox = Autos(Array.IndexOf(Values, sender))
        If Not ValueTyped(a, sender, 0, 100) Then Exit Sub
        SendFloat("OP", a.Tag, Val(sender.Text))
    End Sub

    Private Sub Value_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PWM_1.KeyPress, PWM_2.KeyPress,
        PWM_3.KeyPress, PWM_4.KeyPress, PWM_IN.KeyPress
        NumberKey(Me, e)
    End Sub

    Sub UpdateForm()
        Dim a() As CheckBox = Autos
        Dim v() As TextBox = Values
        For n As Integer = 0 To a.Length - 1
            Dim i As Integer = ObjectIndex(a(n).Tag)
            ShowAuto(a(n), Not IsOutOfService(i))
            ' The board's value, except in a box the user is typing in.
            If Not v(n).Modified Then v(n).Text = FormatNumber(obj(i).SingleValue, 1)
        Next
    End Sub
End Class
