''' <summary>
''' Indoor Water Lines Graph: Indoor water line temperatures I_IN, I_OUT (objects 41, 42) and flow
''' (object 46).
''' </summary>
Public Class frmGraphWaterLinesID

    Private Sub frmGraphWaterLinesID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Indoor In"), I_INChkBox, I_IN, GraphTemp(obj(41).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Indoor Out"), I_OUTChkBox, I_OUT, GraphTemp(obj(42).SingleValue), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("Indoor Flow"), ID_FLOWChkBox, ID_FLOW, GraphFlow(obj(46).SingleValue), UnitsLabel3, GraphFlowUnits())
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
