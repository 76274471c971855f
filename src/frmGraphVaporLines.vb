''' <summary>
''' Vapor Line Temperatures Graph: Vapor line temperatures TS1 and TS2 (objects 37, 38). The TS2
''' controls stay hidden until the main window's units label is double-clicked
''' (frmConfiguration.DebugFirmwareReset.vb).
''' </summary>
Public Class frmGraphVaporLines

    Private Sub frmGraphVaporLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("EEV1 Vapor Line"), EEV1VaporLineChkBox, EEV1VaporLine, GraphTemp(obj(37).SingleValue), UnitsLabel1, GraphTempUnits())
        GraphValue(Chart1.Series("EEV2 Vapor Line"), EEV2VaporLineChkBox, EEV2VaporLine, GraphTemp(obj(38).SingleValue), UnitsLabel4, GraphTempUnits())
    End Sub
End Class
