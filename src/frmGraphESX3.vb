''' <summary>
''' ESX3 Graph: ESX3 valve position (object 74).
''' </summary>
Public Class frmGraphESX3

    Private Sub frmGraphESX3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Plots object 74 rounded by FormatNumber to one decimal, so a reading of 80.06 shows as
    ''' "80.1", labelled "%".
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("ESX3 Position"), ESX3PositionChkBox, ESX3Position, FormatNumber(obj(74).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
