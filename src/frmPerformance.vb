''' <summary>
''' Performance: Capacity from the indoor water (I_OUT - I_IN, objects 42 - 41, times ID_FLOW 46)
''' and the compressor currents (objects 56, 57).
''' </summary>
Public Class frmPerformance

    Private Sub frmPerformance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ' The main window calls this on every update, but points are added only when the graphs
    ' refresh, so the trace follows the graph refresh rate.
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Capacity"), CapacityChkBox, Capacity, CapacityValue(), UnitsLabel1, CapacityUnits(), frmJALNODEXMain.RefreshGraphs)
        GraphValue(Chart1.Series("Stage 1 Current"), Stage1AmpsChkBox, Stage1Amps, FormatNumber(obj(56).SingleValue, 1), UnitsLabel2, "A", frmJALNODEXMain.RefreshGraphs)
        GraphValue(Chart1.Series("Stage 2 Current"), Stage2AmpsChkBox, Stage2Amps, FormatNumber(obj(57).SingleValue, 1), UnitsLabel3, "A", frmJALNODEXMain.RefreshGraphs)
    End Sub

    ' 500 x GPM x ΔT °F gives BTU/h; metric gives kW as 4.186 x L/s x ΔT °C. For example,
    ' 10 GPM warmed by 10 °F is 50000 BTU/h.
    Function CapacityValue() As String
        Dim dT As Single = obj(42).SingleValue - obj(41).SingleValue
        If CheckBitParameter(6, 9) Then Return FormatNumber(4.186 * obj(46).SingleValue * 0.0630902 * dT * 5 / 9, 2)
        Return Format(500 * obj(46).SingleValue * dT, "0")
    End Function

    Function CapacityUnits() As String
        If CheckBitParameter(6, 9) Then Return "kW"
        Return "BTU/h"
    End Function
End Class
