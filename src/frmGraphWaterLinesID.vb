''' <summary>
''' Indoor Water Lines Graph: Indoor water line temperatures I_IN, I_OUT (objects 41, 42) and flow
''' (object 46).
''' </summary>
Public Class frmGraphWaterLinesID

    Private Sub frmGraphWaterLinesID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Indoor In"), I_INChkBox, I_IN, GraphTemp(obj(41).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Indoor Out"), I_OUTChkBox, I_OUT, GraphTemp(obj(42).SingleValue), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("Indoor Flow"), ID_FLOWChkBox, ID_FLOW, GraphFlow(obj(46).SingleValue), UnitsLabel3, GraphFlowUnits())
    End Sub
End Class
