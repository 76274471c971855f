''' <summary>
''' Reads (WM 3 or 4, then RM n) and writes (WM 6) registers of any MODBUS slave through the
''' board, and lists what RM returned in ModbusData.
''' </summary>
Public Class frmModbusGeneric
    ' True from a read request until its RM reply has filled ModbusData.
    Dim ReadPending As Boolean
    ' Register and count of the read in flight, for the list.
    Dim ReadRegister As Integer
    Dim ReadCount As Integer

    Private Sub frmModbusGeneric_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        FunctionCode.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Lists the registers once the RM reply has come (ModbusRegistersReady).
    ''' </summary>
    Public Sub UpdateForm()
        If Not ReadPending Or Not ModbusRegistersReady Then Exit Sub
        ReadPending = False
        RegistersListBox.Items.Clear()
        For i As Integer = 0 To ReadCount - 1
            RegistersListBox.Items.Add(Format(ReadRegister + i, "00000") & ":  " & Format(ModbusData(i), "00000") & "  (0x" & Hex(ModbusData(i)).PadLeft(4, "0"c) & ")")
        Next
        StatusLabel.Text = "Read done"
    End Sub

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        ReadRegister = Val(RegisterAddress.Text)
        ReadCount = Val(RegisterCount.Text)
        If ReadCount < 1 Then ReadCount = 1
        If ReadCount > ModbusData.Length Then ReadCount = ModbusData.Length
        ' Function 3 reads holding registers, 4 input registers. The board keeps what it read, and
        ' RM fetches it into ModbusData.
        ModbusRegistersReady = False
        ReadPending = True
        PushComd("WM", "WM " & (FunctionCode.SelectedIndex + 3) & " " & Trim(Str(Val(SlaveAddress.Text))) & " " & Trim(Str(ReadRegister)) & " " & Trim(Str(ReadCount)))
        PushComd("RM", "RM " & Trim(Str(ReadCount)))
        StatusLabel.Text = "Reading..."
    End Sub

    Private Sub WriteButton_Click(sender As Object, e As EventArgs) Handles WriteButton.Click
        ' Function 6 writes one holding register.
        PushComd("WM", "WM 6 " & Trim(Str(Val(SlaveAddress.Text))) & " " & Trim(Str(Val(RegisterAddress.Text))) & " " & Trim(Str(Val(WriteValue.Text))))
        StatusLabel.Text = "Write sent"
    End Sub
End Class
