''' <summary>
''' AI3 Graph: Analog input AI3 (object 59) in its own unit.
''' </summary>
Public Class frmGraphAI_3

    Private Sub frmGraphAI_3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI3)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI3"), AI3ChkBox, AI3, GraphAI(59), UnitsLabel1, GraphAIUnits(59))
    End Sub
End Class
