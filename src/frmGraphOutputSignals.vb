''' <summary>
''' Output Signals Graph: Stage, reversing valve and solenoid outputs (objects 17-22) as 0/1 steps.
''' </summary>
Public Class frmGraphOutputSignals

    ''' <summary>
    ''' Prepares the chart, start stamp and clear button; as with the other bit graphs, no RU
    ''' request is pushed on load.
    ''' </summary>
    Private Sub frmGraphOutputSignals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Six unitless 0/1 series read from consecutive object bits 17 to 22, in the same order as the
    ''' series names; series, check box, value label and units label are paired by hand.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Stage 1"), Stage1ChkBox, Stage1, GraphBit(17), UnitsLabel1, "")
        GraphValue(Chart1.Series("Stage 2"), Stage2ChkBox, Stage2, GraphBit(18), UnitsLabel2, "")
        GraphValue(Chart1.Series("RV1"), RV1ChkBox, RV1, GraphBit(19), UnitsLabel3, "")
        GraphValue(Chart1.Series("RV2"), RV2ChkBox, RV2, GraphBit(20), UnitsLabel4, "")
        GraphValue(Chart1.Series("SOL1"), SOL1ChkBox, SOL1, GraphBit(21), UnitsLabel5, "")
        GraphValue(Chart1.Series("SOL2"), SOL2ChkBox, SOL2, GraphBit(22), UnitsLabel6, "")
    End Sub
End Class
