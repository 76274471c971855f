''' <summary>
''' Discharge vs Hot Tank Graph: Discharge pressure HPS1 (object 52) against the hot tank
''' temperature AI5 (object 61).
''' </summary>
Public Class frmGraphDischargeVsHotTank

    Private Sub frmGraphDischargeVsHotTank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Discharge HPS1"), DischargeChkBox, Discharge, GraphPressure(obj(52).SingleValue), UnitsLabel1, GraphPressureUnits())
        GraphValue(Chart1.Series("Hot Tank"), HotTankChkBox, HotTank, GraphTemp(obj(61).SingleValue), UnitsLabel2, GraphTempUnits())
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
