''' <summary>
''' The board's system timers (SysTimers, seconds), named from STIMERS_E. Typing a new number of
''' seconds sets that timer on the board (WT) and reads it back (RTX).
''' </summary>
Public Class frmSystemTimers

    Private Sub frmSystemTimers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        UpdateForm()
    End Sub

    Public Sub UpdateForm()
        ' A row for each timer the board sends; timers without a STIMERS_E member get an empty name.
        For t As Integer = TimerList.Rows.Count To SysTimerCount - 1
            TimerList.Rows.Add(t, [Enum].GetName(GetType(STIMERS_E), t), "", "")
        Next
        For t As Integer = 0 To TimerList.Rows.Count - 1
            ' The cell being typed in is left alone.
            If TimerList.IsCurrentCellInEditMode AndAlso TimerList.CurrentCell.RowIndex = t Then Continue For
            TimerList.Rows(t).Cells(2).Value = SysTimers(t)
            TimerList.Rows(t).Cells(3).Value = TimeToStrHours(SysTimers(t))
        Next
    End Sub

    Private Sub TimerList_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles TimerList.CellEndEdit
        Dim t As Integer = e.RowIndex
        Dim v As Long = Val(TimerList.Rows(t).Cells(2).Value)
        PushComd("WT", "WT " & Str(t) & " " & Str(v))
        PushComd("RTX", "RTX " & Trim(Str(t)))
    End Sub
End Class
