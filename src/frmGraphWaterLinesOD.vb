''' <summary>
''' Outdoor Water Lines Graph: Outdoor water line temperatures O_IN, O_OUT (objects 43, 44) and flow
''' (object 45).
''' </summary>
Public Class frmGraphWaterLinesOD

    Private Sub frmGraphWaterLinesOD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Outdoor In"), O_INChkBox, O_IN, GraphTemp(obj(43).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Outdoor Out"), O_OUTChkBox, O_OUT, GraphTemp(obj(44).SingleValue), UnitsLabel2, GraphTempUnits())
        GraphValue(Chart1.Series("Outdoor Flow"), OD_FLOWChkBox, OD_FLOW, GraphFlow(obj(45).SingleValue), UnitsLabel3, GraphFlowUnits())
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
