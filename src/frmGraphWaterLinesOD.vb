''' <summary>
''' Outdoor Water Lines Graph: Outdoor water line temperatures O_IN, O_OUT (objects 43, 44) and flow
''' (object 45).
''' </summary>
Public Class frmGraphWaterLinesOD

    Private Sub frmGraphWaterLinesOD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Outdoor In"), O_INChkBox, O_IN, GraphTemp(obj(43).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Outdoor Out"), O_OUTChkBox, O_OUT, GraphTemp(obj(44).SingleValue), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("Outdoor Flow"), OD_FLOWChkBox, OD_FLOW, GraphFlow(obj(45).SingleValue), UnitsLabel3, GraphFlowUnits())
    End Sub
End Class
