''' <summary>
''' Refrigeration Stage 2 Graph: Stage 2 pressures LPS2, HPS2 (objects 53, 54) and
''' evaporating/condensing temperatures (object 69). The pressure difference stays hidden until the
''' main window's units label is double-clicked.
''' </summary>
Public Class frmGraphRefrigerationStage2

    Private Sub frmGraphRefrigerationStage2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("LPS2"), LPS2ChkBox, LPS2, GraphPressure(obj(53).SingleValue), UnitsLabel1, GraphPressureUnits())
        GraphValue(Chart1.Series("HPS2"), HPS2ChkBox, HPS2, GraphPressure(obj(54).SingleValue), UnitsLabel2, GraphPressureUnits())
        GraphValue(Chart1.Series("Evaporating"), EvapTemp2ChkBox, EvapTemp2, GraphTemp(obj(69).SingleValue), UnitsLabel3, GraphTempUnits())
        GraphValue(Chart1.Series("Condensing"), CondTemp2ChkBox, CondTemp2, GraphTemp(obj(69).setpoint), UnitsLabel4, GraphTempUnits())
        GraphValue(Chart1.Series("HPS2 - LPS2"), chkRefDiff1, RefDiff1, GraphPressureDiff(obj(54).SingleValue - obj(53).SingleValue), UnitsLabel5, If(CheckBitParameter(6, 9), "kPa", "psi"))
    End Sub
End Class
