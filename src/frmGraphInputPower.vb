''' <summary>
''' Input Power Graph: Compressor stage currents (objects 56, 57).
''' </summary>
Public Class frmGraphInputPower

    Private Sub frmGraphInputPower_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Stage 1 Current"), Stage1AmpsChkBox, Stage1Amps, FormatNumber(obj(56).SingleValue, 1), UnitsLabel1, "A")
        GraphValue(Chart1.Series("Stage 2 Current"), Stage2AmpsChkBox, Stage2Amps, FormatNumber(obj(57).SingleValue, 1), UnitsLabel2, "A")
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
