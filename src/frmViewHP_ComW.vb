''' <summary>
''' Commercial W operation: the values of frmViewHP_ATWC (same objects) as one list, a column per
''' stage.
''' </summary>
Public Class frmViewHP_ComW

    Dim RowNames() As String = {"System mode", "Compressor", "Suction pressure (LP)", "Discharge pressure (HP)",
        "Superheat (SH)", "Evaporating temp (EV)", "Condensing temp (CD)", "Vapor line temp (SL)",
        "Current (AI)", "EEV1 / EEV2 position", "EEV3 / EEV4 position", "Indoor water in / out",
        "Indoor water delta", "Outdoor temp", "OD fan speed"}

    Private Sub ViewHP_ComW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        Dim i As Integer
        For i = 0 To RowNames.Length - 1
            With ValueList.Items.Add(RowNames(i))
                .UseItemStyleForSubItems = False
                .SubItems.Add("")
                .SubItems.Add("")
                .SubItems.Add("")
            End With
        Next
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Writes one row: the stage 1 and stage 2 columns and the unit.
    ''' </summary>
    Private Sub ShowRow(ByVal row As Integer, ByVal s1 As String, ByVal s2 As String, ByVal unit As String)
        ValueList.Items(row).SubItems(1).Text = s1
        ValueList.Items(row).SubItems(2).Text = s2
        ValueList.Items(row).SubItems(3).Text = unit
    End Sub

    ''' <summary>
    ''' Pressure as GraphCommon shows it; suction in psig keeps one decimal ("0.0" at zero and
    ''' below), as frmViewHP_ATWC shows it.
    ''' </summary>
    Private Function Pressure(ByVal psig As Single, ByVal metric As Boolean, ByVal suction As Boolean) As String
        If suction And Not metric Then Return FormatNumber(Math.Max(psig, 0), 1)
        Return GraphPressure(psig)
    End Function

    ''' <summary>
    ''' Rewrites every value from obj on each call. Bit 9 of parameter 6 set means metric units.
    ''' </summary>
    Public Sub UpdateForm()
        ' Rows are added in Load; before that there is nothing to show.
        If ValueList.Items.Count < RowNames.Length Then Exit Sub

        Dim metric As Boolean = CheckBitParameter(6, 9)
        Dim tUnit As String = GraphTempUnits()
        Dim pUnit As String = GraphPressureUnits()

        ' obj(5) set means cooling.
        If obj(5).BoolValue Then
            ShowRow(0, "COOLING", "", "")
            ValueList.Items(0).SubItems(1).ForeColor = Color.Blue
        Else
            ShowRow(0, "HEATING", "", "")
            ValueList.Items(0).SubItems(1).ForeColor = Color.Red
        End If

        ' A running stage shows ON; a stopped one shows ALARM while its master alarm is set.
        ShowRow(1, StageText(obj(17).BoolValue, PERMANENT_ALARM_E.EV0_S1Master), StageText(obj(18).BoolValue, PERMANENT_ALARM_E.EV16_S2_Master), "")
        ValueList.Items(1).SubItems(1).ForeColor = IIf(ValueList.Items(1).SubItems(1).Text = "ALARM", Color.Red, Color.Black)
        ValueList.Items(1).SubItems(2).ForeColor = IIf(ValueList.Items(1).SubItems(2).Text = "ALARM", Color.Red, Color.Black)

        ShowRow(2, Pressure(obj(51).SingleValue, metric, True), Pressure(obj(53).SingleValue, metric, True), pUnit)
        ShowRow(3, Pressure(obj(52).SingleValue, metric, False), Pressure(obj(54).SingleValue, metric, False), pUnit)

        ' Superheat is a difference, so it is scaled by 5/9 with no 32 offset.
        ShowRow(4, GraphTempDiff(obj(37).setpoint), GraphTempDiff(obj(38).setpoint), tUnit)

        ' The condensing value is the setpoint of the evaporating object.
        ShowRow(5, GraphTemp(obj(68).SingleValue), GraphTemp(obj(69).SingleValue), tUnit)
        ShowRow(6, GraphTemp(obj(68).setpoint), GraphTemp(obj(69).setpoint), tUnit)

        ShowRow(7, IIf(CheckTSFault(TS_FAULTS_E.TS1_FAULT), "NC", GraphTemp(obj(37).SingleValue)),
                IIf(CheckTSFault(TS_FAULTS_E.TS2_FAULT), "NC", GraphTemp(obj(38).SingleValue)), tUnit)

        ShowRow(8, FormatNumber(obj(56).SingleValue, 1), FormatNumber(obj(57).SingleValue, 1), "A")
        ShowRow(9, FormatNumber(obj(70).SingleValue, 1), FormatNumber(obj(71).SingleValue, 1), "%")
        ShowRow(10, FormatNumber(obj(74).SingleValue, 1), FormatNumber(obj(75).SingleValue, 1), "%")

        ' "NC" when the sensor is faulted or not enabled (bits 4 and 5 of parameter 9).
        Dim iIn As String = GraphTemp(obj(41).SingleValue)
        Dim iOut As String = GraphTemp(obj(42).SingleValue)
        If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or (CheckBitParameter(9, 4) = False) Then iIn = "NC"
        If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or (CheckBitParameter(9, 5) = False) Then iOut = "NC"
        ShowRow(11, iIn, iOut, tUnit)
        ' The delta is taken from the shown values, as frmViewHP_ATWC does.
        If iIn = "NC" Or iOut = "NC" Then
            ShowRow(12, "---", "", tUnit)
        Else
            ShowRow(12, FormatNumber(CDbl(iOut) - CDbl(iIn), 1), "", tUnit)
        End If

        ShowRow(13, GraphTemp(obj(39).SingleValue), "", tUnit)
        ShowRow(14, FormatNumber(obj(63).SingleValue, 0), "", "%")
    End Sub

    Private Function StageText(ByVal running As Boolean, ByVal master As PERMANENT_ALARM_E) As String
        If running Then Return "ON"
        If CheckPermAlarmEvent(master) Then Return "ALARM"
        Return "OFF"
    End Function

End Class
