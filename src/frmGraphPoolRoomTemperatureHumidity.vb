''' <summary>
''' Pool Room Temperature and Humidity Graph: Pool room temperature and relative humidity (objects
''' 93, 94).
''' </summary>
Public Class frmGraphPoolRoomTemperatureHumidity

    Private Sub frmGraphPoolRoomTemperatureHumidity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Room Temp"), RoomTempChkBox, RoomTemp, GraphTemp(obj(93).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Room RH"), RoomRHChkBox, RoomRH, FormatNumber(obj(94).SingleValue, 1), UnitsLabel2, "%")
    End Sub

    Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        GraphClear(Chart1)
    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub
End Class
