''' <summary>
''' HTS / CTS Graph: Temperatures HTS and CTS (objects 39, 40).
''' </summary>
Public Class frmGraphHTS_CTS

    Private Sub frmGraphHTS_CTS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("HTS"), HTSChkBox, HTS, GraphTemp(obj(39).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("CTS"), CTSChkBox, CTS, GraphTemp(obj(40).SingleValue), UnitsLabel2, GraphTempUnits())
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
