''' <summary>
''' BACnet Timeout Graph: The BACnet timeout timer (system timer 43), in seconds.
''' </summary>
Public Class frmGraphBACnetTimeout

    Private Sub frmGraphBACnetTimeout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("BACnet Timeout"), BACnetTimeoutChkBox, BACnetTimeout, CStr(SysTimers(43)), UnitsLabel1, "s")
    End Sub
End Class
