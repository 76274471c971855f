''' <summary>
''' Pool Room Temperature and Humidity Graph: Pool room temperature and relative humidity (objects
''' 93, 94).
''' </summary>
Public Class frmGraphPoolRoomTemperatureHumidity

    Private Sub frmGraphPoolRoomTemperatureHumidity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Room Temp"), RoomTempChkBox, RoomTemp, GraphTemp(obj(93).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("Room RH"), RoomRHChkBox, RoomRH, FormatNumber(obj(94).SingleValue, 1), UnitsLabel2, "%")
    End Sub
End Class
