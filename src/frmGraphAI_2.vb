''' <summary>
''' AI2 Graph: Analog input AI2 (object 58) in its own unit.
''' </summary>
Public Class frmGraphAI_2

    Private Sub frmGraphAI_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI2)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI2"), AI2ChkBox, AI2, GraphAI(58), UnitsLabel1, GraphAIUnits(58))
    End Sub
End Class
