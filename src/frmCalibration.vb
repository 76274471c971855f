''' <summary>
''' The sensor calibration offsets (parameters 183-194, 190 unused). The board stores each as an
''' Int16 in a UInt16 word; editing a value writes it and reads the parameters back.
''' </summary>
Public Class frmCalibration

    Dim OldParameterChanged As UInt16

    ' Parameter index of each grid row.
    Dim CalIndex() As Integer = {183, 184, 185, 186, 187, 188, 189, 191, 192, 193, 194}
    Dim CalNames() As String = {"Suction 1 (LP1)", "Discharge 1 (HP1)", "Suction temp 1 (TS1)",
        "Suction 2 (LP2)", "Discharge 2 (HP2)", "Suction temp 2 (TS2)", "Outdoor ambient (HTS)",
        "Outdoor in (O_IN)", "Outdoor out (O_OUT)", "Indoor in (I_IN)", "Indoor out (I_OUT)"}

    Private Sub Calibration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        Dim i As Integer
        For i = 0 To CalNames.Length - 1
            CalList.Rows.Add(CalNames(i))
            CalList.Rows(i).HeaderCell.Value = CType(CalIndex(i), String)
        Next
        ' Offset so the first UpdateForm shows the stored values.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub

    ''' <summary>
    ''' A stored UInt16 word as its signed (Int16) value: 65529 gives -7, 41 gives 41.
    ''' </summary>
    Public Function CalUIntToSingle(ByVal raw As Integer) As Single
        raw = raw And &HFFFF
        If raw > 32767 Then
            Return raw - 65536
        End If
        Return raw
    End Function

    ''' <summary>
    ''' Shows the stored values again only when a new parameter set has been read.
    ''' </summary>
    Public Sub UpdateForm()
        Dim i As Integer
        If CalList.Rows.Count < CalIndex.Length Then Exit Sub
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        For i = 0 To CalIndex.Length - 1
            CalList.Item(1, i).Value = CalUIntToSingle(eepromparameters(CalIndex(i)))
        Next
    End Sub

    ''' <summary>
    ''' Writes the edited offset; ChangeParameterValue stores a negative value as its UInt16 word.
    ''' </summary>
    Private Sub CalList_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles CalList.CellEndEdit
        ChangeParameterValue(CalIndex(e.RowIndex), CInt(Val(CalList.Item(e.ColumnIndex, e.RowIndex).Value)))
        SendReadParameters()
    End Sub

End Class
