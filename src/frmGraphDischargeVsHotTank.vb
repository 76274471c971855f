''' <summary>
''' Discharge vs Hot Tank Graph: Discharge pressure HPS1 (object 52) against the hot tank
''' temperature AI5 (object 61).
''' </summary>
Public Class frmGraphDischargeVsHotTank

    Private Sub frmGraphDischargeVsHotTank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Discharge HPS1"), DischargeChkBox, Discharge, GraphPressure(obj(52).SingleValue), UnitsLabel1, GraphPressureUnits())
        GraphValue(Chart1.Series("Hot Tank"), HotTankChkBox, HotTank, GraphTemp(obj(61).SingleValue), UnitsLabel2, GraphTempUnits())
    End Sub
End Class
