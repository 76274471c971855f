' Holds the click handlers for the main MDI form's menus and toolbar. Most handlers show a form's
' default instance and bring it to the front, and some place it at a fixed point chosen from
' Unit_Model or a bit parameter. A few act on the controller instead. The units button writes a
' toggled parameter and reads parameters back. The factory-defaults handler sends the "D" command,
' sets ResetPerformed and starts DelaySendReadParametersTimer, whose ticks first read parameters
' back and then drive the configuration form's model selection. GetHeatPumpCom finds a COM port
' number through WMI, and Save writes the open child windows' layout to a tab-separated text file.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports ALLETO.Gen2_Objects
Imports System.Management

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

#Region "Menus"
    ''' <summary>
    ''' Saves the layout of every open MDI child, one line per child, in the order of the
    ''' MdiChildren array.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        Dim saveFileDialog1 As New SaveFileDialog
        saveFileDialog1.Filter = "Gen2Setup |*.set"
        saveFileDialog1.DefaultExt = ".set"
        saveFileDialog1.FileName = "*.set"
        saveFileDialog1.AddExtension = True

        ' Cancel or closing the dialog writes nothing and leaves any existing file untouched.
        If saveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim c As Integer, filePath As String = saveFileDialog1.FileName, frm As Form, entry As String = ""
            ' The first write uses append = False, so an existing file is truncated to empty;
            ' every later write appends to it.
            My.Computer.FileSystem.WriteAllText(filePath, entry, False)
            For c = 0 To MdiChildren.Length - 1
                frm = MdiChildren(c)
                ' Each line is the name, two tabs, then X, Y, Height and Width, with height before
                ' width. Str puts a leading space before non-negative numbers, so a child named
                ' frmAlarms at (10, 20) sized 300 wide by 400 high gives "frmAlarms", two tabs, "
                ' 10", " 20", " 400", " 300", all separated by tabs.
                entry = frm.Name + vbTab + vbTab + Str(frm.Location.X) + vbTab + Str(frm.Location.Y) + vbTab + _
                    Str(frm.Size.Height) + vbTab + Str(frm.Size.Width) + vbNewLine
                My.Computer.FileSystem.WriteAllText(filePath, entry, True)
            Next
            My.Computer.FileSystem.WriteAllText(filePath, "", True)
            StatusStrip.Text = "File Saved"
        End If
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim saveFileDialog1 As New SaveFileDialog
        ' Opens the dialog in the user's Documents folder, while the Save handler leaves the
        ' starting folder to the dialog's default.
        saveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog1.Filter = "Gen2Setup |*.set"
        saveFileDialog1.DefaultExt = ".set"
        saveFileDialog1.FileName = "*.set"
        saveFileDialog1.AddExtension = True

        If saveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim filePath As String = saveFileDialog1.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        'Cut Command

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        'Copy Command
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        'Paste command

    End Sub

    ''' <summary>
    ''' Closes each MDI child in turn; each child's own closing handlers run as it is closed.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' This handler and the three below only hand the arrangement to the form's built-in LayoutMdi
    ''' with the matching MdiLayout value.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
#End Region

#Region "HP Gen2"
    ''' <summary>
    ''' Returns the COM port number of the first matching device found through WMI, or 0 when no
    ''' matching device yields a "COM" substring.
    ''' </summary>
    Private Function GetHeatPumpCom() As UInt16
        Dim info As String = "", value As String
        Using searcher As New System.Management.ManagementObjectSearcher("Select * from Win32_PnPEntity")
            Using collection As ManagementObjectCollection = searcher.Get()
                For Each device As System.Management.ManagementObject In collection
                    ' Only devices whose PnP DeviceID contains this USB vendor/product ID
                    ' substring are considered.
                    If CStr(device.Properties("DeviceID").Value).Contains("VID_04D8&PID_000A") Then
                        ' info is not reset between devices, so when a matching device's text has
                        ' no "COM", the next matching device's name and ID are appended and the
                        ' search runs over the combined text.
                        info = info + CStr(device.Properties("Name").Value) + vbNewLine
                        info = info + CStr(device.Properties("DeviceID").Value) + vbNewLine
                        ' InStr is 1-based and returns 0 when "COM" is absent. The function's own
                        ' name is used here as a scratch variable to hold that position.
                        GetHeatPumpCom = CType(InStr(info, "COM"), UInt16)
                        ' The UInt16 position converts to True when it is nonzero, so this branch
                        ' runs only when "COM" was found.
                        If GetHeatPumpCom Then
                            ' Takes the two characters after "COM", and Val parses their leading
                            ' digits. "(COM7)" gives "7)", which becomes 7, and "COM12" gives 12.
                            ' At most two digits are read.
                            value = Mid(info, GetHeatPumpCom + 3, 2)
                            Return CUShort(Val(value))
                        End If
                    End If
                Next
            End Using
        End Using
        Return 0
    End Function
#End Region

#Region "Toolbar"
    Private Sub Units_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsButton.Click
        ' Takes the value ToggleBitParameter returns for parameter 6, bit 9, writes it back as
        ' parameter 6, and then calls SendReadParameters.
        Dim bitValue As UInt16 = ToggleBitParameter(6, 9)
        ' CShort raises an OverflowException when the UInt16 is above 32767, which happens
        ' whenever bit 15 of the value is set.
        ChangeParameterValue(6, CShort(bitValue))
        SendReadParameters()
    End Sub
    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlPanelToolStripMenuItem.Click
        ' Models 20, 21, 18, 4 and 5 open the ComW control panel, and every other value opens the
        ' residential one. Both are pinned to the top-left corner on each click.
        If Unit_Model = 20 Or Unit_Model = 21 Or Unit_Model = 18 Or Unit_Model = 4 Or Unit_Model = 5 Then
            frmSeries_ComW.Show()
            frmSeries_ComW.Location = New Point(0, 0)
            frmSeries_ComW.BringToFront()
        Else
            frmSeries_Residential.Show()
            frmSeries_Residential.Location = New Point(0, 0)
            frmSeries_Residential.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Show on a default form instance creates the form the first time, and later clicks reuse that
    ''' same instance. BringToFront raises it above the other MDI children. Most handlers below
    ''' follow this pattern.
    ''' </summary>
    Private Sub InputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputsMenuItem.Click
        frmDigitalInputs.Show()
        frmDigitalInputs.BringToFront()
    End Sub

    Private Sub OutputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputsMenuItem.Click
        frmDigitalOutputs.Show()
        frmDigitalOutputs.BringToFront()
    End Sub

    Private Sub AlarmsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmsMenu.Click
        frmAlarms.Show()
        frmAlarms.BringToFront()
    End Sub
    Private Sub CompressorStatsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StageStatsToolStripMenuItem.Click
        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub

    Private Sub SetStage2DelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetStage2DelayToolStripMenuItem.Click
        frmSetStage2.Show()
        frmSetStage2.BringToFront()
    End Sub

    Private Sub SetAuxiliaryDelaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetAuxiliaryDelaysToolStripMenuItem.Click
        frmSetAirAUX.Show()
        frmSetAirAUX.BringToFront()

    End Sub

    Private Sub IndoorFanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndoorFanToolStripMenuItem.Click
        frmIndoorFan.Show()
        frmIndoorFan.BringToFront()
    End Sub

    Private Sub AnalogInputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogInputsToolStripMenuItem.Click
        frmAnalogInputs.Show()
        frmAnalogInputs.BringToFront()
    End Sub

    Private Sub PWMChannelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWMChannelsToolStripMenuItem.Click
        frmPWMChannels.Show()
        frmPWMChannels.BringToFront()
    End Sub

    Private Sub CommercialWOperationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommercialWOperationToolStripMenuItem.Click
        frmViewHP_ComW.Show()
        frmViewHP_ComW.BringToFront()
    End Sub

    Private Sub ATWCOperationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATWCOperationToolStripMenuItem.Click
        frmViewHP_ATWC.Show()
        frmViewHP_ATWC.BringToFront()
    End Sub

    Private Sub Water_LinesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Water_LinesToolStripMenuItem.Click
        frmWater_Lines.Show()
        frmWater_Lines.BringToFront()
        ' The location is set after Show, so every click moves the form back to (310, 36), even if
        ' the user has moved it.
        frmWater_Lines.Location = New Point(310, 36)
    End Sub
    Private Sub DefrostHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefrostHistoryToolStripMenuItem.Click
        frmDefrostHistory.Show()
        frmDefrostHistory.BringToFront()

    End Sub

    ''' <summary>
    ''' Places the setpoint form by model. Model 20 goes to x = 716 when bit &amp;HC of parameter 6
    ''' is set and to 368 when it is not; models 21 and 18 go to 716, model 12 to 897, and all
    ''' others to 523. For example, model 20 with that bit clear ends up at (368, 0).
    ''' </summary>
    Private Sub SetpointsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetpointsToolStripMenuItem.Click
        frmSetpointControl.Show()
        frmSetpointControl.BringToFront()
        If Unit_Model = 20 Then
            If CheckBitParameter(&H6, &HC) Then
                frmSetpointControl.Location = New Point(716, 0)
            Else
                frmSetpointControl.Location = New Point(368, 0)
            End If
        ElseIf Unit_Model = 21 Or Unit_Model = 18 Then
            frmSetpointControl.Location = New Point(716, 0)
        ElseIf Unit_Model = 12 Then
            frmSetpointControl.Location = New Point(897, 0)
        Else
            frmSetpointControl.Location = New Point(523, 0)
        End If
    End Sub

    Private Sub PoolRoomControlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoolRoomControlToolStripMenuItem.Click
        frmPoolRoomControl.Show()
        frmPoolRoomControl.BringToFront()
        ' Uses the same position as the setpoint form's default case.
        frmPoolRoomControl.Location = New Point(523, 0)
    End Sub

    Private Sub PerformanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PerformanceToolStripMenuItem.Click
        frmPerformance.Show()
        frmPerformance.BringToFront()
    End Sub
    Private Sub EEVGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEVGraphToolStripMenuItem.Click
        ' Models 4 and 5 open four ESX graphs, in order, so the fourth one ends up on top; the EEV
        ' graphs are not opened for those models.
        If Unit_Model = 4 Or Unit_Model = 5 Then
            frmGraphESX1.Show()
            frmGraphESX1.BringToFront()

            frmGraphESX2.Show()
            frmGraphESX2.BringToFront()

            frmGraphESX3.Show()
            frmGraphESX3.BringToFront()

            frmGraphESX4.Show()
            frmGraphESX4.BringToFront()
        Else
            frmGraphEEV.Show()
            frmGraphEEV.BringToFront()
            ' VB's And/Or do not short-circuit, so IsTwoStage() is called even when Unit_Model is
            ' not 20. The second EEV graph opens for two-stage model 20, for models 21 and 18, or
            ' whenever DebugManualTemps is set.
            If (Unit_Model = 20 And IsTwoStage()) Or Unit_Model = 21 Or Unit_Model = 18 Or DebugManualTemps Then
                frmGraphEEV2.Show()
                frmGraphEEV2.BringToFront()
            End If
        End If
    End Sub

    Private Sub VaporLineTemperaturesGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaporLineTemperatureGraphToolStripMenuItem.Click
        frmGraphVaporLines.Show()
        frmGraphVaporLines.BringToFront()
    End Sub
    Private Sub RefrigerantPressuresGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefrigerationPresTemp1GraphToolStripMenuItem.Click
        frmGraphRefrigerationStage1.Show()
        frmGraphRefrigerationStage1.BringToFront()

        ' With DebugManualTemps set, the stage 2 graph opens as well and ends up on top of the
        ' stage 1 graph.
        If DebugManualTemps Then
            frmGraphRefrigerationStage2.Show()
            frmGraphRefrigerationStage2.BringToFront()
        End If
    End Sub

    Private Sub RefrigerantTemperatureGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefrigerationPresTemp2GraphToolStripMenuItem.Click
        frmGraphRefrigerationStage2.Show()
        frmGraphRefrigerationStage2.BringToFront()
    End Sub

    Private Sub OutdoorFanGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdoorFanGraphToolStripMenuItem.Click
        frmGraphOutdoorFan.Show()
        frmGraphOutdoorFan.BringToFront()
    End Sub

    Private Sub IndoorFanGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndoorFanGraphToolStripMenuItem.Click
        frmGraphIndoorFan.Show()
        frmGraphIndoorFan.BringToFront()
    End Sub

    Private Sub OutdoorTemperatureGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdoorTemperatureGraphToolStripMenuItem.Click
        frmGraphOutdoorTemp.Show()
        frmGraphOutdoorTemp.BringToFront()
    End Sub
    Private Sub DischargeVsHotTankGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeVsHotTankToolStripMenuItem.Click
        frmGraphDischargeVsHotTank.Show()
        frmGraphDischargeVsHotTank.BringToFront()
    End Sub

    Private Sub PoolRoomTemperatureHumidityGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoolRoomTemperatureHumidityGraphToolStripMenuItem.Click
        frmGraphPoolRoomTemperatureHumidity.Show()
        frmGraphPoolRoomTemperatureHumidity.BringToFront()
    End Sub

    Private Sub InputPowerGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputPowerGraphToolStripMenuItem.Click
        ' The Wattnode form is shown but not brought to front, so the input power graph, raised
        ' next, stays above it.
        frmModbusWattnode.Show()
        frmGraphInputPower.Show()
        frmGraphInputPower.BringToFront()
    End Sub

    Private Sub BACnetTimeoutGraphToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACnetTimeoutGraphToolStripMenuItem.Click
        frmGraphBACnetTimeout.Show()
        frmGraphBACnetTimeout.Show()
        frmGraphBACnetTimeout.BringToFront()
    End Sub
    Private Sub WaterLinesGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaterLinesGraphToolStripMenuItem.Click
        ' The ID graph opens when bit 4 or 5 of parameter 9 is set, and the OD graph when bit 6 or
        ' 7 is set. If none of those bits is set, nothing opens; if both pairs have a bit set,
        ' both graphs open. All four checks always run because Or does not short-circuit.
        If CheckBitParameter(9, 4) Or CheckBitParameter(9, 5) Then
            frmGraphWaterLinesID.Show()
            frmGraphWaterLinesID.BringToFront()
        End If
        If CheckBitParameter(9, 6) Or CheckBitParameter(9, 7) Then
            frmGraphWaterLinesOD.Show()
            frmGraphWaterLinesOD.BringToFront()
        End If
    End Sub
    Private Sub LeakDetectorGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeakDetectorGraphToolStripMenuItem.Click
        frmGraphLeakDetector.Show()
        frmGraphLeakDetector.BringToFront()
    End Sub

    Private Sub HTSCTSGraphToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTSCTSGraphToolStripMenuItem.Click
        frmGraphHTS_CTS.Show()
        frmGraphHTS_CTS.BringToFront()
    End Sub

    Private Sub AI_0GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI0GraphToolStripMenuItem.Click
        frmGraphAI_0.Show()
        frmGraphAI_0.BringToFront()
    End Sub

    Private Sub AI_1GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI1GraphToolStripMenuItem.Click
        frmGraphAI_1.Show()
        frmGraphAI_1.BringToFront()
    End Sub

    Private Sub AI_2GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI2GraphToolStripMenuItem.Click
        frmGraphAI_2.Show()
        frmGraphAI_2.BringToFront()
    End Sub

    Private Sub AI_3GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI3GraphToolStripMenuItem.Click
        frmGraphAI_3.Show()
        frmGraphAI_3.BringToFront()
    End Sub

    Private Sub AI_4GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI4GraphToolStripMenuItem.Click
        frmGraphAI_4.Show()
        frmGraphAI_4.BringToFront()
    End Sub

    Private Sub AI_5GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI5GraphToolStripMenuItem.Click
        frmGraphAI_5.Show()
        frmGraphAI_5.BringToFront()
    End Sub
    Private Sub PWMINGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWMINGraphToolStripMenuItem.Click
        frmGraphPWM_IN.Show()
        frmGraphPWM_IN.BringToFront()
    End Sub

    Private Sub PWM1GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM1GraphToolStripMenuItem.Click
        frmGraphPWM1.Show()
        frmGraphPWM1.BringToFront()
    End Sub

    Private Sub PWM2GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM2GraphToolStripMenuItem.Click
        frmGraphPWM2.Show()
        frmGraphPWM2.BringToFront()
    End Sub

    Private Sub PWM3GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM3GraphToolStripMenuItem.Click
        frmGraphPWM3.Show()
        frmGraphPWM3.BringToFront()
    End Sub

    Private Sub PWM4GraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWM4GraphToolStripMenuItem.Click
        frmGraphPWM4.Show()
        frmGraphPWM4.BringToFront()
    End Sub
    Private Sub ControlSignalsGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlSignalsGraphToolStripMenuItem.Click
        frmGraphControlSignals.Show()
        frmGraphControlSignals.BringToFront()
    End Sub

    Private Sub OutputSignalsGraphToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputSignalsGraphToolStripMenuItem.Click
        frmGraphOutputSignals.Show()
        frmGraphOutputSignals.BringToFront()
    End Sub

    Private Sub InputSignalsGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputSignalsGraphToolStripMenuItem.Click
        frmGraphDigitalInputs.Show()
        frmGraphDigitalInputs.BringToFront()
    End Sub
    Private Sub OperationModeGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperationModeGraphToolStripMenuItem.Click
        frmGraphOperationMode.Show()
        frmGraphOperationMode.BringToFront()
    End Sub
    Private Sub ConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationToolStripMenuItem.Click
        frmConfiguration.Show()
        ' The configuration form is moved to (1000, 0) on every click from this menu. The MODBUS
        ' menu item below leaves its position alone.
        frmConfiguration.Location = New Point(1000, 0)
        frmConfiguration.BringToFront()
    End Sub
    Private Sub CalibrationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalibrationToolStripMenuItem.Click
        frmCalibration.Show()
        frmCalibration.BringToFront()
    End Sub
    Private Sub FactoryDefaultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FactoryDefaultsToolStripMenuItem.Click
        Dim response As Integer
        ' Only Yes goes on to the reset; No, Cancel and closing the box all fall to the
        ' "Parameters Unchanged" message.
        response = MsgBox("         Reset Parameters to Factory Defaults?" + vbCr + _
            "                                             WARNING!!!" + vbCr + _
            "SYSTEM MUST BE RE-CONFIGURED FOR PROPER OPERATION." + vbCr + _
            "All parameters will be reset to defaults including " +
            "Calibrations, Analog Configurations and Compressor Stats.", _
            MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, _
            "Factory Defaults")
        If response = vbYes Then
            ' Both control panels are hidden before the reset, whatever the model.
            frmSeries_ComW.Hide()
            frmSeries_Residential.Hide()
            ' The four writes below are made only when the EEPROM words at &H7C and &H7E hold
            ' these exact values. They are queued before the "D" command is pushed.
            If eepromparameters(&H7C) = &H10F And eepromparameters(&H7E) = &H1 Then
                'timer protections parameters
                ChangeParameterValue(&H80, &H1)
                ChangeParameterValue(&H7F, &H18)
                ChangeParameterValue(&H82, &H0)
                ChangeParameterValue(&H81, &H7C)
            End If
            ' PerformClick runs the date-and-time menu handler right away, before the reset
            ' command is pushed.
            SetDateAndTimeToolStripMenuItem.PerformClick()
            'sets the device to reset to default parameters
            PushComd("D", "D")
            'sets a variable to change the parameters on polling after the next read
            ResetPerformed = True
            MsgBox("Parameters reset to default values." _
                + vbCr + "Click on Tools - Configuration to configure the system.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, _
                "Factory Defaults")
            ' The red LEDs, disabled configuration tabs and "Updating" title mark the board as out
            ' of sync. They stay that way until other code restores them after the reads the timer
            ' starts.
            ParametersLED.Image = RedOn16.Image
            frmConfiguration.ParametersLED.Image = RedOn16.Image
            frmConfiguration.ConfigurationTabs.Enabled = False
            frmConfiguration.Text = "Configuration Page - Updating Control Board..."
            ' Starts the first 3-second wait. The rest of the sequence runs from the timer's Tick
            ' handler.
            DelaySendReadParameters()
        Else
            MsgBox("Parameters Unchanged.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, _
                "Factory Defaults")
        End If
    End Sub
    ''' <summary>
    ''' Disabling the timer before enabling it restarts the countdown, so a call made while a tick
    ''' is pending pushes that tick a full 3000 ms later instead of adding a second tick.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Works as a one-shot: the timer is disabled first, and a second tick happens only if it is
    ''' re-armed. After a factory reset, the first tick, about 3 s later, sees ResetPerformed set,
    ''' reads parameters, clears the flag and re-arms. The second tick, about 6 s after the reset,
    ''' takes the else branch and selects ATW in the configuration form.
    ''' </summary>
    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick
        DelaySendReadParametersTimer.Enabled = False
        ' ResetPerformed is shared with the polling code, so if the flag is already false when the
        ' timer fires, this tick goes straight to the ATW branch and no read is sent from here.
        If ResetPerformed Then
            SendReadParameters()
            ResetPerformed = False
            DelaySendReadParameters()
        Else
            ' Sets the model series to "ATW" and then calls ModelSelectionChange directly, so the
            ' configuration form rebuilds for that series without waiting for user input.
            frmConfiguration.ModelSeriesDropBox.SelectedItem = "ATW"
            frmConfiguration.ModelSelectionChange()
        End If
    End Sub
    Private Sub SelfTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelfTestToolStripMenuItem.Click
        frmSelfTest.Show()
        frmSelfTest.BringToFront()
    End Sub

    Private Sub DatalogPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatalogPageToolStripMenuItem.Click
        frmDatalog.Show()
        ' The datalog page is pinned to the top-left corner on each click.
        frmDatalog.Location = New Point(0, 0)
        frmDatalog.BringToFront()
    End Sub
    Private Sub EraseAllDatalogsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseAllDatalogsToolStripMenuItem.Click
        ' When the datalog page is open, its Erase button is clicked, so any confirmation comes
        ' from that page rather than from the prompt below.
        If frmDatalog.Visible Then
            frmDatalog.EraseButton.PerformClick()
        Else
            Dim response As Integer
            Dim msg, caption As String
            msg = "Are you sure you want to erase all Datalog Data?"
            caption = "Erase Datalog"
            response = MsgBox(msg, MsgBoxStyle.YesNoCancel _
                    + MsgBoxStyle.Exclamation + MsgBoxStyle.MsgBoxSetForeground, caption)
            ' Only Yes sends the "RLE" command; No and Cancel close the prompt without any
            ' message.
            If (response = MsgBoxResult.Yes) Then
                PushComd("RLE", "RLE")
                ' The style flags are distinct bits, so combining them with + and Or gives the
                ' same value.
                MsgBox("All Datalog Data has been erased.", MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxSetForeground Or MsgBoxStyle.Information, caption)
            End If
        End If
    End Sub
    Private Sub MODBUSConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODBUSConfigurationToolStripMenuItem.Click
        frmConfiguration.Show()
        frmConfiguration.BringToFront()
        ' Selects the tab by its Name property, so renaming the MODBUS_Tab page in the designer
        ' would break this call.
        frmConfiguration.ConfigurationTabs.SelectTab("MODBUS_Tab")
    End Sub

    Private Sub WattnodePowerMeterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WattnodePowerMeterToolStripMenuItem.Click
        frmModbusWattnode.Show()
        frmModbusWattnode.BringToFront()
        ' Hides the generic Modbus form whenever the Wattnode form is opened from this menu.
        frmModbusGeneric.Hide()
    End Sub

#End Region
End Class
