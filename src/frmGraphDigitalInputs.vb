''' <summary>
''' Digital Inputs Graph: Flow switches, phase and compressor monitors and DI0-DI2 (objects 9-16,
''' 49) as 0/1 steps.
''' </summary>
Public Class frmGraphDigitalInputs

    ''' <summary>
    ''' Prepares the chart, start stamp and clear button; no RU request is pushed here, unlike the
    ''' AI graphs.
    ''' </summary>
    Private Sub frmGraphDigitalInputs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Nine unitless bit series; the object indexes run 9 to 16 and then jump to 49 for DI2, so
    ''' each call's series name, check box, value label, units label and index must be kept matched
    ''' by hand.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("OD Flow"), ODFlowChkBox, ODFlow, GraphBit(9), UnitsLabel1, "")
        GraphValue(Chart1.Series("ID Flow"), IDFlowChkBox, IDFlow, GraphBit(10), UnitsLabel2, "")
        GraphValue(Chart1.Series("Phase Mon 1"), PM1ChkBox, PM1, GraphBit(11), UnitsLabel3, "")
        GraphValue(Chart1.Series("Phase Mon 2"), PM2ChkBox, PM2, GraphBit(12), UnitsLabel4, "")
        GraphValue(Chart1.Series("Comp Mon 1"), CM1ChkBox, CM1, GraphBit(13), UnitsLabel5, "")
        GraphValue(Chart1.Series("Comp Mon 2"), CM2ChkBox, CM2, GraphBit(14), UnitsLabel6, "")
        GraphValue(Chart1.Series("DI0"), DI0ChkBox, DI0, GraphBit(15), UnitsLabel7, "")
        GraphValue(Chart1.Series("DI1"), DI1ChkBox, DI1, GraphBit(16), UnitsLabel8, "")
        GraphValue(Chart1.Series("DI2"), DI2ChkBox, DI2, GraphBit(49), UnitsLabel9, "")
    End Sub
End Class
