''' <summary>
''' The board's data log. The read button queues RL; when Timer1 pops it, it stops itself and
''' starts DatalogTimer1, which reads the framed records from SerialPort1 (the receive engine
''' ignores the port while DataLogInProgress is set) and hands the port back at the end.
''' frmDefrostHistory reads RD the same way with the Shared helpers below.
''' </summary>
Public Class frmDatalog
    ''' <summary>
    ''' The most bytes found waiting at one tick during the current transfer. Cleared when RL is
    ''' popped.
    ''' </summary>
    Public ReadBytesHighest As Integer
    ' Bytes read from the port that do not make a whole record yet.
    Dim rxbuf As New List(Of Byte)
    ' Ticks in a row without a byte. At LOG_IDLE_TICKS the transfer is given up.
    Dim IdleTicks As Integer
    Dim OldParameterChanged As UShort

    ' 100 ticks of 50 ms: 5 seconds without data ends a transfer that never sends its end record.
    Friend Const LOG_IDLE_TICKS As Integer = 100

    Private Sub frmDatalog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' The offset keeps the first UpdateForm from seeing a match.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub

    Public Sub UpdateForm()
        ReadButton.Enabled = Not DataLogInProgress
        StopButton.Enabled = DataLogInProgress

        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        ' Parameter 201 is the log interval in seconds.
        DatalogRateLabel.Text = "Datalog Rate: " & eepromparameters(201) & " secs"
    End Sub

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        rxbuf.Clear()
        IdleTicks = 0
        PushComd("RL", "RL")
    End Sub

    ''' <summary>
    ''' Runs only while a transfer is in progress (started by Timer1_Tick when RL is popped).
    ''' </summary>
    Private Sub DatalogTimer1_Tick(sender As Object, e As EventArgs) Handles DatalogTimer1.Tick
        ' Timer1 is stopped during a transfer, so UpdateForm does not run: the buttons are set here.
        ReadButton.Enabled = False
        StopButton.Enabled = True
        TimerTickCnt = TimerTickCnt + 1
        Timer1TicksCountStatusLabel.Text = "Timer Ticks: " & TimerTickCnt

        Dim n As Integer = ReadLogBytes(rxbuf)
        If n > ReadBytesHighest Then ReadBytesHighest = n
        If n > 0 Then IdleTicks = 0 Else IdleTicks = IdleTicks + 1

        Dim ended As Boolean = TakeLogRecords(rxbuf, DatalogListBox1)
        NumberOfLogsLoaded.Text = DatalogListBox1.Items.Count
        If ended Or IdleTicks >= LOG_IDLE_TICKS Then EndTransfer()
    End Sub

    Private Sub EndTransfer()
        DatalogTimer1.Enabled = False
        rxbuf.Clear()
        IdleTicks = 0
        DataLogInProgress = False
        HandPortBack()
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Stops a transfer: the port goes back to Timer1 at once, and K is queued so that it is the
    ''' next command sent. Its ack clears KillDatalogFlag in Timer1_Tick.
    ''' </summary>
    Private Sub StopButton_Click(sender As Object, e As EventArgs) Handles StopButton.Click
        If DataLogInProgress Then
            KillDatalogFlag = True
            EndTransfer()
            PushComd("K", "K")
        End If
    End Sub

    Private Sub EraseButton_Click(sender As Object, e As EventArgs) Handles EraseButton.Click
        Dim response As Integer
        Dim caption As String = "Erase Datalog"
        response = MsgBox("Are you sure you want to erase all Datalog Data?", MsgBoxStyle.YesNoCancel _
                + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, caption)
        If (response = MsgBoxResult.Yes) Then
            PushComd("RLE", "RLE")
            DatalogListBox1.Items.Clear()
            NumberOfLogsLoaded.Text = "0"
            MsgBox("All Datalog Data has been erased.", MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxSetForeground Or MsgBoxStyle.Information, caption)
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '                                  Log transfer helpers (also used by frmDefrostHistory)
    '------------------------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' Appends the bytes waiting at SerialPort1 to buf and returns how many there were.
    ''' </summary>
    Friend Shared Function ReadLogBytes(buf As List(Of Byte)) As Integer
        Dim port As System.IO.Ports.SerialPort = frmJALNODEXMain.SerialPort1
        If Not port.IsOpen Then Return 0
        Dim n As Integer = port.BytesToRead
        If n <= 0 Then Return 0
        Dim chunk(n - 1) As Byte
        n = port.Read(chunk, 0, n)
        For i As Integer = 0 To n - 1
            buf.Add(chunk(i))
        Next
        Return n
    End Function

    ''' <summary>
    ''' Takes every whole record [u16 L][CSV line][0D 0A] off the front of buf and adds its line
    ''' to list. Returns True at the end record (L = 4), at a length that is no record, or when
    ''' the port has closed.
    ''' </summary>
    Friend Shared Function TakeLogRecords(buf As List(Of Byte), list As ListBox) As Boolean
        If Not frmJALNODEXMain.SerialPort1.IsOpen Then Return True
        Do While buf.Count >= 2
            Dim L As Integer = CInt(buf(0)) + CInt(buf(1)) * 256
            If L < 4 Or L > 64999 Then Return True
            If buf.Count < L Then Exit Do
            If L = 4 Then Return True
            list.Items.Add(System.Text.Encoding.ASCII.GetString(buf.GetRange(2, L - 4).ToArray()))
            buf.RemoveRange(0, L)
        Loop
        Return False
    End Function

    ''' <summary>
    ''' Gives the port back to the receive engine and Timer1 after RL or RD, as the caller has
    ''' cleared its in-progress flag.
    ''' </summary>
    Friend Shared Sub HandPortBack()
        rxstate = RX_ENGINE.RX_IDLE
        inpacketlen = 0
        Timerstate = T_STATE.TIMER_WAIT_POLLTIME
        If frmJALNODEXMain.SerialPort1.IsOpen Then frmJALNODEXMain.SerialPort1.DiscardInBuffer()
        frmJALNODEXMain.Timer1.Enabled = True
        frmJALNODEXMain.GraphRefreshTimer.Enabled = True
    End Sub
End Class
