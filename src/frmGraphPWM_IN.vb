''' <summary>
''' PWM IN Graph: The PWM input (object 55).
''' </summary>
Public Class frmGraphPWM_IN

    Private Sub frmGraphPWM_IN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Plots object 55 rounded to one decimal and labelled "%"; a reading of 64.28 shows as
        ' "64.3".
        GraphValue(Chart1.Series("PWM IN"), PWM_INChkBox, PWM_IN, FormatNumber(obj(55).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
