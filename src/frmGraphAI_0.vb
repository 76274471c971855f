''' <summary>
''' AI0 Graph: Analog input AI0 (object 56) in its own unit.
''' </summary>
Public Class frmGraphAI_0

    Private Sub frmGraphAI_0_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI0)))
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("AI0"), AI0ChkBox, AI0, GraphAI(56), UnitsLabel1, GraphAIUnits(56))
    End Sub
End Class
