Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Texts of the three model drop-downs, in list order: the handlers look the selected text up
    ''' here and write its position (parameters 1, 2 and 3).
    ''' </summary>
    Dim model_size(27) As String
    Dim model_function(6) As String
    Dim model_refrigerant(8) As String

    ''' <summary>
    ''' Position in ModelSeriesDropBox of each model number (parameter 0, 0 to 21), as the model
    ''' handler writes it; -1 for the models the list has no item for.
    ''' </summary>
    Private ReadOnly SeriesIndexOfModel() As Integer = {0, 1, 2, 19, 3, 4, 5, -1, 14, 6, 7, 8, 9, 10, 11, 12, -1, 13, 15, 16, 17, 18}

    ' Parameter 1 is the position of the size in this list (EnumSize).
    Sub SetModelSize()
        Dim sizes() As String = {"09", "12", "16", "19", "25", "35", "45", "55", "65", "75", "80", "85", "90", "100", "120", "140", "150", "180", "185", "235", "240", "300", "400", "500", "600", "800", "900", "1000"}
        FillModelList(ModelSizeDropBox, model_size, sizes)
    End Sub

    ' Parameter 2 is the position of the function in this list (EnumFunction).
    Sub SetModelFunction()
        Dim functions() As String = {"H", "HW", "HAC", "HACW", "AC", "W-ODC", "HSCW"}
        FillModelList(ModelFunctionDropBox, model_function, functions)
    End Sub

    ' Parameter 3 is the position of the refrigerant in this list (EnumRefrigerant).
    Sub SetModelRefrigerant()
        Dim refrigerants() As String = {"R410a", "R407c", "R404a", "R134a", "R22", "R410a/R134a", "R454b", "R513a", "R454b/R513a"}
        FillModelList(RefrigerantTypeDropBox, model_refrigerant, refrigerants)
    End Sub

    Private Sub FillModelList(ByVal box As ComboBox, ByVal list() As String, ByVal texts() As String)
        box.Items.Clear()
        For i As Integer = 0 To list.Length - 1
            list(i) = texts(i)
            box.Items.Add(texts(i))
        Next
    End Sub

    ''' <summary>
    ''' Shows the board's parameters in the page's controls, each as its handler writes it. Runs
    ''' only when ParameterChanged moved. Setting a control in code raises none of the handlers
    ''' (they answer SelectionChangeCommitted, Click, MouseUp and Validating, which only the user
    ''' raises), so nothing is written back. A box the user is typing in, and the delays while
    ''' their delayed write is pending, are left as they are.
    ''' </summary>
    Public Sub UpdateForm()
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

        ' A new read ends the "updating" state set by a model change or factory defaults.
        ParametersLED.Image = GrnOn16.Image
        ConfigurationTabs.Enabled = True
        Me.Text = "Configuration Page"
        FirmwareVersion.Text = "Firmware V" & Format(eepromparameters(126) / 100, "0.00")

        ' Model
        If eepromparameters(0) <= 21 Then ModelSeriesDropBox.SelectedIndex = SeriesIndexOfModel(eepromparameters(0))
        If eepromparameters(1) < ModelSizeDropBox.Items.Count Then ModelSizeDropBox.SelectedIndex = eepromparameters(1)
        If eepromparameters(2) < ModelFunctionDropBox.Items.Count Then ModelFunctionDropBox.SelectedIndex = eepromparameters(2)
        If eepromparameters(3) < RefrigerantTypeDropBox.Items.Count Then RefrigerantTypeDropBox.SelectedIndex = eepromparameters(3)
        If CheckBitParameter(6, 12) Then NumberOfStagesDropBox.SelectedIndex = 1 Else NumberOfStagesDropBox.SelectedIndex = 0
        Stage1EnableChkBox.Checked = CheckBitParameter(7, 8)
        Stage2EnableChkBox.Checked = CheckBitParameter(7, 9)

        ' Control sources (parameters 10 and 11), outdoor fan reduction (54, steps of 5) and EEV
        ' steps (156).
        If eepromparameters(10) <= 2 Then ControlSourceAirDropBox.SelectedIndex = eepromparameters(10)
        If eepromparameters(11) <= 2 Then ControlSourceHydDropBox.SelectedIndex = eepromparameters(11)
        If eepromparameters(54) <= 40 Then OutdoorFanMaxReductionDropBox.SelectedIndex = eepromparameters(54) \ 5
        Select Case eepromparameters(156)
            Case 1596
                EEVStepsDropBox.SelectedIndex = 1
            Case 3193
                EEVStepsDropBox.SelectedIndex = 2
            Case 6386
                EEVStepsDropBox.SelectedIndex = 3
            Case 500
                EEVStepsDropBox.SelectedIndex = 4
            Case Else
                EEVStepsDropBox.SelectedIndex = 0
        End Select

        ' Jumper bits of parameters 6, 7 and 9.
        If CheckBitParameter(6, 6) Then SetpointMethodDropBox.SelectedIndex = 1 Else SetpointMethodDropBox.SelectedIndex = 0
        If CheckBitParameter(6, 0) Then AirHydPriorityDropBox.SelectedIndex = 1 Else AirHydPriorityDropBox.SelectedIndex = 0
        If CheckBitParameter(6, 1) Then NumberOfTanksDropBox.SelectedIndex = 1 Else NumberOfTanksDropBox.SelectedIndex = 0
        If CheckBitParameter(7, 3) Then S2_AUTO_A_TFDropBox.SelectedIndex = 0 Else S2_AUTO_A_TFDropBox.SelectedIndex = 1
        If CheckBitParameter(6, 10) Then PC_Rejection_ModeDropBox.SelectedIndex = 1 Else PC_Rejection_ModeDropBox.SelectedIndex = 0
        If CheckBitParameter(6, 14) Then Y2CoolDisabledDropBox.SelectedIndex = 1 Else Y2CoolDisabledDropBox.SelectedIndex = 0
        If CheckBitParameter(6, 8) Then HeatPumpChillerDropBox.SelectedIndex = 1 Else HeatPumpChillerDropBox.SelectedIndex = 0
        If CheckBitParameter(9, 2) Then OutdoorTempSensorDropBox.SelectedIndex = 0 Else OutdoorTempSensorDropBox.SelectedIndex = 1
        If CheckBitParameter(7, 7) Then HydAuxDefrostDropBox.SelectedIndex = 0 Else HydAuxDefrostDropBox.SelectedIndex = 1
        If CheckBitParameter(6, 11) Then SummerSetbackDropBox.SelectedIndex = 0 Else SummerSetbackDropBox.SelectedIndex = 1
        If CheckBitParameter(7, 14) Then IndoorFanMotorDropBox.SelectedIndex = 1 Else IndoorFanMotorDropBox.SelectedIndex = 0
        If CheckBitParameter(7, 1) Then BuildingLoopDropBox.SelectedIndex = 1 Else BuildingLoopDropBox.SelectedIndex = 0
        If CheckBitParameter(7, 0) Then HYDHighTempLimitDropBox.SelectedIndex = 1 Else HYDHighTempLimitDropBox.SelectedIndex = 0

        ' Fluids: types 30 and 32 are list positions, mixes 31 and 33 the item values.
        If eepromparameters(30) < IndoorFluidTypeDropBox.Items.Count Then IndoorFluidTypeDropBox.SelectedIndex = eepromparameters(30)
        If eepromparameters(32) < OutdoorFluidTypeDropBox.Items.Count Then OutdoorFluidTypeDropBox.SelectedIndex = eepromparameters(32)
        LoadIndoorFluidMixRange()
        LoadOutdoorFluidMixRange()
        If IndoorFluidMixDropBox.Enabled Then IndoorFluidMixDropBox.SelectedItem = CStr(eepromparameters(31)) Else IndoorFluidMixDropBox.SelectedIndex = 0
        If OutdoorFluidMixDropBox.Enabled Then OutdoorFluidMixDropBox.SelectedItem = CStr(eepromparameters(33)) Else OutdoorFluidMixDropBox.SelectedIndex = 0

        ' Delays and counts, the parameters DelayChangeReadParametersTimer_Tick writes.
        SetDischargeControlLimits()
        If Not DelayChangeReadParametersTimer.Enabled Then
            ShowValue(DischargeControl, 203)
            ShowValue(ShortCycleDelay, 34)
            ShowValue(HeatCoolDelay, 52)
            ShowValue(LPS_SCDelayHeat, 57)
            ShowValue(HPS_SCDelayHeat, 66)
            ShowValue(LPS_SCDelayCool, 58)
            ShowValue(HPS_SCDelayCool, 67)
            ShowValue(ODFLO_SCDelay, 35)
            ShowValue(IDFLO_SCDelay, 39)
            ShowValue(CM_SCDelay, 46)
            ShowValue(CMMaxCount, 47)
            ShowValue(CMCountReduceTime, 48)
            ShowValue(CS_SCDelay, 49)
            ShowValue(CSMaxCount, 50)
            ShowValue(CSCountReduceTime, 51)
            ShowValue(PM_SCDelay, 43)
            ShowValue(PMMaxCount, 44)
            ShowValue(PMCountReduceTime, 45)
            ShowValue(LPSMaxCount, 59)
            ShowValue(LPSCountReduceTime, 60)
            ShowValue(HPSMaxCount, 68)
            ShowValue(HPSCountReduceTime, 69)
            ShowValue(ODFLOMaxCount, 36)
            ShowValue(ODFLOCountReduceTime, 37)
            ShowValue(IDFLOMaxCount, 40)
            ShowValue(IDFLOCountReduceTime, 41)
            ShowValue(LPSIgnoreOnStartHeat, 61)
            ShowValue(LPSIgnoreOnStartCool, 62)
            ShowValue(ODFLOIgnoreOnStart, 38)
            ShowValue(IDFLOIgnoreOnStart, 42)
            ShowValue(WV_Delay, 53)
        End If

        ' Pressure cutouts (55/56 low, 64/65 high trips), shown in kPa absolute when metric.
        LPSCutoutHeat.Text = GraphPressureParameter(eepromparameters(55))
        LPSCutoutCool.Text = GraphPressureParameter(eepromparameters(56))
        HPSCutoutHeat.Text = GraphPressureParameter(eepromparameters(64))
        HPSCutoutCool.Text = GraphPressureParameter(eepromparameters(65))
        UnitsLabel1.Text = GraphPressureUnits()
        UnitsLabel2.Text = UnitsLabel1.Text

        ' BACnet: MAC 127, baud rate 128 (list position), instance 129 (low word) and 130 (high
        ' word), max info frames 88 (item value).
        If Not MACAddress.Focused Then MACAddress.Text = eepromparameters(127)
        If eepromparameters(128) < BACNetBaudrateDropBox.Items.Count Then BACNetBaudrateDropBox.SelectedIndex = eepromparameters(128)
        If Not InstanceNo.Focused Then InstanceNo.Text = CLng(eepromparameters(130)) * 65536 + eepromparameters(129)
        BACNetMaxInfoFramesDropBox.SelectedItem = CStr(eepromparameters(88))

        ' Serial number 83, and 82 = "1" & month & two-digit year (Ser_YY_Validating).
        If Not (Ser_Num.Focused Or Ser_MM.Focused Or Ser_YY.Focused) Then
            Ser_Num.Text = eepromparameters(83)
            Dim dateWord As String = CStr(eepromparameters(82))
            If dateWord.Length >= 4 Then
                Ser_YY.Text = Microsoft.VisualBasic.Right(dateWord, 2)
                Ser_MM.Text = Mid(dateWord, 2, dateWord.Length - 3)
            End If
        End If

        ' Enable LEDs: alarm masks (8), sensor masks (9) and MODBUS slave enables (195).
        ShowEnable(LedPM1_Enabled, 8, 0)
        ShowEnable(LedPM2_Enabled, 8, 1)
        ShowEnable(LedODFLO_Enabled, 8, 2)
        ShowEnable(LedIDFLO_Enabled, 8, 3)
        ShowEnable(LedCM1_Enabled, 8, 4)
        ShowEnable(LedCM2_Enabled, 8, 5)
        ShowEnable(LedC1Status_Enabled, 8, 6)
        ShowEnable(LedC2Status_Enabled, 8, 7)
        ShowEnable(LedDT1_Enabled, 8, 10)
        ShowEnable(LedDT2_Enabled, 8, 11)
        ShowEnable(LedI_IN_Enabled, 9, 4)
        ShowEnable(LedI_OUT_Enabled, 9, 5)
        ShowEnable(LedO_IN_Enabled, 9, 6)
        ShowEnable(LedO_OUT_Enabled, 9, 7)
        ShowEnable(LedBAPISTAT_Enabled, 195, 0)
        ShowEnable(LedWattnode_Enabled, 195, 1)
        ShowEnable(LedLocalEEV_Enabled, 195, 2)
        ShowEnable(LedRemoteEEV_Enabled, 195, 3)
        ShowEnable(LedODflowmeter_Enabled, 195, 4)
        ShowEnable(LedIDflowmeter_Enabled, 195, 5)
        ShowEnable(LedR454bDetectorEnabled, 195, 6)
        ShowEnable(LedP2057DisplayEnabled, 195, 7)
    End Sub

    ' Shows parameter i in a NumericUpDown, held inside its range (a value outside it throws).
    Private Sub ShowValue(ByVal box As NumericUpDown, ByVal i As Integer)
        box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, CDec(eepromparameters(i))))
    End Sub

    Private Sub ShowEnable(ByVal led As PictureBox, ByVal i As Integer, ByVal bit As Integer)
        If CheckBitParameter(i, bit) Then led.Image = GrnOn16.Image Else led.Image = GrnOff16.Image
    End Sub

End Class
