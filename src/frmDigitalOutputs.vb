Public Class frmDigitalOutputs
    ''' <summary>
    ''' One row per output: an A_ box (ticked = automatic, Tag = object name) and a state box that
    ''' lights with the output and, while the output is out of service, switches it.
    ''' Indexes holds each row's object, in the order of Autos and States. PHS1, PHS2 and SH
    ''' use the spare objects 36, 50 and 62.
    ''' </summary>
    ReadOnly Indexes() As Integer = {17, 18, 19, 20, 21, 22, 36, 50, 23, 24, 62, 31, 32, 33, 34, 25, 26, 27, 28, 29, 30}
    Private ReadOnly Property Autos As CheckBox()
        Get
            Return New CheckBox() {A_Stage1, A_Stage2, A_RV1, A_RV2, A_SOL1, A_SOL2, A_PHS1, A_PHS2, A_SYSTEM_L, A_ICR, A_SH, A_DO0, A_DO1, A_DO2, A_DO3, A_L1, A_L2, A_L3, A_L4, A_L5, A_L6}
        End Get
    End Property
    Private ReadOnly Property States As CheckBox()
        Get
            Return New CheckBox() {Stage1, Stage2, RV1, RV2, SOL1, SOL2, PHS1, PHS2, SYSTEM_L, ICR, SH, DO0, DO1, DO2, DO3, L1, L2, L3, L4, L5, L6}
        End Get
    End Property

    Private Sub frmDigitalOutputs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub Auto_Click(sender As Object, e As EventArgs) Handles A_Stage1.Click, A_Stage2.Click, A_RV1.Click, A_RV2.Click, A_SOL1.Click, A_SOL2.Click, A_PHS1.Click,
        A_PHS2.Click, A_SYSTEM_L.Click, A_ICR.Click, A_SH.Click, A_DO0.Click, A_DO1.Click, A_DO2.Click, A_DO3.Click, A_L1.Click, A_L2.Click,
        A_L3.Click, A_L4.Click, A_L5.Click, A_L6.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
        States(Array.IndexOf(Autos, sender)).Enabled = Not sender.Checked
    End Sub

    Private Sub State_Click(sender As Object, e As EventArgs) Handles Stage1.Click, Stage2.Click, RV1.Click, RV2.Click, SOL1.Click, SOL2.Click, PHS1.Click,
        PHS2.Click, SYSTEM_L.Click, ICR.Click, SH.Click, DO0.Click, DO1.Click, DO2.Click, DO3.Click, L1.Click, L2.Click, L3.Click,
        L4.Click, L5.Click, L6.Click
        Dim a As CheckBox = Autos(Array.IndexOf(States, sender))
        If Not a.Checked Then SendBoolean("OP", a.Tag, sender.Checked)
    End Sub

    Private Sub ICRSamplingButton_Click(sender As Object, e As EventArgs) Handles ICRSamplingButton.Click
        frmSetICRSampling.Show()
        frmSetICRSampling.BringToFront()
    End Sub

    Sub UpdateForm()
        Dim a() As CheckBox = Autos
        Dim s() As CheckBox = States
        ' A circuit in service (test) mode keeps its stage buttons off, as Service1_Mode and
        ' Service2_Mode leave them; Enable_Auto_Buttons skips them for the same bits.
        If CheckBitParameter(6, 4) Then A_Stage1.Enabled = False
        If CheckBitParameter(6, 5) Then A_Stage2.Enabled = False
        For n As Integer = 0 To a.Length - 1
            Dim i As Integer = Indexes(n)
            ShowAuto(a(n), Not IsOutOfService(i))
            s(n).Checked = obj(i).BoolValue
            s(n).Image = If(s(n).Checked, GrnOn16, GrnOff16)
            s(n).Enabled = a(n).Enabled And Not a(n).Checked
        Next
    End Sub
End Class
