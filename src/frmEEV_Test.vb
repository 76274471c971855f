''' <summary>
''' Drives EEV1 or EEV2 to a typed position (takes the valve out of automatic) and shows the
''' positions the board reports (obj 70 and 71). Its Name is "frmEEV2", the key the layout files
''' use; UpdateForms does not refresh it, so its own timer does.
''' </summary>
Public Class frmEEV_Test

    Private Sub EEV_Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        UpdateForm()
    End Sub

    Public Sub UpdateForm()
        EEV1Position.Text = FormatNumber(obj(70).SingleValue, 1)
        EEV2Position.Text = FormatNumber(obj(71).SingleValue, 1)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateForm()
    End Sub

    Private Sub EEV1GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV1GoButton.Click
        If Not ValueInRange(EEV1Target, -1, 100) Then Exit Sub
        SendBoolean("OS", "EEV1_POS", True)
        SendFloat("OT", "EEV1_POS", Trim(EEV1Target.Text))
    End Sub

    Private Sub EEV2GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV2GoButton.Click
        If Not ValueInRange(EEV2Target, -1, 100) Then Exit Sub
        SendBoolean("OS", "EEV2_POS", True)
        SendFloat("OT", "EEV2_POS", Trim(EEV2Target.Text))
    End Sub

End Class
