''' <summary>
''' ESX1 Graph: ESX1 valve position (object 72).
''' </summary>
Public Class frmGraphESX1

    Private Sub frmGraphESX1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Plots object 72 rounded by FormatNumber to one decimal, so a reading of 37.46 shows as
    ''' "37.5", labelled "%".
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("ESX1 Position"), ESX1PositionChkBox, ESX1Position, FormatNumber(obj(72).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
