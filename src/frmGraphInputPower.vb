''' <summary>
''' Input Power Graph: Compressor stage currents (objects 56, 57).
''' </summary>
Public Class frmGraphInputPower

    Private Sub frmGraphInputPower_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Both currents are read from objects 56 and 57, the same indexes the AI0 and AI1 graphs plot,
    ''' rounded to one decimal and labelled amps, so 12.04 shows as "12.0".
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Stage 1 Current"), Stage1AmpsChkBox, Stage1Amps, FormatNumber(obj(56).SingleValue, 1), UnitsLabel1, "A")
        GraphValue(Chart1.Series("Stage 2 Current"), Stage2AmpsChkBox, Stage2Amps, FormatNumber(obj(57).SingleValue, 1), UnitsLabel2, "A")
    End Sub
End Class
