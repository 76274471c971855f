''' <summary>
''' EEV1 Graph: EEV1 valve position (object 70) with the measured superheat (setpoint of object 37)
''' and the superheat setpoint (object 85).
''' </summary>
Public Class frmGraphEEV

    Private Sub frmGraphEEV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("EEV1 Position"), EEV1PositionChkBox, EEV1Position, FormatNumber(obj(70).SingleValue, 1), UnitsLabel1, "%")
        GraphValue(Chart1.Series("Superheat"), Superheat1ChkBox, Superheat1, GraphTempDiff(obj(37).setpoint), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("SH Setpoint"), SH_SetpointChkBox, SH_Setpoint, GraphTempDiff(obj(85).SingleValue), UnitsLabel3, GraphTempUnits())
    End Sub
End Class
