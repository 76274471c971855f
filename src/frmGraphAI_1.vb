''' <summary>
''' AI1 Graph: Analog input AI1 (object 57) in its own unit.
''' </summary>
Public Class frmGraphAI_1

    Private Sub frmGraphAI_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI1)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI1"), AI1ChkBox, AI1, GraphAI(57), UnitsLabel1, GraphAIUnits(57))
    End Sub
End Class
