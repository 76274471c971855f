''' <summary>
''' Operation Mode Graph: The operating mode (object 84) and the defrost state (object 88).
''' </summary>
Public Class frmGraphOperationMode

    Private Sub frmGraphOperationMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Operating Mode"), OperatingModeChkBox, OperatingMode, CStr(obj(84).IntValue), UnitsLabel1, "")
        GraphValue(Chart1.Series("Defrost State"), DefrostStateChkBox, DefrostState, CStr(obj(88).IntValue), UnitsLabel2, "")
    End Sub
End Class
