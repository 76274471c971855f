''' <summary>
''' Indoor Fan Graph: The indoor fan call, thermostat input G (object 0), as a 0/1 step.
''' </summary>
Public Class frmGraphIndoorFan

    Private Sub frmGraphIndoorFan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Fan Call (G)"), FanCallChkBox, FanCall, GraphBit(0), UnitsLabel1, "")
    End Sub
End Class
