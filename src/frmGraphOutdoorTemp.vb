''' <summary>
''' Outdoor Temperature Graph: The outdoor temperature HTS (object 39).
''' </summary>
Public Class frmGraphOutdoorTemp

    Private Sub frmGraphOutdoorTemp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GraphSetUp(Me, Chart1, StartedTimeDateStamp, ClearButton)
    End Sub

    ''' <summary>
    ''' The value and its unit text come from the paired helpers GraphTemp and GraphTempUnits, so a
    ''' change to one belongs with the other.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        GraphValue(Chart1.Series("Outdoor Temp"), OutdoorTempChkBox, OutdoorTemp, GraphTemp(obj(39).SingleValue), UnitsLabel1, GraphTempUnits())
    End Sub
End Class
