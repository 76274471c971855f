Public Class frmDigitalInputs
    ''' <summary>
    ''' One row per input: an A_ box (ticked = automatic, Tag = object name) and a state box that
    ''' lights with the input and, while the input is out of service, sets its value.
    ''' Indexes holds each row's object, in the order of Autos and States.
    ''' </summary>
    ReadOnly Indexes() As Integer = {11, 12, 10, 9, 15, 16, 49, 4, 0, 1, 2, 5, 3, 7, 8}
    Private ReadOnly Property Autos As CheckBox()
        Get
            Return New CheckBox() {A_PM1, A_PM2, A_IDFLO, A_ODFLO, A_DI0, A_DI1, A_DI2, A_AR, A_G, A_Y1, A_Y2, A_O, A_W2, A_Y1A, A_Y2A}
        End Get
    End Property
    Private ReadOnly Property States As CheckBox()
        Get
            Return New CheckBox() {PM1, PM2, IDFLO, ODFLO, DI0, DI1, DI2, AR, G, Y1, Y2, O, W2, Y1A, Y2A}
        End Get
    End Property

    Private Sub frmDigitalInputs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub Auto_Click(sender As Object, e As EventArgs) Handles A_PM1.Click, A_PM2.Click, A_IDFLO.Click, A_ODFLO.Click,
        A_DI0.Click, A_DI1.Click, A_DI2.Click, A_AR.Click, A_G.Click, A_Y1.Click, A_Y2.Click, A_O.Click, A_W2.Click, A_Y1A.Click, A_Y2A.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
        States(Array.IndexOf(Autos, sender)).Enabled = Not sender.Checked
    End Sub

    Private Sub State_Click(sender As Object, e As EventArgs) Handles PM1.Click, PM2.Click, IDFLO.Click, ODFLO.Click,
        DI0.Click, DI1.Click, DI2.Click, AR.Click, G.Click, Y1.Click, Y2.Click, O.Click, W2.Click, Y1A.Click, Y2A.Click
        Dim a As CheckBox = Autos(Array.IndexOf(States, sender))
        If Not a.Checked Then SendBoolean("OP", a.Tag, sender.Checked)
    End Sub

    Sub UpdateForm()
        Dim a() As CheckBox = Autos
        Dim s() As CheckBox = States
        For n As Integer = 0 To a.Length - 1
            Dim i As Integer = Indexes(n)
            ShowAuto(a(n), Not IsOutOfService(i))
            s(n).Checked = obj(i).BoolValue
            s(n).Image = If(s(n).Checked, GrnOn16, GrnOff16)
            s(n).Enabled = a(n).Enabled And Not a(n).Checked
        Next
    End Sub
End Class
