''' <summary>
''' Vapor Line Temperatures Graph: Vapor line temperatures TS1 and TS2 (objects 37, 38). The TS2
''' controls stay hidden until the main window's units label is double-clicked
''' (frmConfiguration.3.vb).
''' </summary>
Public Class frmGraphVaporLines

    Private Sub frmGraphVaporLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("EEV1 Vapor Line"), EEV1VaporLineChkBox, EEV1VaporLine, GraphTemp(obj(37).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("EEV2 Vapor Line"), EEV2VaporLineChkBox, EEV2VaporLine, GraphTemp(obj(38).SingleValue), UnitsLabel4, GraphTempUnits())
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
