''' <summary>
''' PWM2 Graph: PWM output 2 (object 64).
''' </summary>
Public Class frmGraphPWM2

    Private Sub frmGraphPWM2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Plots object 64 rounded to one decimal with "%"; a reading of 20.04 shows as "20.0".
        GraphValue(Chart1.Series("PWM2"), PWM2ChkBox, PWM2, FormatNumber(obj(64).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
