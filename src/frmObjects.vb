''' <summary>
''' The board's object table as last polled: index, name, value, unit and status of each obj().
''' UpdateForms does not call this window, so its own timer refreshes it while it is shown.
''' </summary>
Public Class frmObjects

    Private Sub frmObjects_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        InitUnitNames()
        UpdateTable()
        ObjectsTimer.Enabled = True
    End Sub

    Private Sub ObjectsTimer_Tick(sender As Object, e As EventArgs) Handles ObjectsTimer.Tick
        If Me.Visible Then UpdateTable()
    End Sub

    ''' <summary>
    ''' Names and units are not part of the poll. Reading them for every object queues two
    ''' commands per object ahead of the poll, so it is done only on request.
    ''' </summary>
    Private Sub ReadNamesButton_Click(sender As Object, e As EventArgs) Handles ReadNamesButton.Click
        For i As Integer = 0 To ObjectList.Rows.Count - 1
            PushComd("RN", "RN " + Trim(Str(i)))
            PushComd("RU", "RU " + Trim(Str(i)))
        Next
    End Sub

    Private Sub UpdateTable()
        ' The board's object count from RQ; 102 before it has been read.
        Dim count As Integer = Val(frmJALNODEXMain.ObjectsRead.Text)
        If count < 1 Then count = 102
        If count > obj.Length Then count = obj.Length
        If ObjectList.Rows.Count <> count Then
            ObjectList.Rows.Clear()
            ObjectList.Rows.Add(count)
        End If

        For i As Integer = 0 To count - 1
            Dim cells As DataGridViewCellCollection = ObjectList.Rows(i).Cells
            Dim u As Integer = GetUnitIndex(obj(i).unit)
            Dim status As String = "0x" & Hex(obj(i).status).PadLeft(4, "0"c)
            If IsAlarm(i) Then status = status & " ALARM"
            If IsFault(i) Then status = status & " FAULT"
            If IsOutOfService(i) Then status = status & " MANUAL"
            cells(0).Value = i
            cells(1).Value = obj(i).devName
            cells(2).Value = FormatNumber(obj(i).SingleValue, 2)
            cells(3).Value = obj(i).IntValue
            If u >= 0 Then cells(4).Value = UnitNames(u).name Else cells(4).Value = obj(i).unit
            cells(5).Value = status
        Next
    End Sub
End Class
