' Runs a serial request-and-reply exchange with a controller board from one form timer, and
' toggles a manual override mode. Commands queued with PushComd are popped one at a time while
' waiting to poll, written to SerialPort1, and the tick then waits in the receive state until
' rxstate becomes RX_COMPLETE. At that point the reply is handled according to the command key in
' TxComd, and the state returns to poll-wait. When the queue is empty, PollTimer counts down and
' then alternately queues a date and timer read or an object read, while RXTimeout, reloaded to
' 250 on each send, forces the engine back to idle if it runs out. The receive buffer fields
' inpacket, inpacketlen, sizeofpacket and lastindex are shared with the parse helpers called from
' the reply cases.
Option Explicit On

Imports System.IO.Ports

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One tick advances the Timerstate machine by at most one step: it sends a queued command,
    ''' handles a completed reply, or counts down toward the next poll cycle.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' While the port is closed, each tick only retries the connection and returns, so the
        ' timeout countdown and the state machine are paused.
        If Not SerialPort1.IsOpen Then

            ConnectButton.PerformClick()

            Exit Sub
        End If

        If DebugManualTemps Then
            RxTimeoutLabel.Visible = True
            SerialBytesToReadStatus.Visible = True
            ' Str puts a leading space before non-negative numbers, so 120 shows as "Rx Timeout:
            ' 120".
            RxTimeoutLabel.Text = "Rx Timeout: " & Str(RXTimeout)
            ' The colour shows how close the countdown is to expiring: 50 ticks or fewer is red,
            ' 51 to 100 is orange, and anything higher is black.
            If RXTimeout <= 50 Then
                RxTimeoutLabel.ForeColor = Color.Red
            ElseIf RXTimeout <= 100 Then
                RxTimeoutLabel.ForeColor = Color.Orange
            Else
                RxTimeoutLabel.ForeColor = Color.Black
            End If
        End If

        ' The countdown runs in every state, not only while a reply is awaited, so it reaches zero
        ' 250 ticks after the last write unless another command is sent.
        If RXTimeout > 0 Then
            RXTimeout = RXTimeout - 1
        End If

        ' Because RXTimeout stays at 0 until the next send, this reset repeats on every tick until
        ' then. It also moves TIMER_RX to poll-wait before the Select below, so a reply completing
        ' on that tick is not handled.
        If RXTimeout <= 0 Then
            rxstate = RX_ENGINE.RX_IDLE
            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
            CommsTimeoutLabel.ForeColor = Color.Red
            CommsTimeoutLabel.Visible = True
            HoldPoll = False
            inpacketlen = 0
            sizeofpacket = 0

        End If

        Select Case Timerstate

            Case T_STATE.TIMER_RX

                ' Until the receive side marks the packet complete, the tick does nothing further
                ' in this state.
                If rxstate = RX_ENGINE.RX_COMPLETE Then

                    rxstate = RX_ENGINE.RX_IDLE
                    ' The timer is switched off while a reply is handled. Every case below
                    ' switches it back on, so a new case must do the same or polling stops.
                    Timer1.Enabled = False

                    Select Case TxComd

                        Case "B"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "D"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "F"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True


                        Case "P"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "K"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                            KillDatalogFlag = False

                        Case "Z"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RQ"

                            ' Decoding starts at index 2. tagvalue chooses the width of the count:
                            ' 1 means a single byte at lastindex, and 2 means a 16-bit value read
                            ' by GetUint16.
                            DecodeTagAndValue(2)
                            If tagvalue = 1 Then
                                ObjectsRead.Text = Val(inpacket(lastindex))
                            ElseIf tagvalue = 2 Then
                                ObjectsRead.Text = Val(GetUint16(lastindex))
                            End If

                            ' A count of zero leaves the online indicators and the GEN2 flags
                            ' exactly as they were.
                            If Val(ObjectsRead.Text) > 0 Then
                                LedOnline.Image = GrnOn16.Image
                                OnLineLabel.Text = " ONLINE"
                                GEN2connected = True
                                GEN2disconnecting = False
                            Else
                            End If

                            Timer1.Enabled = True
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME

                        Case "WP"
                            lastindex = 2
                            UpdateParameterValue(ParameterIndex)
                            HoldPoll = False
                            ' Loading 25 instead of the usual 15 gives a longer pause before the
                            ' next automatic poll cycle.
                            PollTimer = 25
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RP"
                            UpdateParameters()
                            ParametersLED.Image = GrnOn16.Image
                            PollingLabel.Text = "POLLING"
                            HoldPoll = False
                            PollTimer = 25
                            ' The counter goes up by one for each parameter reply, whatever the
                            ' values are.
                            ParameterChanged = ParameterChanged + 1

                            CommsTimeoutLabel.Visible = False

                            'byte value rather than uint16 but still one byte
                            If eepromparameters(0) > 22 Then
                                ' Board type codes from 23 upward show the failure indicator, and
                                ' codes up to 22 hide it.
                                ParametersFailure.Visible = True
                            Else
                                ParametersFailure.Visible = False
                            End If

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME '1
                            Timer1.Enabled = True

                        Case "RM"

                            LoadModbusRegisters()
                            ' The ready flag is set only after the registers have been loaded from
                            ' this reply.
                            ModbusRegistersReady = True
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WM"

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WF" 'Log Date
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                            ' After a date write, a read of the BAC_DATE object is queued so the
                            ' displayed date reflects what the board now holds.
                            PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))

                        Case "RF" 'Log Date Return
                            If inpacketlen > 0 Then

                                BoardDateAndTime.Text = "    GEN2 Date and Time: "
                                ' Bytes 2 through sizeofpacket inclusive are appended as
                                ' characters, with CR and LF left out. For example, with
                                ' sizeofpacket 5 and bytes "AB\r", only "AB" is added.
                                For i As UShort = 2 To sizeofpacket
                                    If inpacket(i) <> &HD And inpacket(i) <> &HA Then
                                        BoardDateAndTime.Text = BoardDateAndTime.Text + Chr(inpacket(i))
                                    End If
                                Next

                            End If
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                            ' The year is taken as four characters from bytes 8 to 11. This
                            ' happens outside the length check above, so it runs even when
                            ' inpacketlen is 0.
                            BoardYear = Chr(inpacket(8)) & Chr(inpacket(9)) & Chr(inpacket(10)) & Chr(inpacket(11))
                            If BoardYear = "2001" Or BoardYear = "2002" Then
                                ' YF flips on each RF reply, so while the year reads 2001 or 2002
                                ' the label alternates between red-on-yellow and green on
                                ' successive date reads.
                                YF = Not YF
                                If YF Then
                                    BoardDateAndTime.BackColor = Color.Red
                                    BoardDateAndTime.ForeColor = Color.Yellow
                                Else
                                    BoardDateAndTime.BackColor = Color.Transparent
                                    BoardDateAndTime.ForeColor = Color.Green
                                End If
                            Else
                                BoardDateAndTime.BackColor = Color.Transparent
                                BoardDateAndTime.ForeColor = Color.Green
                            End If
                        Case "RDE"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RLE"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RN"
                            ' Each parser below is started at index 2 of inpacket, the same offset
                            ' the RF case uses for its text.
                            lastindex = 2
                            ParseName()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WN"
                            lastindex = 2
                            ParseName()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RU"
                            lastindex = 2
                            ParseUnit()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WU"
                            lastindex = 2
                            ParseUnit()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RT"
                            lastindex = 2
                            ParseAllTimers()
                            UpdateForms()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RTX"
                            lastindex = 2
                            ParseTimer()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WT"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RA"
                            lastindex = 2
                            ' The loop ends only once ParseObject has moved lastindex up to
                            ' sizeofpacket - 2 or beyond.
                            While lastindex < (sizeofpacket - 2)
                                ParseObject()
                                ' Str gives a string, and adding 2 converts it back to a number.
                                ' For example, objindex 5 becomes " 5" + 2, which is 7.
                                NumberOfObjects.Text = Str(objindex) + 2
                            End While

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OP"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OS"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OT"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OL"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OH"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OE"

                            lastindex = 2
                            ParseObject()

                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case Else
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                    End Select

                End If

            Case T_STATE.TIMER_WAIT_POLLTIME 'assume anything received is good


                ' PopComd reports whether a queued command was taken, and NextComd holds its key.
                Dim CommandReady = PopComd()

                If CommandReady Then

                    TxComd = NextComd

                    LastCommand.Text = "Last PC Command: " + TxComd

                    ' RL and RD leave Timer1 off, so this handler does not run again until
                    ' something re-enables Timer1. The datalog and defrost forms' own timers take
                    ' over instead.
                    If TxComd = "RL" Then
                        Timer1.Enabled = False
                        frmDatalog.NumberOfLogsLoaded.Text = "0"
                        frmDatalog.DatalogListBox1.Items.Clear()
                        ' The datalog timer is set to 50 ms, and its counters and highest-read
                        ' tracker are zeroed before it starts.
                        frmDatalog.DatalogTimer1.Interval = 50
                        frmDatalog.DatalogTimer1.Enabled = True
                        DataLogInProgress = True
                        frmDatalog.Timer1TicksCountStatusLabel.Text = "Timer Ticks: 0"
                        TimerTickCnt = 0
                        NewLogRxCnt = 0
                        frmDatalog.ReadBytesHighest = 0
                        GraphRefreshTimer.Enabled = False
                    ElseIf TxComd = "RD" Then
                        Timer1.Enabled = False
                        frmDefrostHistory.NumberOfRecords.Text = "0"
                        frmDefrostHistory.DefrostListBox1.Items.Clear()
                        frmDefrostHistory.DefrostTimer1.Enabled = True
                        DefrostLogInProgress = True
                    Else
                        Timer1.Enabled = True
                    End If


                    ' The text written is SetPropertyComd, while TxComd keeps only the key used to
                    ' pick the reply handler in TIMER_RX.
                    If SerialPort1.IsOpen Then
                        inpacketlen = 0
                        rxstate = RX_ENGINE.RX_IDLE
                        Timerstate = T_STATE.TIMER_RX
                        RXTimeout = 250
                        SerialPort1.Write(SetPropertyComd + vbCr)
                    Else
                        ' If the port is closed here, the popped command is not sent, and the
                        ' state stays at poll-wait with the timeout reloaded.
                        RXTimeout = 250
                    End If

                Else

                    ' HoldPoll freezes the countdown. The WP and RP replies and the receive
                    ' timeout all clear it.
                    If Not HoldPoll Then

                        PollTimer = PollTimer - 1
                    End If

                    If PollTimer < 1 Then

                        PollTimer = 15 'every 4 seconds NOTE: minimum is 3 seconds for value timer to stay alive

                        ' Flipping the checkbox makes cycles alternate: one queues the date and
                        ' timer reads, and the next queues a read of all objects.
                        Polling.Checked = Not Polling.Checked

                        If Polling.Checked Then

                            PollingLed.Image = BlueOn16.Image

                            PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))
                            PushComd("RT", "RT")


                        Else
                            PollingLed.Image = BlueOff16.Image
                            ' The object count comes from the RQ reply. For example, ObjectsRead
                            ' "12" gives d = 11 and queues "RA 0 11". A blank or zero count queues
                            ' nothing.
                            Dim d = CUShort(Val(ObjectsRead.Text))
                            If d > 0 Then
                                d = d - 1
                                PushComd("RA", "RA " & 0 & " " & Trim(Str(d)) & vbCr)
                            End If
                        End If

                        Timer1.Enabled = True

                        Timerstate = T_STATE.TIMER_WAIT_POLLTIME '1

                    End If

                End If

            ' Unlike poll-wait, this state does not decrement PollTimer. When the checkbox is
            ' clear, it queues an RA on every tick it runs rather than once per cycle.
            Case T_STATE.TIMER_TX

                If PollTimer < 1 Then

                    PollTimer = 15 'every 4 seconds NOTE: minimum is 3 seconds for value timer to stay alive

                    Polling.Checked = Not Polling.Checked

                    If Polling.Checked Then

                        PollingLed.Image = BlueOn16.Image

                        PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))
                        PushComd("RT", "RT")


                    Else
                        PollingLed.Image = BlueOff16.Image


                    End If

                    Timerstate = T_STATE.TIMER_TX

                End If

                If Not Polling.Checked Then
                    Dim d = CUShort(Val(ObjectsRead.Text))
                    ' With no objects known, the tick returns early, leaving Timerstate at
                    ' TIMER_TX and the receive fields untouched.
                    If d = 0 Then
                        Exit Sub
                    End If
                    d = d - 1
                    PushComd("RA", "RA " & 0 & " " & Trim(Str(d)) & vbCr)
                End If

                ' The receive fields are cleared and the state moves to TIMER_RX here without
                ' anything being written to the port, and RXTimeout is not reloaded.
                rxstate = RX_ENGINE.RX_IDLE
                inpacketlen = 0

                Timer1.Enabled = True

                Timerstate = T_STATE.TIMER_RX

            ' Any unrecognised state falls back to waiting for a reply, where the timeout will
            ' eventually return it to poll-wait.
            Case Else
                Timerstate = T_STATE.TIMER_RX
        End Select

    End Sub

    Public Sub ManualOverride_Click(sender As Object, e As EventArgs) Handles ManualOverrideButton.Click

        Manual_Override_Mode()
    End Sub
    ''' <summary>
    ''' The button's checked state picks the direction. Entering the mode drives a fixed set of
    ''' outputs on through SendBoolean, and leaving it hands off to Leave_Manual_Mode.
    ''' </summary>
    Public Sub Manual_Override_Mode()

        If ManualOverrideButton.Checked = True Then

            ManualOverrideButton.Image = RedOn16.Image
            ManualOverrideButton.BackColor = Color.Yellow
            ManualOverrideButtonTimer.Enabled = True
            ControlSourceAirLabel.Enabled = False
            ControlSourceHydLabel.Enabled = False

            frmSeries_Residential.AirControlLabel.Enabled = True
            frmSeries_Residential.HydControlLabel.Enabled = True

            ' Each SendBoolean call here uses the OS key, whose reply is parsed with ParseObject
            ' in the timer handler.
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OS", "SYSTEM_Y2A", True)

            'must hangle the parallel port that shows up in some status screens, technically two of the parallel ports, as boards d12-d21 look like P1 and P2
            If eepromparameters(0) = 1 Or eepromparameters(0) = 2 Or eepromparameters(0) = 4 Or eepromparameters(0) = 5 Then
                SendBoolean("OS", "DO_2", True)
                SendBoolean("OS", "DO_3", True)
                SendBoolean("OS", "L4", True)
            ElseIf Unit_Model = 17 Or Unit_Model = 8 Or eepromparameters(0) = 15 Or eepromparameters(0) = 16 Or eepromparameters(0) = 9 Or eepromparameters(0) = 10 Or eepromparameters(0) = 11 Or eepromparameters(0) = 19 Or eepromparameters(0) = 18 Or eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then
                SendBoolean("OS", "DO_2", True)
                SendBoolean("OS", "L4", True)
            End If

            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OS", "SYSTEM_Y2", True)
            SendBoolean("OS", "SYSTEM_O", True)
            SendBoolean("OS", "SYSTEM_G", True)
            SendBoolean("OS", "SYSTEM_W2", True)
            SendBoolean("OS", "DHW_1", True)
            SendBoolean("OS", "DHW_2", True)

            ' DI_0 is driven only for board type 12, in addition to the outputs above.
            If eepromparameters(0) = 12 Then
                SendBoolean("OS", "DI_0", True)
            End If

            Enable_Auto_Buttons()
        Else

            ManualOverrideButtonTimer.Enabled = False
            ControlSourceAirLabel.Enabled = True
            ControlSourceHydLabel.Enabled = True

            frmSeries_Residential.AirControlLabel.Enabled = False
            frmSeries_Residential.HydControlLabel.Enabled = False

            ' The override timer and the control-source labels are reset here, before
            ' Leave_Manual_Mode resets the remaining state.
            Leave_Manual_Mode()

        End If

    End Sub

    ''' <summary>
    ''' When called on its own, this resets only the button appearance, the Z command, the auto
    ''' buttons and the manual position fields. The override timer and label enabling are handled by
    ''' Manual_Override_Mode.
    ''' </summary>
    Public Sub Leave_Manual_Mode()
        ManualOverrideButton.Image = RedOff16.Image
        ManualOverrideButton.BackColor = SystemColors.Control
        ' Z is only queued, so it goes out on a later poll-wait tick, and its reply simply returns
        ' the engine to poll-wait.
        PushComd("Z", "Z")  'this disables the isOverride flag
        Disable_Auto_Buttons()
        ' Assigning 0 to Text stores the string "0" in each manual position field on both forms.
        frmSeries_Residential.ManualPosition1.Text = 0
        frmSeries_Residential.ManualPosition2.Text = 0
        frmSeries_ComW.EEV1ManualPosition.Text = 0
        frmSeries_ComW.EEV2ManualPosition.Text = 0


    End Sub

End Class
