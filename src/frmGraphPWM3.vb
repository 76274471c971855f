''' <summary>
''' PWM3 Graph: PWM output 3 (object 65).
''' </summary>
Public Class frmGraphPWM3

    Private Sub frmGraphPWM3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Plots object 65 rounded to one decimal with "%"; a reading of 99.96 shows as "100.0".
        GraphValue(Chart1.Series("PWM3"), PWM3ChkBox, PWM3, FormatNumber(obj(65).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
