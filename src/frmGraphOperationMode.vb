''' <summary>
''' Operation Mode Graph: The operating mode (object 84) and the defrost state (object 88).
''' </summary>
Public Class frmGraphOperationMode

    Private Sub frmGraphOperationMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Operating Mode"), OperatingModeChkBox, OperatingMode, CStr(obj(84).IntValue), UnitsLabel1, "")
        GraphValue(Chart1.Series("Defrost State"), DefrostStateChkBox, DefrostState, CStr(obj(88).IntValue), UnitsLabel2, "")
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
