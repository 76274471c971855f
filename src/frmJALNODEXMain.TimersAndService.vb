' Event handlers on the main form for timers, menu items and buttons. Most clicks forward to other
' forms (configuration, stage service screens, graph windows) or queue a controller command
' through PushComd. The timers raise the RefreshGraphs flag, close the serial port once, reveal
' the menus once, blink the manual override colours, poll the port status, and keep rewriting an
' export text file with the two EEV positions. Shared state includes RefreshGraphs, Unit_Model
' (which picks the forms used), and SelectedFilename with DasylabWriter. The export click must set
' SelectedFilename before it enables ToDasylabTimer, because the timer reopens that path on every
' tick.
Imports System.IO
Imports System.IO.Ports
Imports System.Security.Permissions
Imports System.Management   'Need to add the -> System.Management assembly to the references

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    Private Sub GraphRefreshTimer_Tick(sender As Object, e As EventArgs) Handles GraphRefreshTimer.Tick
        ' Turning the timer off and back on around setting the flag restarts its interval from
        ' this tick.
        GraphRefreshTimer.Enabled = False
        RefreshGraphs = True
        GraphRefreshTimer.Enabled = True
    End Sub
    Private Sub SetDateAndTimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatusStrip.DoubleClick, SetDateAndTimeToolStripMenuItem.Click
        Dim CurrentDateTimeStr As String
        Dim CurrentDateTime As Date
        CurrentDateTime = Now()
        ' Str puts a leading space before non-negative numbers, and Trim removes it. Fields are
        ' joined by single spaces with no zero padding, so 9:05:07 gives "9 5 7" followed by day,
        ' month and four-digit year.
        CurrentDateTimeStr = Trim(Str(CurrentDateTime.Hour)) + " " + Trim(Str(CurrentDateTime.Minute)) + " " + Trim(Str(CurrentDateTime.Second)) + " " + Trim(Str(CurrentDateTime.Day)) + " " + Trim(Str(CurrentDateTime.Month)) + " " + Trim(Str(CurrentDateTime.Year))
        ' The first argument is the command tag, and the second is the full command text beginning
        ' with that same tag.
        PushComd("WF", "WF " + CurrentDateTimeStr)
        MsgBox("System Time and Date have be synced to your PC Time and Date.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.OkOnly, "Set Time and Date")
    End Sub
    Private Sub EEVTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EEVTestToolStripMenuItem.Click
        frmEEV_Test.Show()
        frmEEV_Test.BringToFront()
    End Sub
    Private Sub ManualOverrideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManualOverrideToolStripMenuItem.Click
        ' The checked state is flipped first and Manual_Override_Mode is called afterwards, so
        ' that routine runs after the menu toggle has taken effect.
        ManualOverrideButton.Checked = Not ManualOverrideButton.Checked
        Call Manual_Override_Mode()
    End Sub
    Private Sub RTDResistanceCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTDResistanceCheckToolStripMenuItem.Click
        ' Runs the calibration menu item's own Click handler instead of duplicating its code.
        CalibrationToolStripMenuItem.PerformClick()
    End Sub
    Private Sub PressureTestGraphsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PressureTestGraphsToolStripMenuItem.Click
        RefrigerationPresTemp1GraphToolStripMenuItem.PerformClick()
        ' Because VB's And and Or do not short-circuit, IsTwoStage() is called on every click
        ' whatever the model. The second graph opens only for model 20 when IsTwoStage() is true,
        ' or for models 18, 4 and 5.
        If ((Unit_Model = 20 And IsTwoStage()) Or Unit_Model = 18 Or Unit_Model = 4 Or Unit_Model = 5) Then
            RefrigerationPresTemp2GraphToolStripMenuItem.PerformClick()
        End If
    End Sub
    Private Sub CloseSerialPortTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSerialPortTimer.Tick
        ' One-shot timer: it disables itself before closing the port, so the close happens only
        ' once per enabling.
        CloseSerialPortTimer.Enabled = False
        SerialPort1.Close()
    End Sub
    Private Sub UpdateParametersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateParametersButton.Click
        ' The timeout warning is hidden before the new parameter request is sent, so it can only
        ' reappear if later code shows it again.
        CommsTimeoutLabel.Visible = False
        SendReadParameters()
    End Sub
    Private Sub FirmwareUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FirmwareUpdateToolStripMenuItem.Click
        frmConfiguration.Firmware_Update()
    End Sub
    Private Sub PORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PORToolStripMenuItem.Click
        frmConfiguration.POR()
    End Sub
    Private Sub GraphClearButton_Click(sender As Object, e As EventArgs) Handles GraphClearButton.Click
        ' Each graph window is cleared through its own Clear button, so the per-window clearing
        ' logic runs unchanged.
        frmGraphAI_0.ClearButton.PerformClick()
        frmGraphAI_1.ClearButton.PerformClick()
        frmGraphAI_2.ClearButton.PerformClick()
        frmGraphAI_3.ClearButton.PerformClick()
        frmGraphAI_4.ClearButton.PerformClick()
        frmGraphAI_5.ClearButton.PerformClick()
        frmGraphPWM_IN.ClearButton.PerformClick()
        frmGraphPWM1.ClearButton.PerformClick()
        frmGraphPWM2.ClearButton.PerformClick()
        frmGraphPWM3.ClearButton.PerformClick()
        frmGraphPWM4.ClearButton.PerformClick()
        frmGraphControlSignals.ClearButton.PerformClick()
        frmGraphOutputSignals.ClearButton.PerformClick()
        frmGraphDigitalInputs.ClearButton.PerformClick()
        frmGraphOperationMode.ClearButton.PerformClick()
        frmGraphDischargeVsHotTank.ClearButton.PerformClick()
        frmGraphPoolRoomTemperatureHumidity.ClearButton.PerformClick()
        frmGraphEEV.ClearButton.PerformClick()
        frmGraphEEV2.ClearButton.PerformClick()
        frmGraphESX1.ClearButton.PerformClick()
        frmGraphESX2.ClearButton.PerformClick()
        frmGraphESX3.ClearButton.PerformClick()
        frmGraphESX4.ClearButton.PerformClick()
        frmGraphVaporLines.ClearButton.PerformClick()
        frmGraphHTS_CTS.ClearButton.PerformClick()
        frmGraphInputPower.ClearButton.PerformClick()
        frmGraphBACnetTimeout.ClearButton.PerformClick()
        frmGraphIndoorFan.ClearButton.PerformClick()
        frmGraphOutdoorFan.ClearButton.PerformClick()
        frmGraphOutdoorTemp.ClearButton.PerformClick()
        frmGraphRefrigerationStage1.ClearButton.PerformClick()
        frmGraphRefrigerationStage2.ClearButton.PerformClick()
        frmGraphWaterLinesID.ClearButton.PerformClick()
        frmGraphWaterLinesOD.ClearButton.PerformClick()
        frmPerformance.ClearButton.PerformClick()
        frmGraphLeakDetector.ClearButton.PerformClick()
        ' Setting the flag after all the clears lets the graphs redraw their emptied state without
        ' waiting for the next GraphRefreshTimer tick.
        RefreshGraphs = True
    End Sub
    Private Sub UnitsLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsLabel.DoubleClick
        ' This is a second way to enable the Tools menu, which is otherwise enabled by
        ' MenusTimer_Tick.
        ToolsToolStripMenuItem.Enabled = True
    End Sub
    Private Sub Stage1EnableDisableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage1EnableDisableToolStripMenuItem.Click
        frmConfiguration.Stage1Enable()
    End Sub
    Private Sub Stage2EnableDisableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage2EnableDisableToolStripMenuItem.Click
        frmConfiguration.Stage2Enable()
    End Sub
    Private Sub CommsTimeoutLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommsTimeoutLabel.DoubleClick
        CommsTimeoutLabel.Visible = False
    End Sub
    Private Sub ClearCommands_Click(sender As Object, e As EventArgs) Handles ClearCommands.Click
        PCcommandsList.Items.Clear()
    End Sub
    Private Sub PollingLed_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollingLed.DoubleClick
        frmConfiguration.DebugMode()
    End Sub
    Private Sub Stage1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage1ServiceToolStripMenuItem.Click
        Select Case Unit_Model
            ' Models 4, 5, 18, 20 and 21 use the ComW service form, and every other value uses the
            ' Residential form. For example, Unit_Model 21 opens ComW and 19 opens Residential.
            Case 4 To 5, 18, 20 To 21
                frmSeries_ComW.Show()
                frmSeries_ComW.BringToFront()
                frmSeries_ComW.Service1_Mode()
            Case Else
                frmSeries_Residential.Show()
                frmSeries_Residential.BringToFront()
                frmSeries_Residential.Service1_Mode()
        End Select
    End Sub
    Private Sub Stage2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage2ServiceToolStripMenuItem.Click
        ' Stage 2 service always uses the ComW form, with no model check.
        frmSeries_ComW.Show()
        frmSeries_ComW.BringToFront()
        frmSeries_ComW.Service2_Mode()
    End Sub
    Private Sub MenusTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenusTimer.Tick
        'Turn on Menus:
        MenusTimer.Enabled = False
        ' The timer has already disabled itself on the line above, so this block enables the menus
        ' and toolbar only once per timer start.
        PCAPP_Ready = " "
        FileToolStripMenuItem.Enabled = True
        EditToolStripMenuItem.Enabled = True
        ViewToolStripMenuItem.Enabled = True
        ToolsToolStripMenuItem.Enabled = True
        ManualOverrideButton.Enabled = True
        UnitsButton.Enabled = True
        UpdateParametersButton.Enabled = True
        DatalogRate.Enabled = True
        AirControlGroup.Enabled = True
        HydControlGroup.Enabled = True
        LedDisableAir.Visible = True
        LedControlSourcehyd.Visible = True

        PrintPreviewToolStripButton.Enabled = True
        PrintToolStripButton.Enabled = True
        OpenToolStripButton.Enabled = True
        SaveToolStripButton.Enabled = True
    End Sub
    Private Sub ManualButtonTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManualOverrideButtonTimer.Tick
        ManualOverrideButtonTimer.Enabled = False
        ' The five controls alternate between red and black on each tick. If the button's colour
        ' is ever anything other than red or black, neither branch runs and the blinking stays
        ' frozen.
        If (ManualOverrideButton.ForeColor = Color.Red) Then
            ManualOverrideButton.ForeColor = Color.Black
            frmSeries_Residential.AirControlLabel.ForeColor = Color.Black
            frmSeries_Residential.HydControlLabel.ForeColor = Color.Black
            frmSeries_ComW.T_Y1A.ForeColor = Color.Black
            frmSeries_ComW.T_Y2A.ForeColor = Color.Black
        ElseIf (ManualOverrideButton.ForeColor = Color.Black) Then
            ManualOverrideButton.ForeColor = Color.Red
            frmSeries_Residential.AirControlLabel.ForeColor = Color.Red
            frmSeries_Residential.HydControlLabel.ForeColor = Color.Red
            frmSeries_ComW.T_Y1A.ForeColor = Color.Red
            frmSeries_ComW.T_Y2A.ForeColor = Color.Red
        End If
        ' Re-enabling the timer restarts its interval, so the colour swaps at each interval.
        ManualOverrideButtonTimer.Enabled = True
    End Sub
    Private Sub PortStatusTimer_Tick(sender As Object, e As EventArgs) Handles PortStatusTimer.Tick
        ' Comport is refreshed from GetHeatPumpCom on every tick before the connection status is
        ' updated.
        Comport = GetHeatPumpCom()
        GEN2ConnectionStatus()
    End Sub
    Private Sub ExportToDasylabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToDasylabToolStripMenuItem.Click
        ToDasylabSaveFileDialog.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        ToDasylabSaveFileDialog.InitialDirectory = "C:\Local Dasylab\GEN2 EEV Positions"
        If (ToDasylabSaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            ' Opening the writer with append set to False creates or empties the file at once, and
            ' it is then closed straight away. Only the path is kept in SelectedFilename, because
            ' the timer reopens the file for each write.
            DasylabWriter = My.Computer.FileSystem.OpenTextFileWriter(ToDasylabSaveFileDialog.FileName, False)
            SelectedFilename = ToDasylabSaveFileDialog.FileName
            DasylabWriter.Close()
            ToDasylabTimer.Enabled = True
            ToDasylabLabel.Visible = True
            ToDasylabLED.Visible = True
        End If
    End Sub
    Private Sub ExportToDasylabTimer_Tick(sender As Object, e As EventArgs) Handles ToDasylabTimer.Tick
        ToDasylabTimer.Enabled = False
        ' FormatNumber rounds to one decimal place, so 37.46 becomes "37.5". Both positions are
        ' read before the file is touched.
        EEV1_Pos = FormatNumber(obj(OBJECT_INDEX_E.EEV1_POS).SingleValue, 1)
        EEV2_Pos = FormatNumber(obj(OBJECT_INDEX_E.EEV2_POS).SingleValue, 1)
        Try
            ' Each tick overwrites the whole file with a blank line, the channel count, a
            ' tab-separated header and one tab-separated value row, so the file only ever holds
            ' the latest sample.
            DasylabWriter = My.Computer.FileSystem.OpenTextFileWriter(SelectedFilename, False)
            DasylabWriter.WriteLine("")
            DasylabWriter.WriteLine("Number of Channels : 2")
            DasylabWriter.WriteLine("EEV1" & ControlChars.Tab & "EEV2")
            DasylabWriter.WriteLine(EEV1_Pos & ControlChars.Tab & EEV2_Pos)
            DasylabWriter.Close()
        Catch ex As IOException
            If DasylabWriter IsNot Nothing Then DasylabWriter.Close()
            ToDasylabTimer.Enabled = True
            Exit Sub
        End Try

        ' The LED only flips after a successful write, so a steady LED means writes are failing or
        ' the timer has stopped.
        LedToggle = Not LedToggle
        If LedToggle Then
            ToDasylabLED.Image = GrnOn16.Image
        Else
            ToDasylabLED.Image = GrnOff16.Image
        End If
        ' The timer is off during the write and restarted here, so each interval is counted from
        ' the end of the previous write.
        ToDasylabTimer.Enabled = True
    End Sub
End Class
