''' <summary>
''' EEV2 Graph: EEV2 valve position (object 71) with the measured superheat (setpoint of object 38)
''' and the superheat setpoint (object 85).
''' </summary>
Public Class frmGraphEEV2

    Private Sub frmGraphEEV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("EEV2 Position"), EEV2PositionChkBox, EEV2Position, FormatNumber(obj(71).SingleValue, 1), UnitsLabel1, "%")
        GraphValue(Chart1.Series("Superheat"), Superheat2ChkBox, Superheat2, GraphTempDiff(obj(38).setpoint), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("SH Setpoint"), SH_SetpointChkBox, SH_Setpoint, GraphTempDiff(obj(85).SingleValue), UnitsLabel3, GraphTempUnits())
    End Sub
End Class
