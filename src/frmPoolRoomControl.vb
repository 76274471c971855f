''' <summary>
''' Shows the room sensor's temperature and humidity (objects 93, 94) and lets each be taken out of
''' service and given a typed value. It also edits the room setpoint and delta parameters and runs a
''' timed sequence that configures a new BAPISTAT4 sensor. UpdateForm refreshes the two readings on
''' every call but rewrites the parameter boxes only when ParameterChanged has moved. The configure
''' button resets ConfigToBAPISTAT4 and starts BAPISTAT4ConfigTimer. Each tick then sends one step's
''' commands and advances the step, until step 4 checks the sensor's reply.
''' </summary>
Public Class frmPoolRoomControl
    ''' <summary>
    ''' Room control from the MODBUS room sensor (BAPISTAT4): room temperature and humidity
    ''' (objects 93, 94) and the room setpoints (parameters 205-210; each box's Tag is its
    ''' parameter, setpoints stored x100).
    ''' </summary>
    Dim OldParameterChanged As Integer = -1
    ''' <summary>
    ''' Step of the configure sequence, 0 to 4. It is reset to 0 by the button and raised by one on
    ''' each tick before step 4.
    ''' </summary>
    Dim ConfigToBAPISTAT4 As UShort

    Private Sub frmPoolRoomControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A window opened during Manual Override gets its buttons enabled like the others.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then frmJALNODEXMain.Enable_Auto_Buttons()
        UpdateForm()
    End Sub

    Private Sub A_Room_Click(sender As Object, e As EventArgs) Handles A_RoomTemp.Click, A_RoomRH.Click
        SendBoolean("OS", sender.Tag, Not sender.Checked)
        ShowAuto(sender, sender.Checked)
    End Sub

    Private Sub Room_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles RoomTemp.Validating, RoomRH.Validating
        Dim a As CheckBox = If(sender Is RoomTemp, A_RoomTemp, A_RoomRH)
        ' The temperature box accepts -100 to 300 and the humidity box 0 to 100. The object
        ' written is named by the matching A_ box's Tag.
        If Not ValueTyped(a, sender, If(sender Is RoomTemp, -100, 0), If(sender Is RoomTemp, 300, 100)) Then Exit Sub
        SendFloat("OP", a.Tag, Val(sender.Text))
    End Sub

    Private Sub Setpoint_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles RoomTempSetpoint.Validating,
        RoomAuxSetpoint.Validating, RoomRHSetpoint.Validating
        ' The last argument is the x100 scale that ShowParameterBox also uses for these boxes, so
        ' a typed 72.5 is stored as 7250. Humidity tops out at 100 and the other setpoints at 150.
        SendParameterBox(sender, 0, If(sender Is RoomRHSetpoint, 100, 150), 100)
    End Sub

    Private Sub Delta_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles RoomTempDelta.Validating,
        RoomAuxDelta.Validating, RoomRHDelta.Validating
        ' Deltas are unscaled whole values from 0 to 255, matching the unscaled ShowParameterBox
        ' call.
        SendParameterBox(sender, 0, 255)
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RoomTemp.KeyPress, RoomRH.KeyPress,
        RoomTempSetpoint.KeyPress, RoomTempDelta.KeyPress, RoomAuxSetpoint.KeyPress, RoomAuxDelta.KeyPress, RoomRHSetpoint.KeyPress, RoomRHDelta.KeyPress
        NumberKey(Me, e)
    End Sub

    Private Sub ConfigureBAPISTAT4Button_Click(sender As Object, e As EventArgs) Handles ConfigureBAPISTAT4Button.Click
        ' The same kind of MODBUS wizard as frmConfiguration runs for the flowmeters: 9600 baud
        ' to reach a new sensor, one command per tick.
        ChangeParameterValue(196, 960)
        ChangeParameterValue(197, 0)
        ConfigToBAPISTAT4 = 0
        BAPISTAT4ConfigTimer.Enabled = True
        ConfigureBAPISTAT4Button.Enabled = False
        ConfigureBAPISTAT4Button.Text = "Configuring..."
        BAPISTAT4ConfigText.ForeColor = SystemColors.ControlText
        BAPISTAT4ConfigText.Text = "Ready"
    End Sub

    Private Sub BAPISTAT4ConfigTimer_Tick(sender As Object, e As EventArgs) Handles BAPISTAT4ConfigTimer.Tick
        Dim Address As String = Trim(Str(MB_ADD_BAPISTAT4))

        ' The timer is stopped first so a step runs only once. Each case before 4 restarts it for
        ' the next step, and case 4 leaves it stopped, which ends the sequence.
        BAPISTAT4ConfigTimer.Enabled = False
        Select Case ConfigToBAPISTAT4
            Case 0
                ' Register 100 holds the sensor's address and 101 its baud rate code (6 = 19200).
                PushComd("WM", "WM 6 1 100 " & Address)
                ConfigToBAPISTAT4 += 1
                BAPISTAT4ConfigTimer.Enabled = True
                BAPISTAT4ConfigText.Text = "Setting Address"
            Case 1
                ' Step 0 wrote to slave 1. From here on, the sensor is reached at its new address.
                PushComd("WM", "WM 6 " & Address & " 101 6")
                ConfigToBAPISTAT4 += 1
                BAPISTAT4ConfigTimer.Enabled = True
                BAPISTAT4ConfigText.Text = "Setting Baud Rate"
            Case 2
                ChangeParameterValue(196, 1920)
                ConfigToBAPISTAT4 += 1
                BAPISTAT4ConfigTimer.Enabled = True
                BAPISTAT4ConfigText.Text = "Testing Device"
                ' The read request is queued here, and its RM reply is collected on the next tick.
                ' Step 4 then checks ModbusData(0), so the three steps must stay in this order.
                PushComd("WM", "WM 3 " & Address & " 100 2")
            Case 3
                PushComd("RM", "RM 2")
                ConfigToBAPISTAT4 += 1
                BAPISTAT4ConfigTimer.Enabled = True
            Case 4
                ' A pass means the sensor answered with the address written in step 0; only
                ' then is its enable bit (195,0) set.
                If ModbusData(0) = MB_ADD_BAPISTAT4 Then
                    BAPISTAT4ConfigText.Text = "Device OK"
                    BAPISTAT4ConfigText.ForeColor = Color.Green
                    SetBitParameter(195, 0)
                    ChangeParameterValue(195, eepromparameters(195))
                Else
                    BAPISTAT4ConfigText.Text = "Device Fail"
                    BAPISTAT4ConfigText.ForeColor = Color.Red
                End If
                ConfigureBAPISTAT4Button.Text = "Configure NEW Device"
                ConfigureBAPISTAT4Button.Enabled = True
                ' Parameters are read back whether the test passed or failed, so the boxes show
                ' what the board stored.
                SendReadParameters()
        End Select
    End Sub

    Sub UpdateForm()
        ShowAuto(A_RoomTemp, Not IsOutOfService(93))
        ShowAuto(A_RoomRH, Not IsOutOfService(94))
        ' A box the user has edited keeps its typed text rather than the board's value.
        If Not RoomTemp.Modified Then RoomTemp.Text = FormatNumber(obj(93).SingleValue, 1)
        If Not RoomRH.Modified Then RoomRH.Text = FormatNumber(obj(94).SingleValue, 1)

        ' OldParameterChanged starts at -1, so the first call fills the parameter boxes unless
        ' ParameterChanged is itself -1.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        For Each box As TextBox In New TextBox() {RoomTempSetpoint, RoomAuxSetpoint, RoomRHSetpoint}
            ShowParameterBox(box, 100)
        Next
        For Each box As TextBox In New TextBox() {RoomTempDelta, RoomAuxDelta, RoomRHDelta}
            ShowParameterBox(box)
        Next
    End Sub
End Class
