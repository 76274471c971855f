''' <summary>
''' HTS / CTS Graph: The hot and cold tank temperatures, AI5 Hot_Tank(HTS) and AI4 Cold_Tank(CTS)
''' (objects 61, 60).
''' </summary>
Public Class frmGraphHTS_CTS

    Private Sub frmGraphHTS_CTS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("HTS"), HTSChkBox, HTS, GraphTemp(obj(61).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("CTS"), CTSChkBox, CTS, GraphTemp(obj(60).SingleValue), UnitsLabel2, GraphTempUnits())
    End Sub
End Class
