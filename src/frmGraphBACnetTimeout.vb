''' <summary>
''' BACnet Timeout Graph: The BACnet timeout timer (system timer 43), in seconds.
''' </summary>
Public Class frmGraphBACnetTimeout

    Private Sub frmGraphBACnetTimeout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("BACnet Timeout"), BACnetTimeoutChkBox, BACnetTimeout, CStr(SysTimers(43)), UnitsLabel1, "s")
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
