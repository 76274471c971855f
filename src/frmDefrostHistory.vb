''' <summary>
''' The board's defrost history. RefreshButton queues RD; when Timer1 pops it, it stops itself and
''' starts DefrostTimer1, which reads the records from SerialPort1 with frmDatalog's helpers and
''' hands the port back at the end.
''' </summary>
Public Class frmDefrostHistory
    ' Bytes read from the port that do not make a whole record yet.
    Dim rxbuf As New List(Of Byte)
    ' Ticks in a row without a byte; the transfer is given up at frmDatalog.LOG_IDLE_TICKS.
    Dim IdleTicks As Integer

    Private Sub frmDefrostHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' The history is read each time the window opens. (PerformClick does nothing before the
        ' window is shown.)
        RefreshButton_Click(Me, EventArgs.Empty)
        UpdateForm()
    End Sub

    Public Sub UpdateForm()
        RefreshButton.Enabled = Not DefrostLogInProgress
        StopButton.Enabled = DefrostLogInProgress
        ' Object 88 is the defrost state, 0 to 8.
        DefrostStateLabel.Text = "Defrost State: " & obj(88).IntValue
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        rxbuf.Clear()
        IdleTicks = 0
        PushComd("RD", "RD")
    End Sub

    ''' <summary>
    ''' Runs only while a transfer is in progress (started by Timer1_Tick when RD is popped).
    ''' </summary>
    Private Sub DefrostTimer1_Tick(sender As Object, e As EventArgs) Handles DefrostTimer1.Tick
        ' Timer1 is stopped during a transfer, so UpdateForm does not run: the buttons are set here.
        RefreshButton.Enabled = False
        StopButton.Enabled = True
        If frmDatalog.ReadLogBytes(rxbuf) > 0 Then IdleTicks = 0 Else IdleTicks = IdleTicks + 1

        Dim ended As Boolean = frmDatalog.TakeLogRecords(rxbuf, DefrostListBox1)
        NumberOfRecords.Text = DefrostListBox1.Items.Count
        If ended Or IdleTicks >= frmDatalog.LOG_IDLE_TICKS Then EndTransfer()
    End Sub

    Private Sub EndTransfer()
        DefrostTimer1.Enabled = False
        rxbuf.Clear()
        IdleTicks = 0
        DefrostLogInProgress = False
        frmDatalog.HandPortBack()
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Stops a transfer: the port goes back to Timer1 at once and K is queued as the next command.
    ''' </summary>
    Private Sub StopButton_Click(sender As Object, e As EventArgs) Handles StopButton.Click
        If DefrostLogInProgress Then
            KillDatalogFlag = True
            EndTransfer()
            PushComd("K", "K")
        End If
    End Sub

    Private Sub EraseButton_Click(sender As Object, e As EventArgs) Handles EraseButton.Click
        Dim response As Integer
        response = MsgBox("Are you sure you want to erase the Defrost History?", MsgBoxStyle.YesNoCancel _
                + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, "Erase Defrost History")
        If (response = MsgBoxResult.Yes) Then
            PushComd("RDE", "RDE")
            DefrostListBox1.Items.Clear()
            NumberOfRecords.Text = "0"
        End If
    End Sub
End Class
