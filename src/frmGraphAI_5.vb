''' <summary>
''' AI5 Graph: Analog input AI5 (object 61) in its own unit.
''' </summary>
Public Class frmGraphAI_5

    Private Sub frmGraphAI_5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI5"), AI5ChkBox, AI5, GraphAI(61), UnitsLabel1, GraphAIUnits(61))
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
