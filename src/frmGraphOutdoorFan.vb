''' <summary>
''' Outdoor Fan Graph: The outdoor fan output PWM1 (object 63).
''' </summary>
Public Class frmGraphOutdoorFan

    Private Sub frmGraphOutdoorFan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Outdoor Fan PWM1"), OutdoorFanChkBox, OutdoorFan, FormatNumber(obj(63).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
