''' <summary>
''' ESX2 Graph: ESX2 valve position (object 73).
''' </summary>
Public Class frmGraphESX2

    Private Sub frmGraphESX2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' Plots object 73 rounded by FormatNumber to one decimal, so a reading of 12.34 shows as
    ''' "12.3", labelled "%".
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("ESX2 Position"), ESX2PositionChkBox, ESX2Position, FormatNumber(obj(73).SingleValue, 1), UnitsLabel1, "%")
    End Sub
End Class
