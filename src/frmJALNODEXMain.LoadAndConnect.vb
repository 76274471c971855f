' Handles startup, connecting to and disconnecting from a GEN2 board over a serial port, and
' collecting its incoming packets. Load and Disconnect both call JALNODEX_Main_Loader, which stops
' the timers and returns the controls and flags to an offline state. Connect opens SerialPort1 at
' 115200 8N1, resets the receive engine and ring indices, starts Timer1 and queues the first
' requests. GEN2ConnectionStatus turns Comport and the GEN2connected/GEN2disconnecting flags into
' the status bar. The DataReceived handler adds bytes to inpacket until the size field shows a
' whole packet, then holds in RX_COMPLETE until the main timer has processed it.
Imports System
Imports ALLETO.Common_Routines
Imports ALLETO.Gen2_Objects

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caption is kept in originalme_text before anything changes it. Index 3 selects the
    ''' fourth entry of GraphRefreshRate, so the list needs at least four items.
    ''' </summary>
    Private Sub JALNODEXMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        originalme_text = Me.Text
        GraphRefreshRate.SelectedIndex = 3

        JALNODEX_Main_Loader()

    End Sub


    ''' <summary>
    ''' Timer1 and the log timers are stopped first, so no tick runs while the state below is being
    ''' reset.
    ''' </summary>
    Private Sub JALNODEX_Main_Loader()

        Timer1.Enabled = False
        frmDatalog.DatalogTimer1.Enabled = False
        frmDefrostHistory.DefrostTimer1.Enabled = False
        DataLogInProgress = False
        DefrostLogInProgress = False

        ' A result of 0 means no board was found, which GEN2ConnectionStatus and
        ' ConnectButton_Click both check.
        Comport = GetHeatPumpCom()
        PCcommandsList.Visible = False
        ClearCommands.Visible = False

        PollingLed.Image = BlueOff16.Image
        ManualOverrideButton.Checked = False
        ManualOverrideButton.Image = RedOff16.Image
        ManualOverrideButtonTimer.Enabled = False
        ManualOverrideButton.BackColor = Control.DefaultBackColor

        Disable_Auto_Buttons()
        GraphRefreshTimer.Enabled = True
        RefreshGraphs = True

        ' Only in debug mode (DebugManualTemps True) do these menus and buttons keep their current
        ' enabled state.
        If DebugManualTemps = False Then
            FileToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            ManualOverrideButton.Enabled = False
            UnitsButton.Enabled = False
            UpdateParametersButton.Enabled = False
            DatalogRate.Enabled = False
            PrintPreviewToolStripButton.Enabled = False
            PrintToolStripButton.Enabled = False
            OpenToolStripButton.Enabled = False
            SaveToolStripButton.Enabled = False

        End If

        ObjectsRead.Text = ""
        NumberOfObjects.Text = ""

        DXEEVGraphToolStripMenuItem.Visible = False
        NewToolStripMenuItem.Visible = False

        PrintPreviewToolStripMenuItem.Visible = False
        PrintSetupToolStripMenuItem.Visible = False
        PrintToolStripMenuItem.Visible = False
        PrintPreviewToolStripButton.Visible = False
        PrintToolStripButton.Visible = False

        EditToolStripMenuItem.Visible = False
        NewWindowToolStripMenuItem.Visible = False
        ArrangeIconsToolStripMenuItem.Visible = False

        ObjectsToolStripMenuItem.Visible = True
        DatalogRateInit = True

        'Display Alarms
        MenusTimer.Enabled = True
        ' With both flags False and a nonzero Comport, GEN2ConnectionStatus shows "Detected".
        ' Disconnect overrides this afterwards.
        GEN2connected = False
        GEN2disconnecting = False

    End Sub

    ''' <summary>
    ''' The checks run in priority order: Comport 0 wins, then connected, then disconnecting, and
    ''' otherwise the board counts as detected. The baud rate appears only in debug mode.
    ''' </summary>
    Private Sub GEN2ConnectionStatus()
        If Comport = 0 Then
            ConnectionStatus.Text = "    GEN2 NOT DETECTED    "
            ConnectionStatus.BackColor = System.Drawing.Color.Red
            ConnectionStatus.ForeColor = System.Drawing.Color.Yellow
            GEN2connected = False
            GEN2disconnecting = False
            LedOnline.Image = RedOn16.Image
            OnLineLabel.Text = " OFFLINE"

        Else
            If GEN2connected Then


                LedOnline.Image = GrnOn16.Image
                OnLineLabel.Text = " ONLINE"
                If DebugManualTemps = True Then
                    ConnectionStatus.Text = "   GEN2 Connected COM" + Str(Comport) + "  " + Str(SerialPort1.BaudRate) + " bps"
                Else
                    ConnectionStatus.Text = "   GEN2 Connected COM" + Str(Comport) + "  "


                End If
                ConnectionStatus.BackColor = System.Drawing.Color.Green
                ConnectionStatus.ForeColor = System.Drawing.Color.Yellow
                GEN2disconnecting = False

            Else
                If GEN2disconnecting Then
                    LedOnline.Image = RedOn16.Image
                    OnLineLabel.Text = " OFFLINE"
                    ConnectionStatus.Text = "   GEN2 Disconnected (COM" + Str(Comport) + " )  "
                    ConnectionStatus.BackColor = System.Drawing.Color.DarkRed
                    ConnectionStatus.ForeColor = System.Drawing.Color.Yellow

                Else
                    ConnectionStatus.Text = "   GEN2 Detected (COM" + Str(Comport) + " )  "
                    ConnectionStatus.BackColor = System.Drawing.Color.DarkOrange
                    ConnectionStatus.ForeColor = System.Drawing.Color.Yellow

                End If

            End If


        End If
    End Sub

    ''' <summary>
    ''' The button text is the mode switch. "Connect" opens the port, and any other text runs the
    ''' disconnect path.
    ''' </summary>
    Private Sub ConnectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        Dim localpath As String
        Dim fullpath As String

        DebugManualTemps = False
        CommsTimeoutLabel.Visible = False
        ParametersFailure.Visible = False

        localpath = Application.StartupPath
        fullpath = Application.ExecutablePath
        Label1.Visible = False
        Label4.Visible = False


        If ConnectButton.Text = "Connect" Then
            Comport = GetHeatPumpCom()
            If Comport = 0 Then
                MsgBox("GEN2 Board not found, Check USB and retry.")

            Else

                ' A port that a Disconnect left open for CloseSerialPortTimer is closed here instead.
                CloseSerialPortTimer.Enabled = False
                If SerialPort1.IsOpen Then SerialPort1.Close()
                ' Str gives a positive number a leading space, and Trim removes it, so a Comport
                ' of 3 becomes "COM3".
                SerialPort1.PortName = "COM" & Trim(Str(Comport))
                SerialPort1.BaudRate = 115200
                SerialPort1.Parity = IO.Ports.Parity.None
                SerialPort1.StopBits = IO.Ports.StopBits.One
                SerialPort1.DataBits = 8
                Try
                    SerialPort1.Open()
                Catch ex As Exception
                    MsgBox("COM" & Trim(Str(Comport)) & " could not be opened, Check USB and retry.")
                    ' Leaving here keeps the button text "Connect", so the user can retry.
                    Exit Sub
                End Try
                ConnectButton.Text = "Disconnect"
                ManualOverrideButton.Checked = False

                ManualOverrideButton.Image = RedOff16.Image

                'Display Alarms
                AlarmFormDisplayed = False

                ' The receive engine, packet counters and the head/tail ring indices are reset
                ' before Timer1 starts. Otherwise the first tick could see a stale packet or a
                ' stale queue.
                rxstate = RX_ENGINE.RX_IDLE
                Timerstate = T_STATE.TIMER_RX
                ObjectsRead.Text = 0
                sizeofpacket = 0
                inpacketlen = 0
                RXTimeout = 150
                PollTimer = 25

                tail = 0
                head = 0
                Timer1.Enabled = True

                ' Three "RQ" commands go on the queue through PushComd, followed by the parameter
                ' read request.
                PushComd("RQ", "RQ")
                PushComd("RQ", "RQ")
                PushComd("RQ", "RQ")
                SendReadParameters()


            End If
        Else
            ' Manual mode is left before the reset, and the parameter tracking is cleared so the
            ' next connect starts fresh.
            Leave_Manual_Mode()
            JALNODEX_Main_Loader()
            OldParameterChanged = 0
            sizeofparameters = 0
            ' The port is not closed here. CloseSerialPortTimer does it later, or a new Connect
            ' does it first.
            CloseSerialPortTimer.Enabled = True
            ' These flags must be set after JALNODEX_Main_Loader, which clears both. With
            ' disconnecting True, GEN2ConnectionStatus shows "Disconnected" rather than
            ' "Detected".
            GEN2connected = False
            GEN2disconnecting = True
            ConnectButton.Text = "Connect"

        End If
    End Sub


    ''' <summary>
    ''' SerialPort raises this event on a background thread, and it shares rxstate, inpacket and
    ''' inpacketlen with the main timer. While a log is running, no bytes are read here. They stay
    ''' in the port buffer, and the event is only counted.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        'Rx engine
        'This preemptive action stops any Rx activity if a log is in progress.
        If DataLogInProgress = False And DefrostLogInProgress = False Then
            Select Case (rxstate)

                Case RX_ENGINE.RX_IDLE

                    Dim iNewRxCnt As UInt16

                    ' Each new batch is read into inpacket at offset inpacketlen, so a packet can
                    ' arrive over several events.
                    iNewRxCnt = SerialPort1.BytesToRead
                    If (iNewRxCnt > 0) Then
                        RXTimeout = 250
                        SerialPort1.Read(inpacket, inpacketlen, iNewRxCnt)
                        inpacketlen += iNewRxCnt

                        ' The size field is not read until more than two bytes have arrived.
                        If (inpacketlen > 2) Then
                            sizeofpacket = Gen2_Objects.GetUint16(0)
                            ' A size above 64999 is treated as garbage, and the buffer is dropped
                            ' to resynchronise. For example, with a size of 100, arrivals of 60
                            ' and then 40 bytes give inpacketlen 100, and the packet is complete.
                            ' packet_index starts at 2, just past the size field.
                            If (sizeofpacket > 64999) Then
                                rxstate = RX_ENGINE.RX_IDLE
                                inpacketlen = 0
                                sizeofpacket = 0


                            Else
                                If (inpacketlen >= sizeofpacket) Then
                                    rxstate = RX_ENGINE.RX_COMPLETE
                                    packet_index = 2
                                End If
                            End If
                        End If
                    End If

                ' No bytes are read in this state, so later data waits in the port buffer until
                ' the state returns to idle.
                Case RX_ENGINE.RX_COMPLETE
                    'Wait until the main timer has processed the packet.
                    inpacketlen = inpacketlen

                ' Any unexpected state discards the partial packet and restarts reception.
                Case Else
                    'It should never get here.
                    inpacketlen = 0
                    rxstate = RX_ENGINE.RX_IDLE

            End Select
        Else
            ' The counter grows by one for each DataReceived event raised during a log, not for
            ' each byte.
            NewLogRxCnt = NewLogRxCnt + 1
        End If

    End Sub

End Class
