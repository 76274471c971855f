''' <summary>
''' Refrigeration Stage 1 Graph: Stage 1 pressures LPS1, HPS1 (objects 51, 52) and
''' evaporating/condensing temperatures (object 68).
''' </summary>
Public Class frmGraphRefrigerationStage1

    Private Sub frmGraphRefrigerationStage1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Evaporating and condensing both come from object 68, the first from its single value and the
    ''' second from its setpoint field; pressures go through the paired GraphPressure and
    ''' GraphPressureUnits helpers, temperatures through GraphTemp and GraphTempUnits.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("LPS1"), LPS1ChkBox, LPS1, GraphPressure(obj(51).SingleValue), UnitsLabel1, GraphPressureUnits())
        GraphValue(Chart1.Series("HPS1"), HPS1ChkBox, HPS1, GraphPressure(obj(52).SingleValue), UnitsLabel2, GraphPressureUnits())
        GraphValue(Chart1.Series("Evaporating"), EvapTemp1ChkBox, EvapTemp1, GraphTemp(obj(68).SingleValue), UnitsLabel3, GraphTempUnits())
        GraphValue(Chart1.Series("Condensing"), CondTemp1ChkBox, CondTemp1, GraphTemp(obj(68).setpoint), UnitsLabel4, GraphTempUnits())
    End Sub
End Class
