''' <summary>
''' PWM1 Graph: PWM output 1 (object 63).
''' </summary>
Public Class frmGraphPWM1

    Private Sub frmGraphPWM1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Plots object 63 rounded to one decimal with "%"; a reading of 55.55 shows as roughly
        ' "55.6".
        GraphValue(Chart1.Series("PWM1"), PWM1ChkBox, PWM1, FormatNumber(obj(63).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
