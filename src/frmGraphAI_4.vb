''' <summary>
''' AI4 Graph: Analog input AI4 (object 60) in its own unit.
''' </summary>
Public Class frmGraphAI_4

    Private Sub frmGraphAI_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI4"), AI4ChkBox, AI4, GraphAI(60), UnitsLabel1, GraphAIUnits(60))
    End Sub
End Class
