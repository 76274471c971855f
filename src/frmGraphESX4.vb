''' <summary>
''' ESX4 Graph: ESX4 valve position (object 75).
''' </summary>
Public Class frmGraphESX4

    Private Sub frmGraphESX4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Plots object 75 rounded by FormatNumber to one decimal, so a reading of 49.95 shows as
    ''' "50.0", labelled "%".
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("ESX4 Position"), ESX4PositionChkBox, ESX4Position, FormatNumber(obj(75).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
