''' <summary>
''' Shared by the graph windows: their Load, the values in the units the program shows (bit 9 of
''' parameter 6 selects metric, converted as frmSeries_ComW and frmWater_Lines do) and the
''' per-series point logic of frmGraphLeakDetector.
''' </summary>
Module GraphCommon

    ' The Load of every graph window: a child of the main window with its start stamp and values;
    ' Clear empties the chart, a click brings the window to the front, a double-click sends it
    ' back.
    Sub GraphSetUp(f As Object, chart As DataVisualization.Charting.Chart, started As Label, clear As Button)
        f.MdiParent = frmJALNODEXMain
        started.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        f.UpdateForm()
        AddHandler clear.Click, Sub() GraphClear(chart)
        For Each c As Control In New Control() {f, chart}
            AddHandler c.Click, Sub() f.BringToFront()
            AddHandler c.DoubleClick, Sub() f.SendToBack()
        Next
    End Sub

    ' Shows the text in the value label and the units in its label. While the box is ticked the
    ' series is enabled and gets the shown value as a point; unticked, it is hidden and gets none.
    Sub GraphValue(s As DataVisualization.Charting.Series, box As CheckBox, value As Label, text As String, units As Label, unitsText As String, Optional addPoint As Boolean = True)
        value.Text = text
        units.Text = unitsText
        s.Enabled = box.Checked
        If box.Checked And addPoint And IsNumeric(text) Then s.Points.AddY(CDbl(text))
    End Sub

    Sub GraphClear(chart As DataVisualization.Charting.Chart)
        For Each s As DataVisualization.Charting.Series In chart.Series
            s.Points.Clear()
        Next
    End Sub

    ' A temperature kept in °F, in °C when metric (as parameter 6 says, unless metric is given). For
    ' example, 50 °F shows as 10.0 °C.
    Function GraphTemp(f As Single, Optional metric As Boolean? = Nothing) As String
        If If(metric, CheckBitParameter(6, 9)) Then Return FormatNumber((f - 32) * 5 / 9, 1)
        Return FormatNumber(f, 1)
    End Function

    ' A temperature difference (superheat) in °F: scaled by 5/9 with no 32 offset.
    Function GraphTempDiff(d As Single) As String
        If CheckBitParameter(6, 9) Then Return FormatNumber(d * 5 / 9, 1)
        Return FormatNumber(d, 1)
    End Function

    Function GraphTempUnits() As String
        If CheckBitParameter(6, 9) Then Return "°C"
        Return "°F"
    End Function

    ' A pressure kept in psig. Metric adds 14.7 for absolute before the kPa factor; zero or below
    ' shows "0", as on the control panels.
    Function GraphPressure(p As Single) As String
        If p <= 0 Then Return "0"
        If CheckBitParameter(6, 9) Then Return Format((p + 14.7) * 6.89475729, "####")
        If p > 100 Then Return Format(p, "####")
        Return FormatNumber(p, 1)
    End Function

    ' A pressure parameter (whole psig), such as a cutout: in metric the absolute pressure in kPa.
    Function GraphPressureParameter(psig As Integer) As String
        If CheckBitParameter(6, 9) Then Return Format((psig + 14.7) * 6.89475729, "####")
        Return CStr(psig)
    End Function

    ' A pressure difference in psi: the kPa factor alone.
    Function GraphPressureDiff(d As Single) As String
        If CheckBitParameter(6, 9) Then Return Format(d * 6.89475729, "0")
        Return FormatNumber(d, 1)
    End Function

    Function GraphPressureUnits() As String
        If CheckBitParameter(6, 9) Then Return "kPa"
        Return "PSIG"
    End Function

    ' A flow kept in GPM; 0.0630902 L/s is one US gallon per minute.
    Function GraphFlow(gpm As Single) As String
        If CheckBitParameter(6, 9) Then Return FormatNumber(gpm * 0.0630902, 3)
        Return FormatNumber(gpm, 1)
    End Function

    Function GraphFlowUnits() As String
        If CheckBitParameter(6, 9) Then Return "L/s"
        Return "GPM"
    End Function

    ' As frmAnalogInputs shows them, the tanks (AI5 with bit 6 of parameter 6, AI4 with bits 6 and
    ' 1) are temperatures in °F or °C, whatever their unit.
    Private Function GraphTank(i As Integer) As Boolean
        Return CheckBitParameter(6, 6) And (i = OBJECT_INDEX_E.AI5 Or (i = OBJECT_INDEX_E.AI4 And CheckBitParameter(6, 1)))
    End Function

    ' An analog input in its own unit, formatted as frmAnalogInputs does.
    Function GraphAI(i As Integer) As String
        If GraphTank(i) Then Return GraphTemp(obj(i).SingleValue)
        If obj(i).unit = 62 Then Return FormatNumber((obj(i).SingleValue - 32) * 5 / 9, 1)
        If obj(i).unit = 64 Then Return FormatNumber(obj(i).SingleValue, 1)
        Return FormatNumber(obj(i).SingleValue, 2)
    End Function

    Function GraphAIUnits(i As Integer) As String
        If GraphTank(i) Then Return GraphTempUnits()
        Dim u As Integer = GetUnitIndex(obj(i).unit)
        If u < 0 Then Return ""
        Return UnitNames(u).name
    End Function

    ' An on/off object as a 0/1 step.
    Function GraphBit(i As Integer) As String
        If obj(i).BoolValue Then Return "1"
        Return "0"
    End Function

End Module
