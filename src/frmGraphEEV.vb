''' <summary>
''' EEV1 Graph: EEV1 valve position (object 70) with the measured superheat (setpoint of object 37)
''' and the superheat setpoint (object 85).
''' </summary>
Public Class frmGraphEEV

    Private Sub frmGraphEEV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("EEV1 Position"), EEV1PositionChkBox, EEV1Position, FormatNumber(obj(70).SingleValue, 1), UnitsLabel1, "%")
        GraphValue(Chart1.Series("Superheat"), Superheat1ChkBox, Superheat1, GraphTempDiff(obj(37).setpoint), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("SH Setpoint"), SH_SetpointChkBox, SH_Setpoint, GraphTempDiff(obj(85).SingleValue), UnitsLabel3, GraphTempUnits())
    End Sub

    Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        GraphClear(Chart1)
    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub
End Class
