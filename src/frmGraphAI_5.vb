''' <summary>
''' AI5 Graph: Analog input AI5 (object 61) in its own unit.
''' </summary>
Public Class frmGraphAI_5

    Private Sub frmGraphAI_5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI5"), AI5ChkBox, AI5, GraphAI(61), UnitsLabel1, GraphAIUnits(61))
    End Sub
End Class
