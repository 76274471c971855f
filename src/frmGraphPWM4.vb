''' <summary>
''' PWM4 Graph: PWM output 4 (object 66).
''' </summary>
Public Class frmGraphPWM4

    Private Sub frmGraphPWM4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Plots object 66 rounded to one decimal with "%"; a reading of 7.25 shows as about "7.3".
        GraphValue(Chart1.Series("PWM4"), PWM4ChkBox, PWM4, FormatNumber(obj(66).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
