''' <summary>
''' AI4 Graph: Analog input AI4 (object 60) in its own unit.
''' </summary>
Public Class frmGraphAI_4

    Private Sub frmGraphAI_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI4"), AI4ChkBox, AI4, GraphAI(60), UnitsLabel1, GraphAIUnits(60))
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
