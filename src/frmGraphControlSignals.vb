''' <summary>
''' Control Signals Graph: Thermostat inputs G, Y1, Y2, W2, O, Y1A, Y2A (objects 0, 1, 2, 3, 5, 7,
''' 8) as 0/1 steps.
''' </summary>
Public Class frmGraphControlSignals

    ''' <summary>
    ''' Prepares the chart, the start time stamp and the clear button before the first refresh;
    ''' unlike the AI graphs, it pushes no RU request to the board.
    ''' </summary>
    Private Sub frmGraphControlSignals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Each call feeds one 0/1 series from the bit of one object index with no unit; indexes 4 and
    ''' 6 are skipped, so series, check box, value and units label are paired by hand.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("G"), SystemGChkBox, SystemG, GraphBit(0), UnitsLabel1, "")
        GraphValue(Chart1.Series("Y1"), SystemY1ChkBox, SystemY1, GraphBit(1), UnitsLabel2, "")
        GraphValue(Chart1.Series("Y2"), SystemY2ChkBox, SystemY2, GraphBit(2), UnitsLabel3, "")
        GraphValue(Chart1.Series("W2"), SystemW2ChkBox, SystemW2, GraphBit(3), UnitsLabel4, "")
        GraphValue(Chart1.Series("O"), SystemOChkBox, SystemO, GraphBit(5), UnitsLabel5, "")
        GraphValue(Chart1.Series("Y1A"), SystemY1AChkBox, SystemY1A, GraphBit(7), UnitsLabel6, "")
        GraphValue(Chart1.Series("Y2A"), SystemY2AChkBox, SystemY2A, GraphBit(8), UnitsLabel7, "")
    End Sub
End Class
