''' <summary>
''' The power meter's readings, read over MODBUS from slave MB_ADD_Wattnode: its float registers
''' 1001-1034 (address 1000, 34 registers, each value two registers, low word first).
''' </summary>
Public Class frmModbusWattnode
    ' One name per float, in register order from 1001.
    Dim ReadingNames() As String = {"Energy Total (kWh)", "Energy Positive (kWh)", "Energy Total NR (kWh)",
        "Energy Positive NR (kWh)", "Power Total (W)", "Power Phase A (W)", "Power Phase B (W)",
        "Power Phase C (W)", "Voltage Avg L-N (V)", "Voltage A-N (V)", "Voltage B-N (V)",
        "Voltage C-N (V)", "Voltage Avg L-L (V)", "Voltage A-B (V)", "Voltage B-C (V)",
        "Voltage A-C (V)", "Frequency (Hz)"}
    Const FIRST_REGISTER As Integer = 1000
    ' True from a read request until its RM reply has come; ticks waited so far.
    Dim ReadPending As Boolean
    Dim PendingCount As Integer

    Private Sub frmModbusWattnode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        SlaveLabel.Text = "Slave Address: " & MB_ADD_Wattnode
        ReadingsList.Rows.Clear()
        For Each name As String In ReadingNames
            ReadingsList.Rows.Add(name, "")
        Next
    End Sub

    ''' <summary>
    ''' Shows the last read once its RM reply is in, then queues the next read. Only while the
    ''' window is shown, as frmModbusGeneric uses the same ModbusData.
    ''' </summary>
    Public Sub UpdateForm()
        If Not Me.Visible Then Exit Sub

        If ReadPending Then
            If ModbusRegistersReady Then
                ReadPending = False
                For i As Integer = 0 To ReadingNames.Length - 1
                    ReadingsList.Rows(i).Cells(1).Value = FormatNumber(WordsToSingle(ModbusData(2 * i), ModbusData(2 * i + 1)), 2)
                Next
                StatusLabel.Text = "Read: " & Format(Now, "HH:mm:ss")
            Else
                ' A lost reply is given up after 20 updates and the read is sent again.
                PendingCount = PendingCount + 1
                If PendingCount < 20 Then Exit Sub
                ReadPending = False
                StatusLabel.Text = "No reply"
            End If
        End If

        Dim count As Integer = 2 * ReadingNames.Length
        ModbusRegistersReady = False
        ReadPending = True
        PendingCount = 0
        PushComd("WM", "WM 3 " & Trim(Str(MB_ADD_Wattnode)) & " " & Trim(Str(FIRST_REGISTER)) & " " & Trim(Str(count)))
        PushComd("RM", "RM " & Trim(Str(count)))
    End Sub

    Private Sub frmModbusWattnode_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' While hidden, frmModbusGeneric may use ModbusData; a read left pending is dropped.
        ReadPending = False
    End Sub

    ' Two registers, low word first, as an IEEE single.
    Private Function WordsToSingle(lo As UShort, hi As UShort) As Single
        Dim b(3) As Byte
        b(0) = lo And &HFF
        b(1) = lo >> 8
        b(2) = hi And &HFF
        b(3) = hi >> 8
        Return BitConverter.ToSingle(b, 0)
    End Function
End Class
