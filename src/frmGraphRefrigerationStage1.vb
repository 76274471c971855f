''' <summary>
''' Refrigeration Stage 1 Graph: Stage 1 pressures LPS1, HPS1 (objects 51, 52) and
''' evaporating/condensing temperatures (object 68).
''' </summary>
Public Class frmGraphRefrigerationStage1

    Private Sub frmGraphRefrigerationStage1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("LPS1"), LPS1ChkBox, LPS1, GraphPressure(obj(51).SingleValue), UnitsLabel1, GraphPressureUnits())
        GraphValue(Chart1.Series("HPS1"), HPS1ChkBox, HPS1, GraphPressure(obj(52).SingleValue), UnitsLabel2, GraphPressureUnits())
        GraphValue(Chart1.Series("Evaporating"), EvapTemp1ChkBox, EvapTemp1, GraphTemp(obj(68).SingleValue), UnitsLabel3, GraphTempUnits())
        GraphValue(Chart1.Series("Condensing"), CondTemp1ChkBox, CondTemp1, GraphTemp(obj(68).setpoint), UnitsLabel4, GraphTempUnits())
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
