Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguration))
        Me.AuxDelaysGroup = New System.Windows.Forms.GroupBox()
        Me.PORButton = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Stage2EnableChkBox = New System.Windows.Forms.CheckBox()
        Me.Stage1EnableChkBox = New System.Windows.Forms.CheckBox()
        Me.ParametersLED = New System.Windows.Forms.PictureBox()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AlarmsDelaysTab = New System.Windows.Forms.TabPage()
        Me.CMDLabel = New System.Windows.Forms.Label()
        Me.CMDS = New System.Windows.Forms.Label()
        Me.WV_DelayLabel = New System.Windows.Forms.Label()
        Me.WVSecsLabel = New System.Windows.Forms.Label()
        Me.WV_Delay = New System.Windows.Forms.NumericUpDown()
        Me.DebugLabel = New System.Windows.Forms.Label()
        Me.WVOnLabel = New System.Windows.Forms.Label()
        Me.WVOnLED = New System.Windows.Forms.PictureBox()
        Me.TailLabel = New System.Windows.Forms.Label()
        Me.Tail = New System.Windows.Forms.Label()
        Me.WV_OverrideButton = New System.Windows.Forms.Button()
        Me.DelaysGroup = New System.Windows.Forms.GroupBox()
        Me.CSGroup = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CSMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.CSCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CS_SCDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.HeatCoolDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PMGroup = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PMMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.PMCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PM_SCDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CMGroup = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CM_SCDelay = New System.Windows.Forms.NumericUpDown()
        Me.CMDelayUnits = New System.Windows.Forms.Label()
        Me.CMMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.HighPressureGroup = New System.Windows.Forms.GroupBox()
        Me.HPS_SCDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.HPS_SCDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HPSCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.HPSMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.IDFLOGroup = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.IDFLO_SCDelay = New System.Windows.Forms.NumericUpDown()
        Me.IDFLODelayUnits = New System.Windows.Forms.Label()
        Me.IDFLOMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.IDFLOCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.IDFLOIgnoreOnStart = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.IDFLOIgnoreOnStartSecsLabel = New System.Windows.Forms.Label()
        Me.ODFLOGroup = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ODFLO_SCDelay = New System.Windows.Forms.NumericUpDown()
        Me.ODFLOCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ODFLODelayUnits = New System.Windows.Forms.Label()
        Me.ODFLOMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.ODFLOIgnoreOnStartSecsLabel = New System.Windows.Forms.Label()
        Me.ODFLOIgnoreOnStart = New System.Windows.Forms.NumericUpDown()
        Me.LowPressureGroup = New System.Windows.Forms.GroupBox()
        Me.LPS_SCDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LPS_SCDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LPSCountReduceTime = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.LPSIgnoreOnStartCool = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LPSIgnoreOnStartHeat = New System.Windows.Forms.NumericUpDown()
        Me.LPSMaxCount = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ShortCycleDelay = New System.Windows.Forms.NumericUpDown()
        Me.SC_DebugLabel = New System.Windows.Forms.Label()
        Me.SystemConfigurationTab = New System.Windows.Forms.TabPage()
        Me.BuildingLoopLabel = New System.Windows.Forms.Label()
        Me.BuildingLoopDropBox = New System.Windows.Forms.ComboBox()
        Me.BACNetGroup = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.BACNetMaxInfoFramesDropBox = New System.Windows.Forms.ComboBox()
        Me.MaxInfoLabel = New System.Windows.Forms.Label()
        Me.InstanceNo = New System.Windows.Forms.TextBox()
        Me.MACAddress = New System.Windows.Forms.TextBox()
        Me.BACNetBaudrateDropBox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BaudrateLabel = New System.Windows.Forms.Label()
        Me.ModelConfigurationGroup = New System.Windows.Forms.GroupBox()
        Me.ModelFunctionDropBox = New System.Windows.Forms.ComboBox()
        Me.EEVStepRangeLabel = New System.Windows.Forms.Label()
        Me.ModelFunctionLabel = New System.Windows.Forms.Label()
        Me.NumberOfStagesLabel = New System.Windows.Forms.Label()
        Me.EEVStepsDropBox = New System.Windows.Forms.ComboBox()
        Me.NumberOfStagesDropBox = New System.Windows.Forms.ComboBox()
        Me.ModelSizeLabel = New System.Windows.Forms.Label()
        Me.RefrigerantTypeLabel = New System.Windows.Forms.Label()
        Me.RefrigerantTypeDropBox = New System.Windows.Forms.ComboBox()
        Me.ModelSizeDropBox = New System.Windows.Forms.ComboBox()
        Me.ModelSeriesLabel = New System.Windows.Forms.Label()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.ModelSeriesDropBox = New System.Windows.Forms.ComboBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.PressureCutoutsGroup = New System.Windows.Forms.GroupBox()
        Me.TempLimitsLabel = New System.Windows.Forms.Label()
        Me.O_OUT_MinLabel = New System.Windows.Forms.Label()
        Me.O_OUT_Max = New System.Windows.Forms.Label()
        Me.O_OUT_MaxLabel = New System.Windows.Forms.Label()
        Me.O_OUT_Min = New System.Windows.Forms.Label()
        Me.OutdoorPortLabel = New System.Windows.Forms.Label()
        Me.OutdoorUnitsLabel = New System.Windows.Forms.Label()
        Me.I_OUT_MinLabel = New System.Windows.Forms.Label()
        Me.I_OUT_Max = New System.Windows.Forms.Label()
        Me.I_OUT_MaxLabel = New System.Windows.Forms.Label()
        Me.I_OUT_Min = New System.Windows.Forms.Label()
        Me.IndoorPortLabel = New System.Windows.Forms.Label()
        Me.IndoorUnitsLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.DischargeControl = New System.Windows.Forms.NumericUpDown()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.LowLabel = New System.Windows.Forms.Label()
        Me.DischargeControlLabel = New System.Windows.Forms.Label()
        Me.HighLabel = New System.Windows.Forms.Label()
        Me.LoopTypeLabel = New System.Windows.Forms.Label()
        Me.CoolingLabel = New System.Windows.Forms.Label()
        Me.HeatingLabel = New System.Windows.Forms.Label()
        Me.LPSCutoutHeat = New System.Windows.Forms.Label()
        Me.HPSCutoutHeat = New System.Windows.Forms.Label()
        Me.LPSCutoutCool = New System.Windows.Forms.Label()
        Me.HPSCutoutCool = New System.Windows.Forms.Label()
        Me.LoopType = New System.Windows.Forms.Label()
        Me.AlarmControlsGroup = New System.Windows.Forms.GroupBox()
        Me.LedI_OUT_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedI_IN_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedO_OUT_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedO_IN_Enabled = New System.Windows.Forms.PictureBox()
        Me.I_OUTEnableButton = New System.Windows.Forms.Button()
        Me.I_INEnableButton = New System.Windows.Forms.Button()
        Me.O_OUTEnableButton = New System.Windows.Forms.Button()
        Me.O_INEnableButton = New System.Windows.Forms.Button()
        Me.IDFLOEnableButton = New System.Windows.Forms.Button()
        Me.ODFLOEnableButton = New System.Windows.Forms.Button()
        Me.LedODFLO_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedIDFLO_Enabled = New System.Windows.Forms.PictureBox()
        Me.S2AlarmsGroup = New System.Windows.Forms.GroupBox()
        Me.DT2EnableButton = New System.Windows.Forms.Button()
        Me.LedDT2_Enabled = New System.Windows.Forms.PictureBox()
        Me.PM2EnableButton = New System.Windows.Forms.Button()
        Me.C2StatusEnableButton = New System.Windows.Forms.Button()
        Me.LedCM2_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedC2Status_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedPM2_Enabled = New System.Windows.Forms.PictureBox()
        Me.CM2EnableButton = New System.Windows.Forms.Button()
        Me.S1AlarmsGroup = New System.Windows.Forms.GroupBox()
        Me.DT1EnableButton = New System.Windows.Forms.Button()
        Me.LedDT1_Enabled = New System.Windows.Forms.PictureBox()
        Me.PM1EnableButton = New System.Windows.Forms.Button()
        Me.LedPM1_Enabled = New System.Windows.Forms.PictureBox()
        Me.C1StatusEnableButton = New System.Windows.Forms.Button()
        Me.CM1EnableButton = New System.Windows.Forms.Button()
        Me.LedCM1_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedC1Status_Enabled = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.JumperConfigurationGroup = New System.Windows.Forms.GroupBox()
        Me.HYDHighTempLimitLabel = New System.Windows.Forms.Label()
        Me.HYDHighTempLimitDropBox = New System.Windows.Forms.ComboBox()
        Me.IndoorFanMotorLabel = New System.Windows.Forms.Label()
        Me.IndoorFanMotorDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperY2CoolDisabledLabel = New System.Windows.Forms.Label()
        Me.Y2CoolDisabledDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperS2_Auto_A_TFLabel = New System.Windows.Forms.Label()
        Me.S2_AUTO_A_TFDropBox = New System.Windows.Forms.ComboBox()
        Me.OutdoorFanMaxReductionLabel = New System.Windows.Forms.Label()
        Me.OutdoorFanMaxReductionDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperSummer_SetbackLabel = New System.Windows.Forms.Label()
        Me.SummerSetbackDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperPC_Rejection_ModeLabel = New System.Windows.Forms.Label()
        Me.PC_Rejection_ModeDropBox = New System.Windows.Forms.ComboBox()
        Me.OutdoorTempSensorDropBox = New System.Windows.Forms.ComboBox()
        Me.OutdoorTempSensorLabel = New System.Windows.Forms.Label()
        Me.HydAuxDefrostDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperHydAuxDefrostLabel = New System.Windows.Forms.Label()
        Me.ControlSourceHydLabel = New System.Windows.Forms.Label()
        Me.ControlSourceHydDropBox = New System.Windows.Forms.ComboBox()
        Me.SetpointMethodDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperSetpointProbesLabel = New System.Windows.Forms.Label()
        Me.HeatPumpChillerDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperHeatPumpChillerLabel = New System.Windows.Forms.Label()
        Me.JumperNumberOfTanksLabel = New System.Windows.Forms.Label()
        Me.NumberOfTanksDropBox = New System.Windows.Forms.ComboBox()
        Me.ControlSourceAirLabel = New System.Windows.Forms.Label()
        Me.ControlSourceAirDropBox = New System.Windows.Forms.ComboBox()
        Me.AirHydPriorityDropBox = New System.Windows.Forms.ComboBox()
        Me.JumperAirHydPriorityLabel = New System.Windows.Forms.Label()
        Me.FluidSelectionGroup = New System.Windows.Forms.GroupBox()
        Me.IndoorLoopPanel = New System.Windows.Forms.Panel()
        Me.IndoorFluidTypeDropBox = New System.Windows.Forms.ComboBox()
        Me.IndoorLoopLabel = New System.Windows.Forms.Label()
        Me.IndoorFluidMixDropBox = New System.Windows.Forms.ComboBox()
        Me.OutdoorLoopPanel = New System.Windows.Forms.Panel()
        Me.OutdoorFluidTypeDropBox = New System.Windows.Forms.ComboBox()
        Me.OutdoorLoopLabel = New System.Windows.Forms.Label()
        Me.OutdoorFluidMixDropBox = New System.Windows.Forms.ComboBox()
        Me.FluidTypeLabel = New System.Windows.Forms.Label()
        Me.FluidMixtureLabel = New System.Windows.Forms.Label()
        Me.ConfigurationTabs = New System.Windows.Forms.TabControl()
        Me.MODBUS_Tab = New System.Windows.Forms.TabPage()
        Me.DetectorConfigText = New System.Windows.Forms.Label()
        Me.ODFLowConfigText = New System.Windows.Forms.Label()
        Me.BAPISTAT4ConfigButton = New System.Windows.Forms.Button()
        Me.IDFLowConfigText = New System.Windows.Forms.Label()
        Me.R454bDetectorConfigButton = New System.Windows.Forms.Button()
        Me.IDflowmeterConfigButton = New System.Windows.Forms.Button()
        Me.ODflowmeterConfigButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.R454bDetectorEnableButton = New System.Windows.Forms.Button()
        Me.LedR454bDetectorEnabled = New System.Windows.Forms.PictureBox()
        Me.P2057DisplayEnableButton = New System.Windows.Forms.Button()
        Me.LedP2057DisplayEnabled = New System.Windows.Forms.PictureBox()
        Me.RemoteEEVEnableButton = New System.Windows.Forms.Button()
        Me.LedRemoteEEV_Enabled = New System.Windows.Forms.PictureBox()
        Me.ODflowmeterEnableButton = New System.Windows.Forms.Button()
        Me.IDflowmeterEnableButton = New System.Windows.Forms.Button()
        Me.LedIDflowmeter_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedODflowmeter_Enabled = New System.Windows.Forms.PictureBox()
        Me.BAPISTAT4EnableButton = New System.Windows.Forms.Button()
        Me.LedBAPISTAT_Enabled = New System.Windows.Forms.PictureBox()
        Me.WattnodeEnableButton = New System.Windows.Forms.Button()
        Me.LocalEEVEnableButton = New System.Windows.Forms.Button()
        Me.LedLocalEEV_Enabled = New System.Windows.Forms.PictureBox()
        Me.LedWattnode_Enabled = New System.Windows.Forms.PictureBox()
        Me.FirmwareUpdateButton = New System.Windows.Forms.Button()
        Me.FirmwareUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DisconnectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PORTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PORDisconnectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SendPORTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SendFirmwareUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SplitParamTimer = New System.Windows.Forms.Timer(Me.components)
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Ser_YY = New System.Windows.Forms.TextBox()
        Me.Ser_MM = New System.Windows.Forms.TextBox()
        Me.Ser_Num = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FirmwareVersion = New System.Windows.Forms.Label()
        Me.ODflowmeterConfigTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IDflowmeterConfigTimer = New System.Windows.Forms.Timer(Me.components)
        Me.R454bDetectorConfigTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HP_ID = New System.Windows.Forms.TextBox()
        CType(Me.ParametersLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlarmsDelaysTab.SuspendLayout()
        CType(Me.WV_Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WVOnLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DelaysGroup.SuspendLayout()
        Me.CSGroup.SuspendLayout()
        CType(Me.CSMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CS_SCDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeatCoolDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PMGroup.SuspendLayout()
        CType(Me.PMMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PM_SCDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMGroup.SuspendLayout()
        CType(Me.CM_SCDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HighPressureGroup.SuspendLayout()
        CType(Me.HPS_SCDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPS_SCDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPSCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HPSMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IDFLOGroup.SuspendLayout()
        CType(Me.IDFLO_SCDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDFLOMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDFLOCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDFLOIgnoreOnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ODFLOGroup.SuspendLayout()
        CType(Me.ODFLO_SCDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ODFLOCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ODFLOMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ODFLOIgnoreOnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LowPressureGroup.SuspendLayout()
        CType(Me.LPS_SCDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS_SCDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPSCountReduceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPSIgnoreOnStartCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPSIgnoreOnStartHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPSMaxCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCycleDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SystemConfigurationTab.SuspendLayout()
        Me.BACNetGroup.SuspendLayout()
        Me.ModelConfigurationGroup.SuspendLayout()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PressureCutoutsGroup.SuspendLayout()
        CType(Me.DischargeControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlarmControlsGroup.SuspendLayout()
        CType(Me.LedI_OUT_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedI_IN_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedO_OUT_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedO_IN_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedODFLO_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedIDFLO_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S2AlarmsGroup.SuspendLayout()
        CType(Me.LedDT2_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedCM2_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedC2Status_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedPM2_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S1AlarmsGroup.SuspendLayout()
        CType(Me.LedDT1_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedPM1_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedCM1_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedC1Status_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JumperConfigurationGroup.SuspendLayout()
        Me.FluidSelectionGroup.SuspendLayout()
        Me.IndoorLoopPanel.SuspendLayout()
        Me.OutdoorLoopPanel.SuspendLayout()
        Me.ConfigurationTabs.SuspendLayout()
        Me.MODBUS_Tab.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedR454bDetectorEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedP2057DisplayEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRemoteEEV_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedIDflowmeter_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedODflowmeter_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedBAPISTAT_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedLocalEEV_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedWattnode_Enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AuxDelaysGroup
        '
        Me.AuxDelaysGroup.Location = New System.Drawing.Point(578, 52)
        Me.AuxDelaysGroup.Name = "AuxDelaysGroup"
        Me.AuxDelaysGroup.Size = New System.Drawing.Size(149, 89)
        Me.AuxDelaysGroup.TabIndex = 1
        Me.AuxDelaysGroup.TabStop = False
        Me.AuxDelaysGroup.Text = "Aux Delays"
        '
        'PORButton
        '
        Me.PORButton.BackColor = System.Drawing.Color.PaleGreen
        Me.PORButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PORButton.ForeColor = System.Drawing.Color.Red
        Me.PORButton.Location = New System.Drawing.Point(210, 28)
        Me.PORButton.Name = "PORButton"
        Me.PORButton.Size = New System.Drawing.Size(171, 25)
        Me.PORButton.TabIndex = 269
        Me.PORButton.TabStop = False
        Me.PORButton.Text = "Power On Reset (POR)"
        Me.PORButton.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(117, 13)
        Me.Label44.TabIndex = 274
        Me.Label44.Text = "Parameters In Sync"
        '
        'Stage2EnableChkBox
        '
        Me.Stage2EnableChkBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage2EnableChkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Stage2EnableChkBox.ForeColor = System.Drawing.Color.Black
        Me.Stage2EnableChkBox.Image = CType(resources.GetObject("Stage2EnableChkBox.Image"), System.Drawing.Image)
        Me.Stage2EnableChkBox.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage2EnableChkBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Stage2EnableChkBox.Location = New System.Drawing.Point(436, 30)
        Me.Stage2EnableChkBox.Name = "Stage2EnableChkBox"
        Me.Stage2EnableChkBox.Size = New System.Drawing.Size(158, 26)
        Me.Stage2EnableChkBox.TabIndex = 282
        Me.Stage2EnableChkBox.TabStop = False
        Me.Stage2EnableChkBox.Text = "Stage 2 Enabled"
        Me.Stage2EnableChkBox.UseVisualStyleBackColor = True
        '
        'Stage1EnableChkBox
        '
        Me.Stage1EnableChkBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage1EnableChkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Stage1EnableChkBox.ForeColor = System.Drawing.Color.Black
        Me.Stage1EnableChkBox.Image = CType(resources.GetObject("Stage1EnableChkBox.Image"), System.Drawing.Image)
        Me.Stage1EnableChkBox.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage1EnableChkBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Stage1EnableChkBox.Location = New System.Drawing.Point(436, 2)
        Me.Stage1EnableChkBox.Name = "Stage1EnableChkBox"
        Me.Stage1EnableChkBox.Size = New System.Drawing.Size(158, 26)
        Me.Stage1EnableChkBox.TabIndex = 281
        Me.Stage1EnableChkBox.TabStop = False
        Me.Stage1EnableChkBox.Text = "Stage 1 Enabled"
        Me.Stage1EnableChkBox.UseVisualStyleBackColor = True
        '
        'ParametersLED
        '
        Me.ParametersLED.Image = My.Resources.green_16
        Me.ParametersLED.Location = New System.Drawing.Point(124, 35)
        Me.ParametersLED.Name = "ParametersLED"
        Me.ParametersLED.Size = New System.Drawing.Size(18, 18)
        Me.ParametersLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ParametersLED.TabIndex = 245
        Me.ParametersLED.TabStop = False
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'AlarmsDelaysTab
        '
        Me.AlarmsDelaysTab.BackColor = System.Drawing.SystemColors.Control
        Me.AlarmsDelaysTab.Controls.Add(Me.CMDLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.CMDS)
        Me.AlarmsDelaysTab.Controls.Add(Me.WV_DelayLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.WVSecsLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.WV_Delay)
        Me.AlarmsDelaysTab.Controls.Add(Me.DebugLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.WVOnLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.WVOnLED)
        Me.AlarmsDelaysTab.Controls.Add(Me.TailLabel)
        Me.AlarmsDelaysTab.Controls.Add(Me.Tail)
        Me.AlarmsDelaysTab.Controls.Add(Me.WV_OverrideButton)
        Me.AlarmsDelaysTab.Controls.Add(Me.DelaysGroup)
        Me.AlarmsDelaysTab.Location = New System.Drawing.Point(4, 22)
        Me.AlarmsDelaysTab.Name = "AlarmsDelaysTab"
        Me.AlarmsDelaysTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AlarmsDelaysTab.Size = New System.Drawing.Size(582, 602)
        Me.AlarmsDelaysTab.TabIndex = 1
        Me.AlarmsDelaysTab.Text = "Alarms and Delays"
        '
        'CMDLabel
        '
        Me.CMDLabel.AutoSize = True
        Me.CMDLabel.Location = New System.Drawing.Point(460, 142)
        Me.CMDLabel.Name = "CMDLabel"
        Me.CMDLabel.Size = New System.Drawing.Size(24, 13)
        Me.CMDLabel.TabIndex = 408
        Me.CMDLabel.Text = "Tail"
        Me.CMDLabel.Visible = False
        '
        'CMDS
        '
        Me.CMDS.BackColor = System.Drawing.Color.White
        Me.CMDS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CMDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDS.ForeColor = System.Drawing.Color.Black
        Me.CMDS.Location = New System.Drawing.Point(488, 139)
        Me.CMDS.Name = "CMDS"
        Me.CMDS.Size = New System.Drawing.Size(56, 20)
        Me.CMDS.TabIndex = 409
        Me.CMDS.Text = "0"
        Me.CMDS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CMDS.Visible = False
        '
        'WV_DelayLabel
        '
        Me.WV_DelayLabel.AutoSize = True
        Me.WV_DelayLabel.Location = New System.Drawing.Point(436, 70)
        Me.WV_DelayLabel.Name = "WV_DelayLabel"
        Me.WV_DelayLabel.Size = New System.Drawing.Size(55, 13)
        Me.WV_DelayLabel.TabIndex = 407
        Me.WV_DelayLabel.Text = "WV Delay"
        '
        'WVSecsLabel
        '
        Me.WVSecsLabel.AutoSize = True
        Me.WVSecsLabel.Location = New System.Drawing.Point(542, 71)
        Me.WVSecsLabel.Name = "WVSecsLabel"
        Me.WVSecsLabel.Size = New System.Drawing.Size(31, 13)
        Me.WVSecsLabel.TabIndex = 406
        Me.WVSecsLabel.Text = "Secs"
        '
        'WV_Delay
        '
        Me.WV_Delay.Increment = New Decimal(New Integer() {30, 0, 0, 0})
        Me.WV_Delay.Location = New System.Drawing.Point(495, 67)
        Me.WV_Delay.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.WV_Delay.Name = "WV_Delay"
        Me.WV_Delay.Size = New System.Drawing.Size(45, 20)
        Me.WV_Delay.TabIndex = 405
        Me.WV_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WV_Delay.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'DebugLabel
        '
        Me.DebugLabel.AutoSize = True
        Me.DebugLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebugLabel.ForeColor = System.Drawing.Color.Red
        Me.DebugLabel.Location = New System.Drawing.Point(463, 94)
        Me.DebugLabel.Name = "DebugLabel"
        Me.DebugLabel.Size = New System.Drawing.Size(90, 13)
        Me.DebugLabel.TabIndex = 404
        Me.DebugLabel.Text = "DEBUG MODE"
        '
        'WVOnLabel
        '
        Me.WVOnLabel.AutoSize = True
        Me.WVOnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WVOnLabel.ForeColor = System.Drawing.Color.Black
        Me.WVOnLabel.Location = New System.Drawing.Point(445, 47)
        Me.WVOnLabel.Name = "WVOnLabel"
        Me.WVOnLabel.Size = New System.Drawing.Size(95, 13)
        Me.WVOnLabel.TabIndex = 403
        Me.WVOnLabel.Text = "WV End Switch"
        '
        'WVOnLED
        '
        Me.WVOnLED.Image = My.Resources.green_16
        Me.WVOnLED.Location = New System.Drawing.Point(544, 45)
        Me.WVOnLED.Name = "WVOnLED"
        Me.WVOnLED.Size = New System.Drawing.Size(18, 18)
        Me.WVOnLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WVOnLED.TabIndex = 402
        Me.WVOnLED.TabStop = False
        '
        'TailLabel
        '
        Me.TailLabel.AutoSize = True
        Me.TailLabel.Location = New System.Drawing.Point(460, 115)
        Me.TailLabel.Name = "TailLabel"
        Me.TailLabel.Size = New System.Drawing.Size(24, 13)
        Me.TailLabel.TabIndex = 387
        Me.TailLabel.Text = "Tail"
        Me.TailLabel.Visible = False
        '
        'Tail
        '
        Me.Tail.BackColor = System.Drawing.Color.White
        Me.Tail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tail.ForeColor = System.Drawing.Color.Black
        Me.Tail.Location = New System.Drawing.Point(488, 112)
        Me.Tail.Name = "Tail"
        Me.Tail.Size = New System.Drawing.Size(56, 20)
        Me.Tail.TabIndex = 388
        Me.Tail.Text = "0"
        Me.Tail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tail.Visible = False
        '
        'WV_OverrideButton
        '
        Me.WV_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WV_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.WV_OverrideButton.Location = New System.Drawing.Point(435, 18)
        Me.WV_OverrideButton.Name = "WV_OverrideButton"
        Me.WV_OverrideButton.Size = New System.Drawing.Size(137, 23)
        Me.WV_OverrideButton.TabIndex = 377
        Me.WV_OverrideButton.Text = "WV Override"
        Me.WV_OverrideButton.UseVisualStyleBackColor = True
        '
        'DelaysGroup
        '
        Me.DelaysGroup.Controls.Add(Me.CSGroup)
        Me.DelaysGroup.Controls.Add(Me.Label35)
        Me.DelaysGroup.Controls.Add(Me.HeatCoolDelay)
        Me.DelaysGroup.Controls.Add(Me.Label40)
        Me.DelaysGroup.Controls.Add(Me.PMGroup)
        Me.DelaysGroup.Controls.Add(Me.Label49)
        Me.DelaysGroup.Controls.Add(Me.Label57)
        Me.DelaysGroup.Controls.Add(Me.Label6)
        Me.DelaysGroup.Controls.Add(Me.Label56)
        Me.DelaysGroup.Controls.Add(Me.Label43)
        Me.DelaysGroup.Controls.Add(Me.CMGroup)
        Me.DelaysGroup.Controls.Add(Me.HighPressureGroup)
        Me.DelaysGroup.Controls.Add(Me.IDFLOGroup)
        Me.DelaysGroup.Controls.Add(Me.ODFLOGroup)
        Me.DelaysGroup.Controls.Add(Me.LowPressureGroup)
        Me.DelaysGroup.Controls.Add(Me.Label4)
        Me.DelaysGroup.Controls.Add(Me.Label7)
        Me.DelaysGroup.Controls.Add(Me.Label55)
        Me.DelaysGroup.Controls.Add(Me.Label32)
        Me.DelaysGroup.Controls.Add(Me.ShortCycleDelay)
        Me.DelaysGroup.Controls.Add(Me.SC_DebugLabel)
        Me.DelaysGroup.ForeColor = System.Drawing.Color.Black
        Me.DelaysGroup.Location = New System.Drawing.Point(6, 11)
        Me.DelaysGroup.Name = "DelaysGroup"
        Me.DelaysGroup.Size = New System.Drawing.Size(419, 417)
        Me.DelaysGroup.TabIndex = 37
        Me.DelaysGroup.TabStop = False
        Me.DelaysGroup.Text = "Alarms and Delays"
        '
        'CSGroup
        '
        Me.CSGroup.Controls.Add(Me.Label41)
        Me.CSGroup.Controls.Add(Me.CSMaxCount)
        Me.CSGroup.Controls.Add(Me.CSCountReduceTime)
        Me.CSGroup.Controls.Add(Me.Label46)
        Me.CSGroup.Controls.Add(Me.Label47)
        Me.CSGroup.Controls.Add(Me.CS_SCDelay)
        Me.CSGroup.Controls.Add(Me.Label50)
        Me.CSGroup.Location = New System.Drawing.Point(6, 370)
        Me.CSGroup.Name = "CSGroup"
        Me.CSGroup.Size = New System.Drawing.Size(406, 40)
        Me.CSGroup.TabIndex = 268
        Me.CSGroup.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(267, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 267
        Me.Label41.Text = "Hours"
        '
        'CSMaxCount
        '
        Me.CSMaxCount.BackColor = System.Drawing.Color.White
        Me.CSMaxCount.Location = New System.Drawing.Point(157, 13)
        Me.CSMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.CSMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CSMaxCount.Name = "CSMaxCount"
        Me.CSMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.CSMaxCount.TabIndex = 266
        Me.CSMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CSMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CSCountReduceTime
        '
        Me.CSCountReduceTime.BackColor = System.Drawing.Color.White
        Me.CSCountReduceTime.Location = New System.Drawing.Point(220, 13)
        Me.CSCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.CSCountReduceTime.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CSCountReduceTime.Name = "CSCountReduceTime"
        Me.CSCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.CSCountReduceTime.TabIndex = 266
        Me.CSCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CSCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 9)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(62, 13)
        Me.Label46.TabIndex = 259
        Me.Label46.Text = "Compressor"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 13)
        Me.Label47.TabIndex = 265
        Me.Label47.Text = "Status"
        '
        'CS_SCDelay
        '
        Me.CS_SCDelay.BackColor = System.Drawing.Color.White
        Me.CS_SCDelay.Location = New System.Drawing.Point(74, 13)
        Me.CS_SCDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.CS_SCDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CS_SCDelay.Name = "CS_SCDelay"
        Me.CS_SCDelay.Size = New System.Drawing.Size(45, 20)
        Me.CS_SCDelay.TabIndex = 263
        Me.CS_SCDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CS_SCDelay.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(122, 17)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 13)
        Me.Label50.TabIndex = 264
        Me.Label50.Text = "Mins"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(375, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 13)
        Me.Label35.TabIndex = 271
        Me.Label35.Text = "Mins"
        '
        'HeatCoolDelay
        '
        Me.HeatCoolDelay.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.HeatCoolDelay.Location = New System.Drawing.Point(327, 10)
        Me.HeatCoolDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.HeatCoolDelay.Name = "HeatCoolDelay"
        Me.HeatCoolDelay.Size = New System.Drawing.Size(45, 20)
        Me.HeatCoolDelay.TabIndex = 270
        Me.HeatCoolDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeatCoolDelay.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(264, 13)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 13)
        Me.Label40.TabIndex = 269
        Me.Label40.Text = "Heat/Cool"
        '
        'PMGroup
        '
        Me.PMGroup.Controls.Add(Me.Label45)
        Me.PMGroup.Controls.Add(Me.PMMaxCount)
        Me.PMGroup.Controls.Add(Me.PMCountReduceTime)
        Me.PMGroup.Controls.Add(Me.Label13)
        Me.PMGroup.Controls.Add(Me.Label15)
        Me.PMGroup.Controls.Add(Me.PM_SCDelay)
        Me.PMGroup.Controls.Add(Me.Label22)
        Me.PMGroup.Location = New System.Drawing.Point(6, 278)
        Me.PMGroup.Name = "PMGroup"
        Me.PMGroup.Size = New System.Drawing.Size(406, 40)
        Me.PMGroup.TabIndex = 266
        Me.PMGroup.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(267, 17)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 13)
        Me.Label45.TabIndex = 267
        Me.Label45.Text = "Hours"
        '
        'PMMaxCount
        '
        Me.PMMaxCount.BackColor = System.Drawing.Color.White
        Me.PMMaxCount.Location = New System.Drawing.Point(157, 13)
        Me.PMMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.PMMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PMMaxCount.Name = "PMMaxCount"
        Me.PMMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.PMMaxCount.TabIndex = 266
        Me.PMMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PMMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PMCountReduceTime
        '
        Me.PMCountReduceTime.BackColor = System.Drawing.Color.White
        Me.PMCountReduceTime.Location = New System.Drawing.Point(220, 13)
        Me.PMCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.PMCountReduceTime.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PMCountReduceTime.Name = "PMCountReduceTime"
        Me.PMCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.PMCountReduceTime.TabIndex = 266
        Me.PMCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PMCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 259
        Me.Label13.Text = "Phase"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 265
        Me.Label15.Text = "Monitor"
        '
        'PM_SCDelay
        '
        Me.PM_SCDelay.BackColor = System.Drawing.Color.White
        Me.PM_SCDelay.Location = New System.Drawing.Point(74, 13)
        Me.PM_SCDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.PM_SCDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PM_SCDelay.Name = "PM_SCDelay"
        Me.PM_SCDelay.Size = New System.Drawing.Size(45, 20)
        Me.PM_SCDelay.TabIndex = 263
        Me.PM_SCDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PM_SCDelay.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(122, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 13)
        Me.Label22.TabIndex = 264
        Me.Label22.Text = "Mins"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(85, 36)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 13)
        Me.Label49.TabIndex = 268
        Me.Label49.Text = "Alarm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(215, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(71, 13)
        Me.Label57.TabIndex = 252
        Me.Label57.Text = "Reduce Time"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(324, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 266
        Me.Label6.Text = "on Start"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(167, 50)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 13)
        Me.Label56.TabIndex = 251
        Me.Label56.Text = "Count"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(85, 50)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 13)
        Me.Label43.TabIndex = 267
        Me.Label43.Text = "Delay"
        '
        'CMGroup
        '
        Me.CMGroup.Controls.Add(Me.Label20)
        Me.CMGroup.Controls.Add(Me.Label21)
        Me.CMGroup.Controls.Add(Me.CM_SCDelay)
        Me.CMGroup.Controls.Add(Me.CMDelayUnits)
        Me.CMGroup.Controls.Add(Me.CMMaxCount)
        Me.CMGroup.Controls.Add(Me.Label8)
        Me.CMGroup.Controls.Add(Me.CMCountReduceTime)
        Me.CMGroup.Location = New System.Drawing.Point(6, 324)
        Me.CMGroup.Name = "CMGroup"
        Me.CMGroup.Size = New System.Drawing.Size(406, 40)
        Me.CMGroup.TabIndex = 259
        Me.CMGroup.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 13)
        Me.Label20.TabIndex = 259
        Me.Label20.Text = "Compressor"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 13)
        Me.Label21.TabIndex = 265
        Me.Label21.Text = "Monitor"
        '
        'CM_SCDelay
        '
        Me.CM_SCDelay.BackColor = System.Drawing.Color.White
        Me.CM_SCDelay.Location = New System.Drawing.Point(74, 13)
        Me.CM_SCDelay.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.CM_SCDelay.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CM_SCDelay.Name = "CM_SCDelay"
        Me.CM_SCDelay.Size = New System.Drawing.Size(45, 20)
        Me.CM_SCDelay.TabIndex = 263
        Me.CM_SCDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CM_SCDelay.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'CMDelayUnits
        '
        Me.CMDelayUnits.AutoSize = True
        Me.CMDelayUnits.Location = New System.Drawing.Point(122, 17)
        Me.CMDelayUnits.Name = "CMDelayUnits"
        Me.CMDelayUnits.Size = New System.Drawing.Size(29, 13)
        Me.CMDelayUnits.TabIndex = 264
        Me.CMDelayUnits.Text = "Mins"
        '
        'CMMaxCount
        '
        Me.CMMaxCount.BackColor = System.Drawing.Color.White
        Me.CMMaxCount.Location = New System.Drawing.Point(158, 13)
        Me.CMMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.CMMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CMMaxCount.Name = "CMMaxCount"
        Me.CMMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.CMMaxCount.TabIndex = 263
        Me.CMMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CMMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(267, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 262
        Me.Label8.Text = "Hours"
        '
        'CMCountReduceTime
        '
        Me.CMCountReduceTime.BackColor = System.Drawing.Color.White
        Me.CMCountReduceTime.Location = New System.Drawing.Point(220, 13)
        Me.CMCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.CMCountReduceTime.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CMCountReduceTime.Name = "CMCountReduceTime"
        Me.CMCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.CMCountReduceTime.TabIndex = 261
        Me.CMCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CMCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'HighPressureGroup
        '
        Me.HighPressureGroup.Controls.Add(Me.HPS_SCDelayCool)
        Me.HighPressureGroup.Controls.Add(Me.Label28)
        Me.HighPressureGroup.Controls.Add(Me.HPS_SCDelayHeat)
        Me.HighPressureGroup.Controls.Add(Me.Label27)
        Me.HighPressureGroup.Controls.Add(Me.HPSCountReduceTime)
        Me.HighPressureGroup.Controls.Add(Me.Label24)
        Me.HighPressureGroup.Controls.Add(Me.Label23)
        Me.HighPressureGroup.Controls.Add(Me.Label53)
        Me.HighPressureGroup.Controls.Add(Me.HPSMaxCount)
        Me.HighPressureGroup.ForeColor = System.Drawing.Color.Black
        Me.HighPressureGroup.Location = New System.Drawing.Point(6, 128)
        Me.HighPressureGroup.Name = "HighPressureGroup"
        Me.HighPressureGroup.Size = New System.Drawing.Size(406, 68)
        Me.HighPressureGroup.TabIndex = 256
        Me.HighPressureGroup.TabStop = False
        Me.HighPressureGroup.Text = "High Pressure"
        '
        'HPS_SCDelayCool
        '
        Me.HPS_SCDelayCool.Location = New System.Drawing.Point(74, 42)
        Me.HPS_SCDelayCool.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.HPS_SCDelayCool.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HPS_SCDelayCool.Name = "HPS_SCDelayCool"
        Me.HPS_SCDelayCool.Size = New System.Drawing.Size(45, 20)
        Me.HPS_SCDelayCool.TabIndex = 13
        Me.HPS_SCDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HPS_SCDelayCool.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(27, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Heating"
        '
        'HPS_SCDelayHeat
        '
        Me.HPS_SCDelayHeat.Location = New System.Drawing.Point(74, 16)
        Me.HPS_SCDelayHeat.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.HPS_SCDelayHeat.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HPS_SCDelayHeat.Name = "HPS_SCDelayHeat"
        Me.HPS_SCDelayHeat.Size = New System.Drawing.Size(45, 20)
        Me.HPS_SCDelayHeat.TabIndex = 7
        Me.HPS_SCDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HPS_SCDelayHeat.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(122, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Mins"
        '
        'HPSCountReduceTime
        '
        Me.HPSCountReduceTime.Location = New System.Drawing.Point(220, 27)
        Me.HPSCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.HPSCountReduceTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HPSCountReduceTime.Name = "HPSCountReduceTime"
        Me.HPSCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.HPSCountReduceTime.TabIndex = 244
        Me.HPSCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HPSCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(29, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Cooling"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(122, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Mins"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(267, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 13)
        Me.Label53.TabIndex = 248
        Me.Label53.Text = "Hours"
        '
        'HPSMaxCount
        '
        Me.HPSMaxCount.Location = New System.Drawing.Point(158, 27)
        Me.HPSMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.HPSMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HPSMaxCount.Name = "HPSMaxCount"
        Me.HPSMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.HPSMaxCount.TabIndex = 256
        Me.HPSMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HPSMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IDFLOGroup
        '
        Me.IDFLOGroup.Controls.Add(Me.Label19)
        Me.IDFLOGroup.Controls.Add(Me.IDFLO_SCDelay)
        Me.IDFLOGroup.Controls.Add(Me.IDFLODelayUnits)
        Me.IDFLOGroup.Controls.Add(Me.IDFLOMaxCount)
        Me.IDFLOGroup.Controls.Add(Me.IDFLOCountReduceTime)
        Me.IDFLOGroup.Controls.Add(Me.IDFLOIgnoreOnStart)
        Me.IDFLOGroup.Controls.Add(Me.Label5)
        Me.IDFLOGroup.Controls.Add(Me.IDFLOIgnoreOnStartSecsLabel)
        Me.IDFLOGroup.Location = New System.Drawing.Point(6, 238)
        Me.IDFLOGroup.Name = "IDFLOGroup"
        Me.IDFLOGroup.Size = New System.Drawing.Size(406, 40)
        Me.IDFLOGroup.TabIndex = 258
        Me.IDFLOGroup.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "Indoor Flow"
        '
        'IDFLO_SCDelay
        '
        Me.IDFLO_SCDelay.BackColor = System.Drawing.Color.White
        Me.IDFLO_SCDelay.Location = New System.Drawing.Point(74, 13)
        Me.IDFLO_SCDelay.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.IDFLO_SCDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.IDFLO_SCDelay.Name = "IDFLO_SCDelay"
        Me.IDFLO_SCDelay.Size = New System.Drawing.Size(45, 20)
        Me.IDFLO_SCDelay.TabIndex = 252
        Me.IDFLO_SCDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDFLO_SCDelay.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'IDFLODelayUnits
        '
        Me.IDFLODelayUnits.AutoSize = True
        Me.IDFLODelayUnits.Location = New System.Drawing.Point(122, 17)
        Me.IDFLODelayUnits.Name = "IDFLODelayUnits"
        Me.IDFLODelayUnits.Size = New System.Drawing.Size(29, 13)
        Me.IDFLODelayUnits.TabIndex = 253
        Me.IDFLODelayUnits.Text = "Mins"
        '
        'IDFLOMaxCount
        '
        Me.IDFLOMaxCount.BackColor = System.Drawing.Color.White
        Me.IDFLOMaxCount.Location = New System.Drawing.Point(158, 13)
        Me.IDFLOMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.IDFLOMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IDFLOMaxCount.Name = "IDFLOMaxCount"
        Me.IDFLOMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.IDFLOMaxCount.TabIndex = 258
        Me.IDFLOMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDFLOMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IDFLOCountReduceTime
        '
        Me.IDFLOCountReduceTime.BackColor = System.Drawing.Color.White
        Me.IDFLOCountReduceTime.Location = New System.Drawing.Point(220, 13)
        Me.IDFLOCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.IDFLOCountReduceTime.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IDFLOCountReduceTime.Name = "IDFLOCountReduceTime"
        Me.IDFLOCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.IDFLOCountReduceTime.TabIndex = 253
        Me.IDFLOCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDFLOCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'IDFLOIgnoreOnStart
        '
        Me.IDFLOIgnoreOnStart.BackColor = System.Drawing.Color.White
        Me.IDFLOIgnoreOnStart.Location = New System.Drawing.Point(317, 13)
        Me.IDFLOIgnoreOnStart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.IDFLOIgnoreOnStart.Name = "IDFLOIgnoreOnStart"
        Me.IDFLOIgnoreOnStart.Size = New System.Drawing.Size(45, 20)
        Me.IDFLOIgnoreOnStart.TabIndex = 19
        Me.IDFLOIgnoreOnStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDFLOIgnoreOnStart.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(267, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "Hours"
        '
        'IDFLOIgnoreOnStartSecsLabel
        '
        Me.IDFLOIgnoreOnStartSecsLabel.AutoSize = True
        Me.IDFLOIgnoreOnStartSecsLabel.Location = New System.Drawing.Point(365, 17)
        Me.IDFLOIgnoreOnStartSecsLabel.Name = "IDFLOIgnoreOnStartSecsLabel"
        Me.IDFLOIgnoreOnStartSecsLabel.Size = New System.Drawing.Size(31, 13)
        Me.IDFLOIgnoreOnStartSecsLabel.TabIndex = 20
        Me.IDFLOIgnoreOnStartSecsLabel.Text = "Secs"
        Me.IDFLOIgnoreOnStartSecsLabel.Visible = False
        '
        'ODFLOGroup
        '
        Me.ODFLOGroup.Controls.Add(Me.Label9)
        Me.ODFLOGroup.Controls.Add(Me.ODFLO_SCDelay)
        Me.ODFLOGroup.Controls.Add(Me.ODFLOCountReduceTime)
        Me.ODFLOGroup.Controls.Add(Me.Label54)
        Me.ODFLOGroup.Controls.Add(Me.ODFLODelayUnits)
        Me.ODFLOGroup.Controls.Add(Me.ODFLOMaxCount)
        Me.ODFLOGroup.Controls.Add(Me.ODFLOIgnoreOnStartSecsLabel)
        Me.ODFLOGroup.Controls.Add(Me.ODFLOIgnoreOnStart)
        Me.ODFLOGroup.Location = New System.Drawing.Point(6, 197)
        Me.ODFLOGroup.Name = "ODFLOGroup"
        Me.ODFLOGroup.Size = New System.Drawing.Size(406, 40)
        Me.ODFLOGroup.TabIndex = 257
        Me.ODFLOGroup.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(267, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 257
        Me.Label9.Text = "Hours"
        '
        'ODFLO_SCDelay
        '
        Me.ODFLO_SCDelay.BackColor = System.Drawing.Color.White
        Me.ODFLO_SCDelay.Location = New System.Drawing.Point(74, 13)
        Me.ODFLO_SCDelay.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ODFLO_SCDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ODFLO_SCDelay.Name = "ODFLO_SCDelay"
        Me.ODFLO_SCDelay.Size = New System.Drawing.Size(45, 20)
        Me.ODFLO_SCDelay.TabIndex = 249
        Me.ODFLO_SCDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ODFLO_SCDelay.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ODFLOCountReduceTime
        '
        Me.ODFLOCountReduceTime.BackColor = System.Drawing.Color.White
        Me.ODFLOCountReduceTime.Location = New System.Drawing.Point(220, 13)
        Me.ODFLOCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ODFLOCountReduceTime.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ODFLOCountReduceTime.Name = "ODFLOCountReduceTime"
        Me.ODFLOCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.ODFLOCountReduceTime.TabIndex = 245
        Me.ODFLOCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ODFLOCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(2, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(70, 13)
        Me.Label54.TabIndex = 249
        Me.Label54.Text = "Outdoor Flow"
        '
        'ODFLODelayUnits
        '
        Me.ODFLODelayUnits.AutoSize = True
        Me.ODFLODelayUnits.Location = New System.Drawing.Point(122, 17)
        Me.ODFLODelayUnits.Name = "ODFLODelayUnits"
        Me.ODFLODelayUnits.Size = New System.Drawing.Size(29, 13)
        Me.ODFLODelayUnits.TabIndex = 250
        Me.ODFLODelayUnits.Text = "Mins"
        '
        'ODFLOMaxCount
        '
        Me.ODFLOMaxCount.BackColor = System.Drawing.Color.White
        Me.ODFLOMaxCount.Location = New System.Drawing.Point(158, 13)
        Me.ODFLOMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ODFLOMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ODFLOMaxCount.Name = "ODFLOMaxCount"
        Me.ODFLOMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.ODFLOMaxCount.TabIndex = 257
        Me.ODFLOMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ODFLOMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ODFLOIgnoreOnStartSecsLabel
        '
        Me.ODFLOIgnoreOnStartSecsLabel.AutoSize = True
        Me.ODFLOIgnoreOnStartSecsLabel.Location = New System.Drawing.Point(365, 17)
        Me.ODFLOIgnoreOnStartSecsLabel.Name = "ODFLOIgnoreOnStartSecsLabel"
        Me.ODFLOIgnoreOnStartSecsLabel.Size = New System.Drawing.Size(31, 13)
        Me.ODFLOIgnoreOnStartSecsLabel.TabIndex = 17
        Me.ODFLOIgnoreOnStartSecsLabel.Text = "Secs"
        Me.ODFLOIgnoreOnStartSecsLabel.Visible = False
        '
        'ODFLOIgnoreOnStart
        '
        Me.ODFLOIgnoreOnStart.BackColor = System.Drawing.Color.White
        Me.ODFLOIgnoreOnStart.Location = New System.Drawing.Point(317, 13)
        Me.ODFLOIgnoreOnStart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ODFLOIgnoreOnStart.Name = "ODFLOIgnoreOnStart"
        Me.ODFLOIgnoreOnStart.Size = New System.Drawing.Size(45, 20)
        Me.ODFLOIgnoreOnStart.TabIndex = 16
        Me.ODFLOIgnoreOnStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ODFLOIgnoreOnStart.Visible = False
        '
        'LowPressureGroup
        '
        Me.LowPressureGroup.Controls.Add(Me.LPS_SCDelayCool)
        Me.LowPressureGroup.Controls.Add(Me.Label31)
        Me.LowPressureGroup.Controls.Add(Me.LPS_SCDelayHeat)
        Me.LowPressureGroup.Controls.Add(Me.Label29)
        Me.LowPressureGroup.Controls.Add(Me.Label26)
        Me.LowPressureGroup.Controls.Add(Me.Label25)
        Me.LowPressureGroup.Controls.Add(Me.LPSCountReduceTime)
        Me.LowPressureGroup.Controls.Add(Me.Label51)
        Me.LowPressureGroup.Controls.Add(Me.LPSIgnoreOnStartCool)
        Me.LowPressureGroup.Controls.Add(Me.Label38)
        Me.LowPressureGroup.Controls.Add(Me.Label37)
        Me.LowPressureGroup.Controls.Add(Me.LPSIgnoreOnStartHeat)
        Me.LowPressureGroup.Controls.Add(Me.LPSMaxCount)
        Me.LowPressureGroup.ForeColor = System.Drawing.Color.Black
        Me.LowPressureGroup.Location = New System.Drawing.Point(6, 59)
        Me.LowPressureGroup.Name = "LowPressureGroup"
        Me.LowPressureGroup.Size = New System.Drawing.Size(406, 68)
        Me.LowPressureGroup.TabIndex = 255
        Me.LowPressureGroup.TabStop = False
        Me.LowPressureGroup.Text = "Low Pressure"
        '
        'LPS_SCDelayCool
        '
        Me.LPS_SCDelayCool.Location = New System.Drawing.Point(74, 41)
        Me.LPS_SCDelayCool.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LPS_SCDelayCool.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LPS_SCDelayCool.Name = "LPS_SCDelayCool"
        Me.LPS_SCDelayCool.Size = New System.Drawing.Size(45, 20)
        Me.LPS_SCDelayCool.TabIndex = 10
        Me.LPS_SCDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LPS_SCDelayCool.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(27, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Heating"
        '
        'LPS_SCDelayHeat
        '
        Me.LPS_SCDelayHeat.Location = New System.Drawing.Point(74, 16)
        Me.LPS_SCDelayHeat.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LPS_SCDelayHeat.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LPS_SCDelayHeat.Name = "LPS_SCDelayHeat"
        Me.LPS_SCDelayHeat.Size = New System.Drawing.Size(45, 20)
        Me.LPS_SCDelayHeat.TabIndex = 4
        Me.LPS_SCDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LPS_SCDelayHeat.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(122, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Mins"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(29, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(42, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Cooling"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(122, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Mins"
        '
        'LPSCountReduceTime
        '
        Me.LPSCountReduceTime.Location = New System.Drawing.Point(220, 28)
        Me.LPSCountReduceTime.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.LPSCountReduceTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LPSCountReduceTime.Name = "LPSCountReduceTime"
        Me.LPSCountReduceTime.Size = New System.Drawing.Size(45, 20)
        Me.LPSCountReduceTime.TabIndex = 243
        Me.LPSCountReduceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LPSCountReduceTime.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(267, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 13)
        Me.Label51.TabIndex = 247
        Me.Label51.Text = "Hours"
        '
        'LPSIgnoreOnStartCool
        '
        Me.LPSIgnoreOnStartCool.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LPSIgnoreOnStartCool.Location = New System.Drawing.Point(321, 41)
        Me.LPSIgnoreOnStartCool.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.LPSIgnoreOnStartCool.Name = "LPSIgnoreOnStartCool"
        Me.LPSIgnoreOnStartCool.Size = New System.Drawing.Size(45, 20)
        Me.LPSIgnoreOnStartCool.TabIndex = 19
        Me.LPSIgnoreOnStartCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(368, 44)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 13)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Secs"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(368, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 13)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "Secs"
        '
        'LPSIgnoreOnStartHeat
        '
        Me.LPSIgnoreOnStartHeat.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LPSIgnoreOnStartHeat.Location = New System.Drawing.Point(321, 16)
        Me.LPSIgnoreOnStartHeat.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.LPSIgnoreOnStartHeat.Name = "LPSIgnoreOnStartHeat"
        Me.LPSIgnoreOnStartHeat.Size = New System.Drawing.Size(45, 20)
        Me.LPSIgnoreOnStartHeat.TabIndex = 16
        Me.LPSIgnoreOnStartHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LPSMaxCount
        '
        Me.LPSMaxCount.Location = New System.Drawing.Point(158, 28)
        Me.LPSMaxCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LPSMaxCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LPSMaxCount.Name = "LPSMaxCount"
        Me.LPSMaxCount.Size = New System.Drawing.Size(45, 20)
        Me.LPSMaxCount.TabIndex = 256
        Me.LPSMaxCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LPSMaxCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(326, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 265
        Me.Label4.Text = "Ignore "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(231, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 259
        Me.Label7.Text = "Count"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(161, 35)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 13)
        Me.Label55.TabIndex = 250
        Me.Label55.Text = "Maximum"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(128, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Mins"
        '
        'ShortCycleDelay
        '
        Me.ShortCycleDelay.Location = New System.Drawing.Point(80, 14)
        Me.ShortCycleDelay.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ShortCycleDelay.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ShortCycleDelay.Name = "ShortCycleDelay"
        Me.ShortCycleDelay.Size = New System.Drawing.Size(45, 20)
        Me.ShortCycleDelay.TabIndex = 1
        Me.ShortCycleDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShortCycleDelay.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'SC_DebugLabel
        '
        Me.SC_DebugLabel.AutoSize = True
        Me.SC_DebugLabel.Location = New System.Drawing.Point(17, 17)
        Me.SC_DebugLabel.Name = "SC_DebugLabel"
        Me.SC_DebugLabel.Size = New System.Drawing.Size(61, 13)
        Me.SC_DebugLabel.TabIndex = 0
        Me.SC_DebugLabel.Text = "Short Cycle"
        '
        'SystemConfigurationTab
        '
        Me.SystemConfigurationTab.BackColor = System.Drawing.SystemColors.Control
        Me.SystemConfigurationTab.Controls.Add(Me.BuildingLoopLabel)
        Me.SystemConfigurationTab.Controls.Add(Me.BuildingLoopDropBox)
        Me.SystemConfigurationTab.Controls.Add(Me.BACNetGroup)
        Me.SystemConfigurationTab.Controls.Add(Me.ModelConfigurationGroup)
        Me.SystemConfigurationTab.Controls.Add(Me.PressureCutoutsGroup)
        Me.SystemConfigurationTab.Controls.Add(Me.AlarmControlsGroup)
        Me.SystemConfigurationTab.Controls.Add(Me.JumperConfigurationGroup)
        Me.SystemConfigurationTab.Controls.Add(Me.FluidSelectionGroup)
        Me.SystemConfigurationTab.Location = New System.Drawing.Point(4, 22)
        Me.SystemConfigurationTab.Name = "SystemConfigurationTab"
        Me.SystemConfigurationTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SystemConfigurationTab.Size = New System.Drawing.Size(582, 602)
        Me.SystemConfigurationTab.TabIndex = 0
        Me.SystemConfigurationTab.Text = "System Configuration"
        '
        'BuildingLoopLabel
        '
        Me.BuildingLoopLabel.AutoSize = True
        Me.BuildingLoopLabel.Location = New System.Drawing.Point(250, 230)
        Me.BuildingLoopLabel.Name = "BuildingLoopLabel"
        Me.BuildingLoopLabel.Size = New System.Drawing.Size(71, 13)
        Me.BuildingLoopLabel.TabIndex = 417
        Me.BuildingLoopLabel.Text = "Buidling Loop"
        Me.BuildingLoopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BuildingLoopLabel.Visible = False
        '
        'BuildingLoopDropBox
        '
        Me.BuildingLoopDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.BuildingLoopDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BuildingLoopDropBox.FormattingEnabled = True
        Me.BuildingLoopDropBox.Items.AddRange(New Object() {"No (Water)", "Yes (Antifreeze Mix)"})
        Me.BuildingLoopDropBox.Location = New System.Drawing.Point(325, 225)
        Me.BuildingLoopDropBox.Name = "BuildingLoopDropBox"
        Me.BuildingLoopDropBox.Size = New System.Drawing.Size(117, 21)
        Me.BuildingLoopDropBox.TabIndex = 416
        Me.BuildingLoopDropBox.Visible = False
        '
        'BACNetGroup
        '
        Me.BACNetGroup.Controls.Add(Me.Label42)
        Me.BACNetGroup.Controls.Add(Me.BACNetMaxInfoFramesDropBox)
        Me.BACNetGroup.Controls.Add(Me.MaxInfoLabel)
        Me.BACNetGroup.Controls.Add(Me.InstanceNo)
        Me.BACNetGroup.Controls.Add(Me.MACAddress)
        Me.BACNetGroup.Controls.Add(Me.BACNetBaudrateDropBox)
        Me.BACNetGroup.Controls.Add(Me.Label10)
        Me.BACNetGroup.Controls.Add(Me.Label14)
        Me.BACNetGroup.Controls.Add(Me.BaudrateLabel)
        Me.BACNetGroup.ForeColor = System.Drawing.Color.Blue
        Me.BACNetGroup.Location = New System.Drawing.Point(251, 516)
        Me.BACNetGroup.Name = "BACNetGroup"
        Me.BACNetGroup.Size = New System.Drawing.Size(323, 79)
        Me.BACNetGroup.TabIndex = 385
        Me.BACNetGroup.TabStop = False
        Me.BACNetGroup.Text = "BACnet Configuration"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(4, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(320, 13)
        Me.Label42.TabIndex = 385
        Me.Label42.Text = "IMPORTANT:  Cycle power to invoke BACnet changes."
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BACNetMaxInfoFramesDropBox
        '
        Me.BACNetMaxInfoFramesDropBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BACNetMaxInfoFramesDropBox.ForeColor = System.Drawing.Color.Blue
        Me.BACNetMaxInfoFramesDropBox.FormattingEnabled = True
        Me.BACNetMaxInfoFramesDropBox.Items.AddRange(New Object() {"2", "4", "6", "8", "10"})
        Me.BACNetMaxInfoFramesDropBox.Location = New System.Drawing.Point(242, 28)
        Me.BACNetMaxInfoFramesDropBox.MaxDropDownItems = 9
        Me.BACNetMaxInfoFramesDropBox.Name = "BACNetMaxInfoFramesDropBox"
        Me.BACNetMaxInfoFramesDropBox.Size = New System.Drawing.Size(74, 21)
        Me.BACNetMaxInfoFramesDropBox.TabIndex = 386
        Me.BACNetMaxInfoFramesDropBox.TabStop = False
        Me.BACNetMaxInfoFramesDropBox.Visible = False
        '
        'MaxInfoLabel
        '
        Me.MaxInfoLabel.AutoSize = True
        Me.MaxInfoLabel.Location = New System.Drawing.Point(237, 13)
        Me.MaxInfoLabel.Name = "MaxInfoLabel"
        Me.MaxInfoLabel.Size = New System.Drawing.Size(85, 13)
        Me.MaxInfoLabel.TabIndex = 385
        Me.MaxInfoLabel.Text = "Max Info Frames"
        Me.MaxInfoLabel.Visible = False
        '
        'InstanceNo
        '
        Me.InstanceNo.AcceptsReturn = True
        Me.InstanceNo.BackColor = System.Drawing.Color.White
        Me.InstanceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstanceNo.ForeColor = System.Drawing.Color.Blue
        Me.InstanceNo.Location = New System.Drawing.Point(168, 28)
        Me.InstanceNo.MaxLength = 7
        Me.InstanceNo.Name = "InstanceNo"
        Me.InstanceNo.Size = New System.Drawing.Size(60, 20)
        Me.InstanceNo.TabIndex = 276
        Me.InstanceNo.TabStop = False
        Me.InstanceNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MACAddress
        '
        Me.MACAddress.AcceptsReturn = True
        Me.MACAddress.BackColor = System.Drawing.Color.White
        Me.MACAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MACAddress.ForeColor = System.Drawing.Color.Blue
        Me.MACAddress.Location = New System.Drawing.Point(97, 28)
        Me.MACAddress.Name = "MACAddress"
        Me.MACAddress.Size = New System.Drawing.Size(60, 20)
        Me.MACAddress.TabIndex = 275
        Me.MACAddress.TabStop = False
        Me.MACAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BACNetBaudrateDropBox
        '
        Me.BACNetBaudrateDropBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BACNetBaudrateDropBox.ForeColor = System.Drawing.Color.Blue
        Me.BACNetBaudrateDropBox.FormattingEnabled = True
        Me.BACNetBaudrateDropBox.Items.AddRange(New Object() {"", "76800", "38400", "19200", "9600"})
        Me.BACNetBaudrateDropBox.Location = New System.Drawing.Point(6, 28)
        Me.BACNetBaudrateDropBox.Name = "BACNetBaudrateDropBox"
        Me.BACNetBaudrateDropBox.Size = New System.Drawing.Size(74, 21)
        Me.BACNetBaudrateDropBox.TabIndex = 274
        Me.BACNetBaudrateDropBox.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(93, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 278
        Me.Label10.Text = "MAC Address"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(171, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 277
        Me.Label14.Text = "Instance#"
        '
        'BaudrateLabel
        '
        Me.BaudrateLabel.AutoSize = True
        Me.BaudrateLabel.Location = New System.Drawing.Point(22, 13)
        Me.BaudrateLabel.Name = "BaudrateLabel"
        Me.BaudrateLabel.Size = New System.Drawing.Size(50, 13)
        Me.BaudrateLabel.TabIndex = 225
        Me.BaudrateLabel.Text = "Baudrate"
        '
        'ModelConfigurationGroup
        '
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelFunctionDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.EEVStepRangeLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelFunctionLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.NumberOfStagesLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.EEVStepsDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.NumberOfStagesDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelSizeLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.RefrigerantTypeLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.RefrigerantTypeDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelSizeDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelSeriesLabel)
        Me.ModelConfigurationGroup.Controls.Add(Me.GrnOff16)
        Me.ModelConfigurationGroup.Controls.Add(Me.ModelSeriesDropBox)
        Me.ModelConfigurationGroup.Controls.Add(Me.GrnOn16)
        Me.ModelConfigurationGroup.Controls.Add(Me.BlueOff16)
        Me.ModelConfigurationGroup.Controls.Add(Me.RedOn16)
        Me.ModelConfigurationGroup.Controls.Add(Me.BlueOn16)
        Me.ModelConfigurationGroup.Controls.Add(Me.RedOff16)
        Me.ModelConfigurationGroup.ForeColor = System.Drawing.Color.Black
        Me.ModelConfigurationGroup.Location = New System.Drawing.Point(6, 6)
        Me.ModelConfigurationGroup.Name = "ModelConfigurationGroup"
        Me.ModelConfigurationGroup.Size = New System.Drawing.Size(240, 178)
        Me.ModelConfigurationGroup.TabIndex = 0
        Me.ModelConfigurationGroup.TabStop = False
        Me.ModelConfigurationGroup.Text = "Model Configuration"
        '
        'ModelFunctionDropBox
        '
        Me.ModelFunctionDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModelFunctionDropBox.FormattingEnabled = True
        Me.ModelFunctionDropBox.Items.AddRange(New Object() {"H", "HW", "HAC", "HACW", "AC"})
        Me.ModelFunctionDropBox.Location = New System.Drawing.Point(113, 68)
        Me.ModelFunctionDropBox.Name = "ModelFunctionDropBox"
        Me.ModelFunctionDropBox.Size = New System.Drawing.Size(121, 21)
        Me.ModelFunctionDropBox.TabIndex = 2
        '
        'EEVStepRangeLabel
        '
        Me.EEVStepRangeLabel.AutoSize = True
        Me.EEVStepRangeLabel.Location = New System.Drawing.Point(20, 150)
        Me.EEVStepRangeLabel.Name = "EEVStepRangeLabel"
        Me.EEVStepRangeLabel.Size = New System.Drawing.Size(88, 13)
        Me.EEVStepRangeLabel.TabIndex = 246
        Me.EEVStepRangeLabel.Text = "EEV Step Range"
        Me.EEVStepRangeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModelFunctionLabel
        '
        Me.ModelFunctionLabel.AutoSize = True
        Me.ModelFunctionLabel.Location = New System.Drawing.Point(29, 72)
        Me.ModelFunctionLabel.Name = "ModelFunctionLabel"
        Me.ModelFunctionLabel.Size = New System.Drawing.Size(80, 13)
        Me.ModelFunctionLabel.TabIndex = 194
        Me.ModelFunctionLabel.Text = "Model Function"
        Me.ModelFunctionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumberOfStagesLabel
        '
        Me.NumberOfStagesLabel.AutoSize = True
        Me.NumberOfStagesLabel.Location = New System.Drawing.Point(17, 123)
        Me.NumberOfStagesLabel.Name = "NumberOfStagesLabel"
        Me.NumberOfStagesLabel.Size = New System.Drawing.Size(92, 13)
        Me.NumberOfStagesLabel.TabIndex = 5
        Me.NumberOfStagesLabel.Text = "Number of Stages"
        Me.NumberOfStagesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStepsDropBox
        '
        Me.EEVStepsDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EEVStepsDropBox.FormattingEnabled = True
        Me.EEVStepsDropBox.Items.AddRange(New Object() {"2500 (SER)", "1596 (Small)", "3193 (Medium)", "6386 (Large)", "500 (ESX)"})
        Me.EEVStepsDropBox.Location = New System.Drawing.Point(113, 146)
        Me.EEVStepsDropBox.Name = "EEVStepsDropBox"
        Me.EEVStepsDropBox.Size = New System.Drawing.Size(121, 21)
        Me.EEVStepsDropBox.TabIndex = 5
        '
        'NumberOfStagesDropBox
        '
        Me.NumberOfStagesDropBox.AutoCompleteCustomSource.AddRange(New String() {"1", "2"})
        Me.NumberOfStagesDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NumberOfStagesDropBox.FormattingEnabled = True
        Me.NumberOfStagesDropBox.Items.AddRange(New Object() {"1", "2"})
        Me.NumberOfStagesDropBox.Location = New System.Drawing.Point(113, 120)
        Me.NumberOfStagesDropBox.Name = "NumberOfStagesDropBox"
        Me.NumberOfStagesDropBox.Size = New System.Drawing.Size(121, 21)
        Me.NumberOfStagesDropBox.TabIndex = 4
        '
        'ModelSizeLabel
        '
        Me.ModelSizeLabel.AutoSize = True
        Me.ModelSizeLabel.Location = New System.Drawing.Point(50, 46)
        Me.ModelSizeLabel.Name = "ModelSizeLabel"
        Me.ModelSizeLabel.Size = New System.Drawing.Size(59, 13)
        Me.ModelSizeLabel.TabIndex = 244
        Me.ModelSizeLabel.Text = "Model Size"
        Me.ModelSizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefrigerantTypeLabel
        '
        Me.RefrigerantTypeLabel.AutoSize = True
        Me.RefrigerantTypeLabel.Location = New System.Drawing.Point(23, 98)
        Me.RefrigerantTypeLabel.Name = "RefrigerantTypeLabel"
        Me.RefrigerantTypeLabel.Size = New System.Drawing.Size(86, 13)
        Me.RefrigerantTypeLabel.TabIndex = 3
        Me.RefrigerantTypeLabel.Text = "Refrigerant Type"
        Me.RefrigerantTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefrigerantTypeDropBox
        '
        Me.RefrigerantTypeDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RefrigerantTypeDropBox.FormattingEnabled = True
        Me.RefrigerantTypeDropBox.Items.AddRange(New Object() {"R410a", "R407c", "R404a", "R134a", "R22", "R410a/R134a", "R454b", "R513a", "R454b/R513a"})
        Me.RefrigerantTypeDropBox.Location = New System.Drawing.Point(113, 94)
        Me.RefrigerantTypeDropBox.Name = "RefrigerantTypeDropBox"
        Me.RefrigerantTypeDropBox.Size = New System.Drawing.Size(121, 21)
        Me.RefrigerantTypeDropBox.TabIndex = 3
        '
        'ModelSizeDropBox
        '
        Me.ModelSizeDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModelSizeDropBox.FormattingEnabled = True
        Me.ModelSizeDropBox.Items.AddRange(New Object() {"09", "12", "16", "19", "25", "35", "45", "55", "65", "75", "80", "85", "90", "100", "120", "140", "150", "180", "185", "235", "240", "300", "400", "500", "600", "800", "900", "1000"})
        Me.ModelSizeDropBox.Location = New System.Drawing.Point(113, 42)
        Me.ModelSizeDropBox.MaxDropDownItems = 25
        Me.ModelSizeDropBox.Name = "ModelSizeDropBox"
        Me.ModelSizeDropBox.Size = New System.Drawing.Size(121, 21)
        Me.ModelSizeDropBox.TabIndex = 1
        '
        'ModelSeriesLabel
        '
        Me.ModelSeriesLabel.AutoSize = True
        Me.ModelSeriesLabel.Location = New System.Drawing.Point(41, 20)
        Me.ModelSeriesLabel.Name = "ModelSeriesLabel"
        Me.ModelSeriesLabel.Size = New System.Drawing.Size(68, 13)
        Me.ModelSeriesLabel.TabIndex = 1
        Me.ModelSeriesLabel.Text = "Model Series"
        Me.ModelSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(12, 21)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 242
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'ModelSeriesDropBox
        '
        Me.ModelSeriesDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModelSeriesDropBox.FormattingEnabled = True
        Me.ModelSeriesDropBox.Items.AddRange(New Object() {"ATA", "ATF", "ATW", "ATW2", "ATWC - Future Use", "APC - Future Use", "EMW", "EMWT-HACW", "EMWT-HSCW", "PC", "R(H)", "RS", "TF", "W", "WP (Pool)", "WC (Cascade)", "WH (High Temp)", "W-WH Commercial", "Legacy Commercial", "M1 Stash"})
        Me.ModelSeriesDropBox.Location = New System.Drawing.Point(113, 16)
        Me.ModelSeriesDropBox.Name = "ModelSeriesDropBox"
        Me.ModelSeriesDropBox.Size = New System.Drawing.Size(121, 21)
        Me.ModelSeriesDropBox.TabIndex = 0
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(12, 21)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 241
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(12, 17)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(20, 22)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 237
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(12, 21)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 239
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(12, 18)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 238
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(12, 18)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 240
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'PressureCutoutsGroup
        '
        Me.PressureCutoutsGroup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PressureCutoutsGroup.Controls.Add(Me.TempLimitsLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.O_OUT_MinLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.O_OUT_Max)
        Me.PressureCutoutsGroup.Controls.Add(Me.O_OUT_MaxLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.O_OUT_Min)
        Me.PressureCutoutsGroup.Controls.Add(Me.OutdoorPortLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.OutdoorUnitsLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.I_OUT_MinLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.I_OUT_Max)
        Me.PressureCutoutsGroup.Controls.Add(Me.I_OUT_MaxLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.I_OUT_Min)
        Me.PressureCutoutsGroup.Controls.Add(Me.IndoorPortLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.IndoorUnitsLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.UnitsLabel2)
        Me.PressureCutoutsGroup.Controls.Add(Me.DischargeControl)
        Me.PressureCutoutsGroup.Controls.Add(Me.UnitsLabel1)
        Me.PressureCutoutsGroup.Controls.Add(Me.LowLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.DischargeControlLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.HighLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.LoopTypeLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.CoolingLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.HeatingLabel)
        Me.PressureCutoutsGroup.Controls.Add(Me.LPSCutoutHeat)
        Me.PressureCutoutsGroup.Controls.Add(Me.HPSCutoutHeat)
        Me.PressureCutoutsGroup.Controls.Add(Me.LPSCutoutCool)
        Me.PressureCutoutsGroup.Controls.Add(Me.HPSCutoutCool)
        Me.PressureCutoutsGroup.Controls.Add(Me.LoopType)
        Me.PressureCutoutsGroup.ForeColor = System.Drawing.Color.Black
        Me.PressureCutoutsGroup.Location = New System.Drawing.Point(251, 91)
        Me.PressureCutoutsGroup.Name = "PressureCutoutsGroup"
        Me.PressureCutoutsGroup.Size = New System.Drawing.Size(326, 128)
        Me.PressureCutoutsGroup.TabIndex = 277
        Me.PressureCutoutsGroup.TabStop = False
        Me.PressureCutoutsGroup.Text = "Pressure Cutouts"
        Me.PressureCutoutsGroup.UseCompatibleTextRendering = True
        '
        'TempLimitsLabel
        '
        Me.TempLimitsLabel.AutoSize = True
        Me.TempLimitsLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TempLimitsLabel.Location = New System.Drawing.Point(13, 82)
        Me.TempLimitsLabel.Name = "TempLimitsLabel"
        Me.TempLimitsLabel.Size = New System.Drawing.Size(67, 26)
        Me.TempLimitsLabel.TabIndex = 411
        Me.TempLimitsLabel.Text = "Temperature" & vbCrLf & "Limits"
        Me.TempLimitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'O_OUT_MinLabel
        '
        Me.O_OUT_MinLabel.ForeColor = System.Drawing.Color.Blue
        Me.O_OUT_MinLabel.Location = New System.Drawing.Point(164, 105)
        Me.O_OUT_MinLabel.Name = "O_OUT_MinLabel"
        Me.O_OUT_MinLabel.Size = New System.Drawing.Size(24, 13)
        Me.O_OUT_MinLabel.TabIndex = 410
        Me.O_OUT_MinLabel.Text = "Min"
        Me.O_OUT_MinLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUT_Max
        '
        Me.O_OUT_Max.BackColor = System.Drawing.Color.White
        Me.O_OUT_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_OUT_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUT_Max.ForeColor = System.Drawing.Color.Red
        Me.O_OUT_Max.Location = New System.Drawing.Point(257, 102)
        Me.O_OUT_Max.Name = "O_OUT_Max"
        Me.O_OUT_Max.Size = New System.Drawing.Size(30, 20)
        Me.O_OUT_Max.TabIndex = 405
        Me.O_OUT_Max.Text = "160"
        Me.O_OUT_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUT_MaxLabel
        '
        Me.O_OUT_MaxLabel.ForeColor = System.Drawing.Color.Red
        Me.O_OUT_MaxLabel.Location = New System.Drawing.Point(227, 105)
        Me.O_OUT_MaxLabel.Margin = New System.Windows.Forms.Padding(1)
        Me.O_OUT_MaxLabel.Name = "O_OUT_MaxLabel"
        Me.O_OUT_MaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.O_OUT_MaxLabel.TabIndex = 409
        Me.O_OUT_MaxLabel.Text = "Max"
        Me.O_OUT_MaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUT_Min
        '
        Me.O_OUT_Min.BackColor = System.Drawing.Color.White
        Me.O_OUT_Min.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O_OUT_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUT_Min.ForeColor = System.Drawing.Color.Blue
        Me.O_OUT_Min.Location = New System.Drawing.Point(190, 102)
        Me.O_OUT_Min.Name = "O_OUT_Min"
        Me.O_OUT_Min.Size = New System.Drawing.Size(30, 20)
        Me.O_OUT_Min.TabIndex = 406
        Me.O_OUT_Min.Text = "40"
        Me.O_OUT_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorPortLabel
        '
        Me.OutdoorPortLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutdoorPortLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.OutdoorPortLabel.Location = New System.Drawing.Point(90, 106)
        Me.OutdoorPortLabel.Name = "OutdoorPortLabel"
        Me.OutdoorPortLabel.Size = New System.Drawing.Size(74, 13)
        Me.OutdoorPortLabel.TabIndex = 408
        Me.OutdoorPortLabel.Text = "Outdoor OUT"
        Me.OutdoorPortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorUnitsLabel
        '
        Me.OutdoorUnitsLabel.AutoSize = True
        Me.OutdoorUnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorUnitsLabel.Location = New System.Drawing.Point(290, 106)
        Me.OutdoorUnitsLabel.Name = "OutdoorUnitsLabel"
        Me.OutdoorUnitsLabel.Size = New System.Drawing.Size(17, 13)
        Me.OutdoorUnitsLabel.TabIndex = 407
        Me.OutdoorUnitsLabel.Text = "°F"
        Me.OutdoorUnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I_OUT_MinLabel
        '
        Me.I_OUT_MinLabel.ForeColor = System.Drawing.Color.Blue
        Me.I_OUT_MinLabel.Location = New System.Drawing.Point(230, 83)
        Me.I_OUT_MinLabel.Name = "I_OUT_MinLabel"
        Me.I_OUT_MinLabel.Size = New System.Drawing.Size(24, 13)
        Me.I_OUT_MinLabel.TabIndex = 404
        Me.I_OUT_MinLabel.Text = "Min"
        Me.I_OUT_MinLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT_Max
        '
        Me.I_OUT_Max.BackColor = System.Drawing.Color.White
        Me.I_OUT_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_OUT_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT_Max.ForeColor = System.Drawing.Color.Red
        Me.I_OUT_Max.Location = New System.Drawing.Point(190, 79)
        Me.I_OUT_Max.Name = "I_OUT_Max"
        Me.I_OUT_Max.Size = New System.Drawing.Size(30, 20)
        Me.I_OUT_Max.TabIndex = 399
        Me.I_OUT_Max.Text = "160"
        Me.I_OUT_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT_MaxLabel
        '
        Me.I_OUT_MaxLabel.ForeColor = System.Drawing.Color.Red
        Me.I_OUT_MaxLabel.Location = New System.Drawing.Point(161, 82)
        Me.I_OUT_MaxLabel.Margin = New System.Windows.Forms.Padding(1)
        Me.I_OUT_MaxLabel.Name = "I_OUT_MaxLabel"
        Me.I_OUT_MaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.I_OUT_MaxLabel.TabIndex = 403
        Me.I_OUT_MaxLabel.Text = "Max"
        Me.I_OUT_MaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT_Min
        '
        Me.I_OUT_Min.BackColor = System.Drawing.Color.White
        Me.I_OUT_Min.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I_OUT_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT_Min.ForeColor = System.Drawing.Color.Blue
        Me.I_OUT_Min.Location = New System.Drawing.Point(256, 79)
        Me.I_OUT_Min.Name = "I_OUT_Min"
        Me.I_OUT_Min.Size = New System.Drawing.Size(30, 20)
        Me.I_OUT_Min.TabIndex = 400
        Me.I_OUT_Min.Text = "40"
        Me.I_OUT_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorPortLabel
        '
        Me.IndoorPortLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IndoorPortLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.IndoorPortLabel.Location = New System.Drawing.Point(90, 82)
        Me.IndoorPortLabel.Name = "IndoorPortLabel"
        Me.IndoorPortLabel.Size = New System.Drawing.Size(74, 13)
        Me.IndoorPortLabel.TabIndex = 402
        Me.IndoorPortLabel.Text = "Indoor OUT"
        Me.IndoorPortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorUnitsLabel
        '
        Me.IndoorUnitsLabel.AutoSize = True
        Me.IndoorUnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorUnitsLabel.Location = New System.Drawing.Point(290, 82)
        Me.IndoorUnitsLabel.Name = "IndoorUnitsLabel"
        Me.IndoorUnitsLabel.Size = New System.Drawing.Size(17, 13)
        Me.IndoorUnitsLabel.TabIndex = 401
        Me.IndoorUnitsLabel.Text = "°F"
        Me.IndoorUnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.Location = New System.Drawing.Point(288, 55)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel2.TabIndex = 386
        Me.UnitsLabel2.Text = "PSIG"
        Me.UnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DischargeControl
        '
        Me.DischargeControl.Increment = New Decimal(New Integer() {25, 0, 0, 0})
        Me.DischargeControl.Location = New System.Drawing.Point(74, 53)
        Me.DischargeControl.Maximum = New Decimal(New Integer() {475, 0, 0, 0})
        Me.DischargeControl.Minimum = New Decimal(New Integer() {225, 0, 0, 0})
        Me.DischargeControl.Name = "DischargeControl"
        Me.DischargeControl.Size = New System.Drawing.Size(56, 20)
        Me.DischargeControl.TabIndex = 274
        Me.DischargeControl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DischargeControl.Value = New Decimal(New Integer() {350, 0, 0, 0})
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.Location = New System.Drawing.Point(288, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel1.TabIndex = 385
        Me.UnitsLabel1.Text = "PSIG"
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LowLabel
        '
        Me.LowLabel.AutoSize = True
        Me.LowLabel.Location = New System.Drawing.Point(136, 30)
        Me.LowLabel.Name = "LowLabel"
        Me.LowLabel.Size = New System.Drawing.Size(27, 13)
        Me.LowLabel.TabIndex = 278
        Me.LowLabel.Text = "Low"
        '
        'DischargeControlLabel
        '
        Me.DischargeControlLabel.AutoSize = True
        Me.DischargeControlLabel.Location = New System.Drawing.Point(4, 46)
        Me.DischargeControlLabel.Name = "DischargeControlLabel"
        Me.DischargeControlLabel.Size = New System.Drawing.Size(71, 26)
        Me.DischargeControlLabel.TabIndex = 273
        Me.DischargeControlLabel.Text = "Discharge" & vbCrLf & "Control(PSIG)"
        Me.DischargeControlLabel.Visible = False
        '
        'HighLabel
        '
        Me.HighLabel.AutoSize = True
        Me.HighLabel.Location = New System.Drawing.Point(134, 56)
        Me.HighLabel.Name = "HighLabel"
        Me.HighLabel.Size = New System.Drawing.Size(29, 13)
        Me.HighLabel.TabIndex = 279
        Me.HighLabel.Text = "High"
        '
        'LoopTypeLabel
        '
        Me.LoopTypeLabel.AutoSize = True
        Me.LoopTypeLabel.Location = New System.Drawing.Point(3, 28)
        Me.LoopTypeLabel.Name = "LoopTypeLabel"
        Me.LoopTypeLabel.Size = New System.Drawing.Size(58, 13)
        Me.LoopTypeLabel.TabIndex = 277
        Me.LoopTypeLabel.Text = "Loop Type"
        '
        'CoolingLabel
        '
        Me.CoolingLabel.AutoSize = True
        Me.CoolingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolingLabel.ForeColor = System.Drawing.Color.Blue
        Me.CoolingLabel.Location = New System.Drawing.Point(228, 12)
        Me.CoolingLabel.Name = "CoolingLabel"
        Me.CoolingLabel.Size = New System.Drawing.Size(62, 13)
        Me.CoolingLabel.TabIndex = 276
        Me.CoolingLabel.Text = "COOLING"
        Me.CoolingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeatingLabel
        '
        Me.HeatingLabel.AutoSize = True
        Me.HeatingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatingLabel.ForeColor = System.Drawing.Color.Red
        Me.HeatingLabel.Location = New System.Drawing.Point(162, 12)
        Me.HeatingLabel.Name = "HeatingLabel"
        Me.HeatingLabel.Size = New System.Drawing.Size(62, 13)
        Me.HeatingLabel.TabIndex = 275
        Me.HeatingLabel.Text = "HEATING"
        Me.HeatingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPSCutoutHeat
        '
        Me.LPSCutoutHeat.BackColor = System.Drawing.Color.White
        Me.LPSCutoutHeat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPSCutoutHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSCutoutHeat.ForeColor = System.Drawing.Color.Blue
        Me.LPSCutoutHeat.Location = New System.Drawing.Point(166, 27)
        Me.LPSCutoutHeat.Name = "LPSCutoutHeat"
        Me.LPSCutoutHeat.Size = New System.Drawing.Size(55, 20)
        Me.LPSCutoutHeat.TabIndex = 380
        Me.LPSCutoutHeat.Text = "0"
        Me.LPSCutoutHeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPSCutoutHeat
        '
        Me.HPSCutoutHeat.BackColor = System.Drawing.Color.White
        Me.HPSCutoutHeat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPSCutoutHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPSCutoutHeat.ForeColor = System.Drawing.Color.Red
        Me.HPSCutoutHeat.Location = New System.Drawing.Point(166, 51)
        Me.HPSCutoutHeat.Name = "HPSCutoutHeat"
        Me.HPSCutoutHeat.Size = New System.Drawing.Size(55, 20)
        Me.HPSCutoutHeat.TabIndex = 381
        Me.HPSCutoutHeat.Text = "0"
        Me.HPSCutoutHeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPSCutoutCool
        '
        Me.LPSCutoutCool.BackColor = System.Drawing.Color.White
        Me.LPSCutoutCool.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPSCutoutCool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSCutoutCool.ForeColor = System.Drawing.Color.Blue
        Me.LPSCutoutCool.Location = New System.Drawing.Point(231, 27)
        Me.LPSCutoutCool.Name = "LPSCutoutCool"
        Me.LPSCutoutCool.Size = New System.Drawing.Size(55, 20)
        Me.LPSCutoutCool.TabIndex = 382
        Me.LPSCutoutCool.Text = "0"
        Me.LPSCutoutCool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPSCutoutCool
        '
        Me.HPSCutoutCool.BackColor = System.Drawing.Color.White
        Me.HPSCutoutCool.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPSCutoutCool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPSCutoutCool.ForeColor = System.Drawing.Color.Red
        Me.HPSCutoutCool.Location = New System.Drawing.Point(231, 51)
        Me.HPSCutoutCool.Name = "HPSCutoutCool"
        Me.HPSCutoutCool.Size = New System.Drawing.Size(55, 20)
        Me.HPSCutoutCool.TabIndex = 383
        Me.HPSCutoutCool.Text = "0"
        Me.HPSCutoutCool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoopType
        '
        Me.LoopType.BackColor = System.Drawing.Color.White
        Me.LoopType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LoopType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopType.ForeColor = System.Drawing.Color.Black
        Me.LoopType.Location = New System.Drawing.Point(74, 27)
        Me.LoopType.Name = "LoopType"
        Me.LoopType.Size = New System.Drawing.Size(56, 20)
        Me.LoopType.TabIndex = 384
        Me.LoopType.Text = "CLOSED"
        Me.LoopType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AlarmControlsGroup
        '
        Me.AlarmControlsGroup.Controls.Add(Me.LedI_OUT_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.LedI_IN_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.LedO_OUT_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.LedO_IN_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.I_OUTEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.I_INEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.O_OUTEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.O_INEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.IDFLOEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.ODFLOEnableButton)
        Me.AlarmControlsGroup.Controls.Add(Me.LedODFLO_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.LedIDFLO_Enabled)
        Me.AlarmControlsGroup.Controls.Add(Me.S2AlarmsGroup)
        Me.AlarmControlsGroup.Controls.Add(Me.S1AlarmsGroup)
        Me.AlarmControlsGroup.Controls.Add(Me.Label48)
        Me.AlarmControlsGroup.Controls.Add(Me.Label17)
        Me.AlarmControlsGroup.ForeColor = System.Drawing.Color.Black
        Me.AlarmControlsGroup.Location = New System.Drawing.Point(251, 286)
        Me.AlarmControlsGroup.Name = "AlarmControlsGroup"
        Me.AlarmControlsGroup.Size = New System.Drawing.Size(324, 220)
        Me.AlarmControlsGroup.TabIndex = 231
        Me.AlarmControlsGroup.TabStop = False
        Me.AlarmControlsGroup.Text = "Alarm and Fault Controls"
        '
        'LedI_OUT_Enabled
        '
        Me.LedI_OUT_Enabled.Image = My.Resources.green_16
        Me.LedI_OUT_Enabled.Location = New System.Drawing.Point(295, 76)
        Me.LedI_OUT_Enabled.Name = "LedI_OUT_Enabled"
        Me.LedI_OUT_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedI_OUT_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedI_OUT_Enabled.TabIndex = 408
        Me.LedI_OUT_Enabled.TabStop = False
        '
        'LedI_IN_Enabled
        '
        Me.LedI_IN_Enabled.Image = My.Resources.green_16
        Me.LedI_IN_Enabled.Location = New System.Drawing.Point(295, 51)
        Me.LedI_IN_Enabled.Name = "LedI_IN_Enabled"
        Me.LedI_IN_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedI_IN_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedI_IN_Enabled.TabIndex = 407
        Me.LedI_IN_Enabled.TabStop = False
        '
        'LedO_OUT_Enabled
        '
        Me.LedO_OUT_Enabled.Image = My.Resources.green_16
        Me.LedO_OUT_Enabled.Location = New System.Drawing.Point(136, 76)
        Me.LedO_OUT_Enabled.Name = "LedO_OUT_Enabled"
        Me.LedO_OUT_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedO_OUT_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedO_OUT_Enabled.TabIndex = 406
        Me.LedO_OUT_Enabled.TabStop = False
        '
        'LedO_IN_Enabled
        '
        Me.LedO_IN_Enabled.Image = My.Resources.green_16
        Me.LedO_IN_Enabled.Location = New System.Drawing.Point(136, 51)
        Me.LedO_IN_Enabled.Name = "LedO_IN_Enabled"
        Me.LedO_IN_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedO_IN_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedO_IN_Enabled.TabIndex = 401
        Me.LedO_IN_Enabled.TabStop = False
        '
        'I_OUTEnableButton
        '
        Me.I_OUTEnableButton.Enabled = False
        Me.I_OUTEnableButton.Location = New System.Drawing.Point(168, 75)
        Me.I_OUTEnableButton.Name = "I_OUTEnableButton"
        Me.I_OUTEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.I_OUTEnableButton.TabIndex = 405
        Me.I_OUTEnableButton.Text = "Indoor OUT Temp"
        Me.I_OUTEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.I_OUTEnableButton.UseVisualStyleBackColor = True
        '
        'I_INEnableButton
        '
        Me.I_INEnableButton.Enabled = False
        Me.I_INEnableButton.Location = New System.Drawing.Point(168, 50)
        Me.I_INEnableButton.Name = "I_INEnableButton"
        Me.I_INEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.I_INEnableButton.TabIndex = 404
        Me.I_INEnableButton.Text = "Indoor IN Temp"
        Me.I_INEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.I_INEnableButton.UseVisualStyleBackColor = True
        '
        'O_OUTEnableButton
        '
        Me.O_OUTEnableButton.Enabled = False
        Me.O_OUTEnableButton.Location = New System.Drawing.Point(11, 75)
        Me.O_OUTEnableButton.Name = "O_OUTEnableButton"
        Me.O_OUTEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.O_OUTEnableButton.TabIndex = 403
        Me.O_OUTEnableButton.Text = "Outdoor OUT Temp"
        Me.O_OUTEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.O_OUTEnableButton.UseVisualStyleBackColor = True
        '
        'O_INEnableButton
        '
        Me.O_INEnableButton.Enabled = False
        Me.O_INEnableButton.Location = New System.Drawing.Point(11, 50)
        Me.O_INEnableButton.Name = "O_INEnableButton"
        Me.O_INEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.O_INEnableButton.TabIndex = 402
        Me.O_INEnableButton.Text = "Outdoor IN Temp"
        Me.O_INEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.O_INEnableButton.UseVisualStyleBackColor = True
        '
        'IDFLOEnableButton
        '
        Me.IDFLOEnableButton.Enabled = False
        Me.IDFLOEnableButton.Location = New System.Drawing.Point(168, 25)
        Me.IDFLOEnableButton.Name = "IDFLOEnableButton"
        Me.IDFLOEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.IDFLOEnableButton.TabIndex = 400
        Me.IDFLOEnableButton.Text = "Indoor Flow Switch"
        Me.IDFLOEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IDFLOEnableButton.UseVisualStyleBackColor = True
        '
        'ODFLOEnableButton
        '
        Me.ODFLOEnableButton.Enabled = False
        Me.ODFLOEnableButton.Location = New System.Drawing.Point(11, 25)
        Me.ODFLOEnableButton.Name = "ODFLOEnableButton"
        Me.ODFLOEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.ODFLOEnableButton.TabIndex = 399
        Me.ODFLOEnableButton.Text = "Outdoor Flow Switch"
        Me.ODFLOEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ODFLOEnableButton.UseVisualStyleBackColor = True
        '
        'LedODFLO_Enabled
        '
        Me.LedODFLO_Enabled.Image = My.Resources.green_16
        Me.LedODFLO_Enabled.Location = New System.Drawing.Point(136, 26)
        Me.LedODFLO_Enabled.Name = "LedODFLO_Enabled"
        Me.LedODFLO_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedODFLO_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedODFLO_Enabled.TabIndex = 397
        Me.LedODFLO_Enabled.TabStop = False
        '
        'LedIDFLO_Enabled
        '
        Me.LedIDFLO_Enabled.Image = My.Resources.green_16
        Me.LedIDFLO_Enabled.Location = New System.Drawing.Point(295, 26)
        Me.LedIDFLO_Enabled.Name = "LedIDFLO_Enabled"
        Me.LedIDFLO_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedIDFLO_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedIDFLO_Enabled.TabIndex = 398
        Me.LedIDFLO_Enabled.TabStop = False
        '
        'S2AlarmsGroup
        '
        Me.S2AlarmsGroup.Controls.Add(Me.DT2EnableButton)
        Me.S2AlarmsGroup.Controls.Add(Me.LedDT2_Enabled)
        Me.S2AlarmsGroup.Controls.Add(Me.PM2EnableButton)
        Me.S2AlarmsGroup.Controls.Add(Me.C2StatusEnableButton)
        Me.S2AlarmsGroup.Controls.Add(Me.LedCM2_Enabled)
        Me.S2AlarmsGroup.Controls.Add(Me.LedC2Status_Enabled)
        Me.S2AlarmsGroup.Controls.Add(Me.LedPM2_Enabled)
        Me.S2AlarmsGroup.Controls.Add(Me.CM2EnableButton)
        Me.S2AlarmsGroup.ForeColor = System.Drawing.Color.Black
        Me.S2AlarmsGroup.Location = New System.Drawing.Point(164, 98)
        Me.S2AlarmsGroup.Name = "S2AlarmsGroup"
        Me.S2AlarmsGroup.Size = New System.Drawing.Size(154, 116)
        Me.S2AlarmsGroup.TabIndex = 280
        Me.S2AlarmsGroup.TabStop = False
        Me.S2AlarmsGroup.Text = "Stage 2"
        '
        'DT2EnableButton
        '
        Me.DT2EnableButton.Location = New System.Drawing.Point(6, 90)
        Me.DT2EnableButton.Name = "DT2EnableButton"
        Me.DT2EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.DT2EnableButton.TabIndex = 281
        Me.DT2EnableButton.Text = "Discharge Temp 2"
        Me.DT2EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DT2EnableButton.UseVisualStyleBackColor = True
        '
        'LedDT2_Enabled
        '
        Me.LedDT2_Enabled.Image = My.Resources.green_16
        Me.LedDT2_Enabled.Location = New System.Drawing.Point(132, 92)
        Me.LedDT2_Enabled.Name = "LedDT2_Enabled"
        Me.LedDT2_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedDT2_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedDT2_Enabled.TabIndex = 280
        Me.LedDT2_Enabled.TabStop = False
        '
        'PM2EnableButton
        '
        Me.PM2EnableButton.Location = New System.Drawing.Point(6, 16)
        Me.PM2EnableButton.Name = "PM2EnableButton"
        Me.PM2EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.PM2EnableButton.TabIndex = 270
        Me.PM2EnableButton.Text = "Phase Monitor 2"
        Me.PM2EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PM2EnableButton.UseVisualStyleBackColor = True
        '
        'C2StatusEnableButton
        '
        Me.C2StatusEnableButton.Location = New System.Drawing.Point(6, 41)
        Me.C2StatusEnableButton.Name = "C2StatusEnableButton"
        Me.C2StatusEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.C2StatusEnableButton.TabIndex = 278
        Me.C2StatusEnableButton.Text = "Compressor Status 2"
        Me.C2StatusEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.C2StatusEnableButton.UseVisualStyleBackColor = True
        '
        'LedCM2_Enabled
        '
        Me.LedCM2_Enabled.Image = My.Resources.green_16
        Me.LedCM2_Enabled.Location = New System.Drawing.Point(132, 68)
        Me.LedCM2_Enabled.Name = "LedCM2_Enabled"
        Me.LedCM2_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedCM2_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedCM2_Enabled.TabIndex = 250
        Me.LedCM2_Enabled.TabStop = False
        '
        'LedC2Status_Enabled
        '
        Me.LedC2Status_Enabled.Image = My.Resources.green_16
        Me.LedC2Status_Enabled.Location = New System.Drawing.Point(132, 43)
        Me.LedC2Status_Enabled.Name = "LedC2Status_Enabled"
        Me.LedC2Status_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedC2Status_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedC2Status_Enabled.TabIndex = 252
        Me.LedC2Status_Enabled.TabStop = False
        '
        'LedPM2_Enabled
        '
        Me.LedPM2_Enabled.Image = My.Resources.green_16
        Me.LedPM2_Enabled.Location = New System.Drawing.Point(132, 18)
        Me.LedPM2_Enabled.Name = "LedPM2_Enabled"
        Me.LedPM2_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedPM2_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedPM2_Enabled.TabIndex = 234
        Me.LedPM2_Enabled.TabStop = False
        '
        'CM2EnableButton
        '
        Me.CM2EnableButton.Location = New System.Drawing.Point(6, 66)
        Me.CM2EnableButton.Name = "CM2EnableButton"
        Me.CM2EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.CM2EnableButton.TabIndex = 276
        Me.CM2EnableButton.Text = "Compressor Monitor 2"
        Me.CM2EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CM2EnableButton.UseVisualStyleBackColor = True
        '
        'S1AlarmsGroup
        '
        Me.S1AlarmsGroup.Controls.Add(Me.DT1EnableButton)
        Me.S1AlarmsGroup.Controls.Add(Me.LedDT1_Enabled)
        Me.S1AlarmsGroup.Controls.Add(Me.PM1EnableButton)
        Me.S1AlarmsGroup.Controls.Add(Me.LedPM1_Enabled)
        Me.S1AlarmsGroup.Controls.Add(Me.C1StatusEnableButton)
        Me.S1AlarmsGroup.Controls.Add(Me.CM1EnableButton)
        Me.S1AlarmsGroup.Controls.Add(Me.LedCM1_Enabled)
        Me.S1AlarmsGroup.Controls.Add(Me.LedC1Status_Enabled)
        Me.S1AlarmsGroup.ForeColor = System.Drawing.Color.Black
        Me.S1AlarmsGroup.Location = New System.Drawing.Point(6, 98)
        Me.S1AlarmsGroup.Name = "S1AlarmsGroup"
        Me.S1AlarmsGroup.Size = New System.Drawing.Size(154, 116)
        Me.S1AlarmsGroup.TabIndex = 279
        Me.S1AlarmsGroup.TabStop = False
        Me.S1AlarmsGroup.Text = "Stage 1"
        '
        'DT1EnableButton
        '
        Me.DT1EnableButton.Location = New System.Drawing.Point(6, 90)
        Me.DT1EnableButton.Name = "DT1EnableButton"
        Me.DT1EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.DT1EnableButton.TabIndex = 279
        Me.DT1EnableButton.Text = "Discharge Temp 1"
        Me.DT1EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DT1EnableButton.UseVisualStyleBackColor = True
        '
        'LedDT1_Enabled
        '
        Me.LedDT1_Enabled.Image = My.Resources.green_16
        Me.LedDT1_Enabled.Location = New System.Drawing.Point(132, 92)
        Me.LedDT1_Enabled.Name = "LedDT1_Enabled"
        Me.LedDT1_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedDT1_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedDT1_Enabled.TabIndex = 278
        Me.LedDT1_Enabled.TabStop = False
        '
        'PM1EnableButton
        '
        Me.PM1EnableButton.Location = New System.Drawing.Point(6, 15)
        Me.PM1EnableButton.Name = "PM1EnableButton"
        Me.PM1EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.PM1EnableButton.TabIndex = 269
        Me.PM1EnableButton.Text = "Phase Monitor 1"
        Me.PM1EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PM1EnableButton.UseVisualStyleBackColor = True
        '
        'LedPM1_Enabled
        '
        Me.LedPM1_Enabled.Image = My.Resources.green_16
        Me.LedPM1_Enabled.Location = New System.Drawing.Point(132, 17)
        Me.LedPM1_Enabled.Name = "LedPM1_Enabled"
        Me.LedPM1_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedPM1_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedPM1_Enabled.TabIndex = 233
        Me.LedPM1_Enabled.TabStop = False
        '
        'C1StatusEnableButton
        '
        Me.C1StatusEnableButton.Location = New System.Drawing.Point(6, 40)
        Me.C1StatusEnableButton.Name = "C1StatusEnableButton"
        Me.C1StatusEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.C1StatusEnableButton.TabIndex = 277
        Me.C1StatusEnableButton.Text = "Compressor Status 1"
        Me.C1StatusEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.C1StatusEnableButton.UseVisualStyleBackColor = True
        '
        'CM1EnableButton
        '
        Me.CM1EnableButton.Location = New System.Drawing.Point(6, 65)
        Me.CM1EnableButton.Name = "CM1EnableButton"
        Me.CM1EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.CM1EnableButton.TabIndex = 275
        Me.CM1EnableButton.Text = "Compressor Monitor 1"
        Me.CM1EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CM1EnableButton.UseVisualStyleBackColor = True
        '
        'LedCM1_Enabled
        '
        Me.LedCM1_Enabled.Image = My.Resources.green_16
        Me.LedCM1_Enabled.Location = New System.Drawing.Point(132, 67)
        Me.LedCM1_Enabled.Name = "LedCM1_Enabled"
        Me.LedCM1_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedCM1_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedCM1_Enabled.TabIndex = 248
        Me.LedCM1_Enabled.TabStop = False
        '
        'LedC1Status_Enabled
        '
        Me.LedC1Status_Enabled.Image = My.Resources.green_16
        Me.LedC1Status_Enabled.Location = New System.Drawing.Point(132, 42)
        Me.LedC1Status_Enabled.Name = "LedC1Status_Enabled"
        Me.LedC1Status_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedC1Status_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedC1Status_Enabled.TabIndex = 251
        Me.LedC1Status_Enabled.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(277, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 13)
        Me.Label48.TabIndex = 253
        Me.Label48.Text = "Enabled"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(122, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 244
        Me.Label17.Text = "Enabled"
        '
        'JumperConfigurationGroup
        '
        Me.JumperConfigurationGroup.Controls.Add(Me.HYDHighTempLimitLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.HYDHighTempLimitDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.IndoorFanMotorLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.IndoorFanMotorDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperY2CoolDisabledLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.Y2CoolDisabledDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperS2_Auto_A_TFLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.S2_AUTO_A_TFDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.OutdoorFanMaxReductionLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.OutdoorFanMaxReductionDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperSummer_SetbackLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.SummerSetbackDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperPC_Rejection_ModeLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.PC_Rejection_ModeDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.OutdoorTempSensorDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.OutdoorTempSensorLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.HydAuxDefrostDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperHydAuxDefrostLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.ControlSourceHydLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.ControlSourceHydDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.SetpointMethodDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperSetpointProbesLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.HeatPumpChillerDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperHeatPumpChillerLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperNumberOfTanksLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.NumberOfTanksDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.ControlSourceAirLabel)
        Me.JumperConfigurationGroup.Controls.Add(Me.ControlSourceAirDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.AirHydPriorityDropBox)
        Me.JumperConfigurationGroup.Controls.Add(Me.JumperAirHydPriorityLabel)
        Me.JumperConfigurationGroup.ForeColor = System.Drawing.Color.Black
        Me.JumperConfigurationGroup.Location = New System.Drawing.Point(6, 190)
        Me.JumperConfigurationGroup.Name = "JumperConfigurationGroup"
        Me.JumperConfigurationGroup.Size = New System.Drawing.Size(240, 407)
        Me.JumperConfigurationGroup.TabIndex = 12
        Me.JumperConfigurationGroup.TabStop = False
        Me.JumperConfigurationGroup.Text = "Jumper Configuration"
        '
        'HYDHighTempLimitLabel
        '
        Me.HYDHighTempLimitLabel.AutoSize = True
        Me.HYDHighTempLimitLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.HYDHighTempLimitLabel.Location = New System.Drawing.Point(7, 358)
        Me.HYDHighTempLimitLabel.Name = "HYDHighTempLimitLabel"
        Me.HYDHighTempLimitLabel.Size = New System.Drawing.Size(100, 13)
        Me.HYDHighTempLimitLabel.TabIndex = 417
        Me.HYDHighTempLimitLabel.Text = "HYD Ext. High Limit"
        Me.HYDHighTempLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HYDHighTempLimitDropBox
        '
        Me.HYDHighTempLimitDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.HYDHighTempLimitDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HYDHighTempLimitDropBox.FormattingEnabled = True
        Me.HYDHighTempLimitDropBox.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.HYDHighTempLimitDropBox.Location = New System.Drawing.Point(110, 354)
        Me.HYDHighTempLimitDropBox.Name = "HYDHighTempLimitDropBox"
        Me.HYDHighTempLimitDropBox.Size = New System.Drawing.Size(121, 21)
        Me.HYDHighTempLimitDropBox.TabIndex = 416
        '
        'IndoorFanMotorLabel
        '
        Me.IndoorFanMotorLabel.AutoSize = True
        Me.IndoorFanMotorLabel.Location = New System.Drawing.Point(18, 384)
        Me.IndoorFanMotorLabel.Name = "IndoorFanMotorLabel"
        Me.IndoorFanMotorLabel.Size = New System.Drawing.Size(88, 13)
        Me.IndoorFanMotorLabel.TabIndex = 415
        Me.IndoorFanMotorLabel.Text = "Indoor Fan Motor"
        Me.IndoorFanMotorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorFanMotorDropBox
        '
        Me.IndoorFanMotorDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.IndoorFanMotorDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IndoorFanMotorDropBox.FormattingEnabled = True
        Me.IndoorFanMotorDropBox.Items.AddRange(New Object() {"GE", "TELCO"})
        Me.IndoorFanMotorDropBox.Location = New System.Drawing.Point(110, 380)
        Me.IndoorFanMotorDropBox.Name = "IndoorFanMotorDropBox"
        Me.IndoorFanMotorDropBox.Size = New System.Drawing.Size(121, 21)
        Me.IndoorFanMotorDropBox.TabIndex = 414
        '
        'JumperY2CoolDisabledLabel
        '
        Me.JumperY2CoolDisabledLabel.AutoSize = True
        Me.JumperY2CoolDisabledLabel.ForeColor = System.Drawing.Color.MediumBlue
        Me.JumperY2CoolDisabledLabel.Location = New System.Drawing.Point(29, 280)
        Me.JumperY2CoolDisabledLabel.Name = "JumperY2CoolDisabledLabel"
        Me.JumperY2CoolDisabledLabel.Size = New System.Drawing.Size(82, 13)
        Me.JumperY2CoolDisabledLabel.TabIndex = 291
        Me.JumperY2CoolDisabledLabel.Text = "Stage 2 Cooling"
        Me.JumperY2CoolDisabledLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2CoolDisabledDropBox
        '
        Me.Y2CoolDisabledDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.Y2CoolDisabledDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Y2CoolDisabledDropBox.FormattingEnabled = True
        Me.Y2CoolDisabledDropBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.Y2CoolDisabledDropBox.Location = New System.Drawing.Point(112, 276)
        Me.Y2CoolDisabledDropBox.Name = "Y2CoolDisabledDropBox"
        Me.Y2CoolDisabledDropBox.Size = New System.Drawing.Size(121, 21)
        Me.Y2CoolDisabledDropBox.TabIndex = 290
        '
        'JumperS2_Auto_A_TFLabel
        '
        Me.JumperS2_Auto_A_TFLabel.AutoSize = True
        Me.JumperS2_Auto_A_TFLabel.Location = New System.Drawing.Point(10, 306)
        Me.JumperS2_Auto_A_TFLabel.Name = "JumperS2_Auto_A_TFLabel"
        Me.JumperS2_Auto_A_TFLabel.Size = New System.Drawing.Size(98, 13)
        Me.JumperS2_Auto_A_TFLabel.TabIndex = 289
        Me.JumperS2_Auto_A_TFLabel.Text = "Stage 2 Auto A(TF)"
        Me.JumperS2_Auto_A_TFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2_AUTO_A_TFDropBox
        '
        Me.S2_AUTO_A_TFDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.S2_AUTO_A_TFDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S2_AUTO_A_TFDropBox.FormattingEnabled = True
        Me.S2_AUTO_A_TFDropBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.S2_AUTO_A_TFDropBox.Location = New System.Drawing.Point(112, 302)
        Me.S2_AUTO_A_TFDropBox.Name = "S2_AUTO_A_TFDropBox"
        Me.S2_AUTO_A_TFDropBox.Size = New System.Drawing.Size(121, 21)
        Me.S2_AUTO_A_TFDropBox.TabIndex = 16
        '
        'OutdoorFanMaxReductionLabel
        '
        Me.OutdoorFanMaxReductionLabel.AutoSize = True
        Me.OutdoorFanMaxReductionLabel.Location = New System.Drawing.Point(12, 254)
        Me.OutdoorFanMaxReductionLabel.Name = "OutdoorFanMaxReductionLabel"
        Me.OutdoorFanMaxReductionLabel.Size = New System.Drawing.Size(96, 13)
        Me.OutdoorFanMaxReductionLabel.TabIndex = 287
        Me.OutdoorFanMaxReductionLabel.Text = "OD Fan Reduction"
        Me.OutdoorFanMaxReductionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorFanMaxReductionDropBox
        '
        Me.OutdoorFanMaxReductionDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.OutdoorFanMaxReductionDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutdoorFanMaxReductionDropBox.FormattingEnabled = True
        Me.OutdoorFanMaxReductionDropBox.Items.AddRange(New Object() {"0% (Nominal)", "-5%", "-10%", "-15%", "-20%", "-25% ", "-30% (65/75 only)", "-35% (65/75 only)", "-40% (65/75 only)"})
        Me.OutdoorFanMaxReductionDropBox.Location = New System.Drawing.Point(112, 250)
        Me.OutdoorFanMaxReductionDropBox.Name = "OutdoorFanMaxReductionDropBox"
        Me.OutdoorFanMaxReductionDropBox.Size = New System.Drawing.Size(121, 21)
        Me.OutdoorFanMaxReductionDropBox.TabIndex = 15
        '
        'JumperSummer_SetbackLabel
        '
        Me.JumperSummer_SetbackLabel.AutoSize = True
        Me.JumperSummer_SetbackLabel.Location = New System.Drawing.Point(20, 202)
        Me.JumperSummer_SetbackLabel.Name = "JumperSummer_SetbackLabel"
        Me.JumperSummer_SetbackLabel.Size = New System.Drawing.Size(88, 13)
        Me.JumperSummer_SetbackLabel.TabIndex = 285
        Me.JumperSummer_SetbackLabel.Text = "Summer Setback"
        Me.JumperSummer_SetbackLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SummerSetbackDropBox
        '
        Me.SummerSetbackDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.SummerSetbackDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SummerSetbackDropBox.FormattingEnabled = True
        Me.SummerSetbackDropBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.SummerSetbackDropBox.Location = New System.Drawing.Point(112, 198)
        Me.SummerSetbackDropBox.Name = "SummerSetbackDropBox"
        Me.SummerSetbackDropBox.Size = New System.Drawing.Size(121, 21)
        Me.SummerSetbackDropBox.TabIndex = 13
        '
        'JumperPC_Rejection_ModeLabel
        '
        Me.JumperPC_Rejection_ModeLabel.AutoSize = True
        Me.JumperPC_Rejection_ModeLabel.ForeColor = System.Drawing.Color.Red
        Me.JumperPC_Rejection_ModeLabel.Location = New System.Drawing.Point(9, 331)
        Me.JumperPC_Rejection_ModeLabel.Name = "JumperPC_Rejection_ModeLabel"
        Me.JumperPC_Rejection_ModeLabel.Size = New System.Drawing.Size(102, 13)
        Me.JumperPC_Rejection_ModeLabel.TabIndex = 283
        Me.JumperPC_Rejection_ModeLabel.Text = "PC Rejection Select"
        Me.JumperPC_Rejection_ModeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_Rejection_ModeDropBox
        '
        Me.PC_Rejection_ModeDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.PC_Rejection_ModeDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PC_Rejection_ModeDropBox.FormattingEnabled = True
        Me.PC_Rejection_ModeDropBox.Items.AddRange(New Object() {"Room", "Pool"})
        Me.PC_Rejection_ModeDropBox.Location = New System.Drawing.Point(112, 328)
        Me.PC_Rejection_ModeDropBox.Name = "PC_Rejection_ModeDropBox"
        Me.PC_Rejection_ModeDropBox.Size = New System.Drawing.Size(121, 21)
        Me.PC_Rejection_ModeDropBox.TabIndex = 17
        '
        'OutdoorTempSensorDropBox
        '
        Me.OutdoorTempSensorDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.OutdoorTempSensorDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutdoorTempSensorDropBox.FormattingEnabled = True
        Me.OutdoorTempSensorDropBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.OutdoorTempSensorDropBox.Location = New System.Drawing.Point(113, 172)
        Me.OutdoorTempSensorDropBox.Name = "OutdoorTempSensorDropBox"
        Me.OutdoorTempSensorDropBox.Size = New System.Drawing.Size(121, 21)
        Me.OutdoorTempSensorDropBox.TabIndex = 12
        '
        'OutdoorTempSensorLabel
        '
        Me.OutdoorTempSensorLabel.AutoSize = True
        Me.OutdoorTempSensorLabel.ForeColor = System.Drawing.Color.Brown
        Me.OutdoorTempSensorLabel.Location = New System.Drawing.Point(23, 175)
        Me.OutdoorTempSensorLabel.Name = "OutdoorTempSensorLabel"
        Me.OutdoorTempSensorLabel.Size = New System.Drawing.Size(86, 13)
        Me.OutdoorTempSensorLabel.TabIndex = 280
        Me.OutdoorTempSensorLabel.Text = "Outdoor Ambient"
        Me.OutdoorTempSensorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HydAuxDefrostDropBox
        '
        Me.HydAuxDefrostDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.HydAuxDefrostDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HydAuxDefrostDropBox.FormattingEnabled = True
        Me.HydAuxDefrostDropBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.HydAuxDefrostDropBox.Location = New System.Drawing.Point(113, 224)
        Me.HydAuxDefrostDropBox.Name = "HydAuxDefrostDropBox"
        Me.HydAuxDefrostDropBox.Size = New System.Drawing.Size(121, 21)
        Me.HydAuxDefrostDropBox.TabIndex = 14
        '
        'JumperHydAuxDefrostLabel
        '
        Me.JumperHydAuxDefrostLabel.AutoSize = True
        Me.JumperHydAuxDefrostLabel.Location = New System.Drawing.Point(6, 228)
        Me.JumperHydAuxDefrostLabel.Name = "JumperHydAuxDefrostLabel"
        Me.JumperHydAuxDefrostLabel.Size = New System.Drawing.Size(103, 13)
        Me.JumperHydAuxDefrostLabel.TabIndex = 278
        Me.JumperHydAuxDefrostLabel.Text = "HYD AUX in Defrost"
        Me.JumperHydAuxDefrostLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ControlSourceHydLabel
        '
        Me.ControlSourceHydLabel.AutoSize = True
        Me.ControlSourceHydLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ControlSourceHydLabel.Location = New System.Drawing.Point(7, 46)
        Me.ControlSourceHydLabel.Name = "ControlSourceHydLabel"
        Me.ControlSourceHydLabel.Size = New System.Drawing.Size(103, 13)
        Me.ControlSourceHydLabel.TabIndex = 277
        Me.ControlSourceHydLabel.Text = "Control Source HYD"
        Me.ControlSourceHydLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ControlSourceHydDropBox
        '
        Me.ControlSourceHydDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ControlSourceHydDropBox.FormattingEnabled = True
        Me.ControlSourceHydDropBox.Items.AddRange(New Object() {"BACnet", "Signals", "Setpoints"})
        Me.ControlSourceHydDropBox.Location = New System.Drawing.Point(113, 42)
        Me.ControlSourceHydDropBox.Name = "ControlSourceHydDropBox"
        Me.ControlSourceHydDropBox.Size = New System.Drawing.Size(121, 21)
        Me.ControlSourceHydDropBox.TabIndex = 7
        '
        'SetpointMethodDropBox
        '
        Me.SetpointMethodDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SetpointMethodDropBox.FormattingEnabled = True
        Me.SetpointMethodDropBox.Items.AddRange(New Object() {"Indoor Loop(ICR)", "External (HTS/CTS)"})
        Me.SetpointMethodDropBox.Location = New System.Drawing.Point(113, 68)
        Me.SetpointMethodDropBox.Name = "SetpointMethodDropBox"
        Me.SetpointMethodDropBox.Size = New System.Drawing.Size(121, 21)
        Me.SetpointMethodDropBox.TabIndex = 8
        '
        'JumperSetpointProbesLabel
        '
        Me.JumperSetpointProbesLabel.AutoSize = True
        Me.JumperSetpointProbesLabel.Location = New System.Drawing.Point(19, 72)
        Me.JumperSetpointProbesLabel.Name = "JumperSetpointProbesLabel"
        Me.JumperSetpointProbesLabel.Size = New System.Drawing.Size(90, 13)
        Me.JumperSetpointProbesLabel.TabIndex = 275
        Me.JumperSetpointProbesLabel.Text = "Setpoints Method"
        Me.JumperSetpointProbesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HeatPumpChillerDropBox
        '
        Me.HeatPumpChillerDropBox.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.HeatPumpChillerDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HeatPumpChillerDropBox.FormattingEnabled = True
        Me.HeatPumpChillerDropBox.Items.AddRange(New Object() {"Heat Pump", "Chiller"})
        Me.HeatPumpChillerDropBox.Location = New System.Drawing.Point(113, 146)
        Me.HeatPumpChillerDropBox.Name = "HeatPumpChillerDropBox"
        Me.HeatPumpChillerDropBox.Size = New System.Drawing.Size(121, 21)
        Me.HeatPumpChillerDropBox.TabIndex = 11
        '
        'JumperHeatPumpChillerLabel
        '
        Me.JumperHeatPumpChillerLabel.AutoSize = True
        Me.JumperHeatPumpChillerLabel.Location = New System.Drawing.Point(11, 150)
        Me.JumperHeatPumpChillerLabel.Name = "JumperHeatPumpChillerLabel"
        Me.JumperHeatPumpChillerLabel.Size = New System.Drawing.Size(99, 13)
        Me.JumperHeatPumpChillerLabel.TabIndex = 192
        Me.JumperHeatPumpChillerLabel.Text = "Heat Pump / Chiller"
        Me.JumperHeatPumpChillerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JumperNumberOfTanksLabel
        '
        Me.JumperNumberOfTanksLabel.AutoSize = True
        Me.JumperNumberOfTanksLabel.Location = New System.Drawing.Point(21, 123)
        Me.JumperNumberOfTanksLabel.Name = "JumperNumberOfTanksLabel"
        Me.JumperNumberOfTanksLabel.Size = New System.Drawing.Size(89, 13)
        Me.JumperNumberOfTanksLabel.TabIndex = 5
        Me.JumperNumberOfTanksLabel.Text = "Number of Tanks"
        Me.JumperNumberOfTanksLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumberOfTanksDropBox
        '
        Me.NumberOfTanksDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NumberOfTanksDropBox.FormattingEnabled = True
        Me.NumberOfTanksDropBox.Items.AddRange(New Object() {"One", "Two"})
        Me.NumberOfTanksDropBox.Location = New System.Drawing.Point(113, 120)
        Me.NumberOfTanksDropBox.Name = "NumberOfTanksDropBox"
        Me.NumberOfTanksDropBox.Size = New System.Drawing.Size(121, 21)
        Me.NumberOfTanksDropBox.TabIndex = 10
        '
        'ControlSourceAirLabel
        '
        Me.ControlSourceAirLabel.AutoSize = True
        Me.ControlSourceAirLabel.ForeColor = System.Drawing.Color.Green
        Me.ControlSourceAirLabel.Location = New System.Drawing.Point(11, 20)
        Me.ControlSourceAirLabel.Name = "ControlSourceAirLabel"
        Me.ControlSourceAirLabel.Size = New System.Drawing.Size(98, 13)
        Me.ControlSourceAirLabel.TabIndex = 3
        Me.ControlSourceAirLabel.Text = "Control Source AIR"
        Me.ControlSourceAirLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ControlSourceAirDropBox
        '
        Me.ControlSourceAirDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ControlSourceAirDropBox.FormattingEnabled = True
        Me.ControlSourceAirDropBox.Items.AddRange(New Object() {"BACnet", "Signals", "MODBUS"})
        Me.ControlSourceAirDropBox.Location = New System.Drawing.Point(113, 16)
        Me.ControlSourceAirDropBox.Name = "ControlSourceAirDropBox"
        Me.ControlSourceAirDropBox.Size = New System.Drawing.Size(121, 21)
        Me.ControlSourceAirDropBox.TabIndex = 6
        '
        'AirHydPriorityDropBox
        '
        Me.AirHydPriorityDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AirHydPriorityDropBox.FormattingEnabled = True
        Me.AirHydPriorityDropBox.Items.AddRange(New Object() {"Air ", "Hydronic"})
        Me.AirHydPriorityDropBox.Location = New System.Drawing.Point(113, 94)
        Me.AirHydPriorityDropBox.Name = "AirHydPriorityDropBox"
        Me.AirHydPriorityDropBox.Size = New System.Drawing.Size(121, 21)
        Me.AirHydPriorityDropBox.TabIndex = 9
        '
        'JumperAirHydPriorityLabel
        '
        Me.JumperAirHydPriorityLabel.AutoSize = True
        Me.JumperAirHydPriorityLabel.Location = New System.Drawing.Point(4, 98)
        Me.JumperAirHydPriorityLabel.Name = "JumperAirHydPriorityLabel"
        Me.JumperAirHydPriorityLabel.Size = New System.Drawing.Size(106, 13)
        Me.JumperAirHydPriorityLabel.TabIndex = 1
        Me.JumperAirHydPriorityLabel.Text = "Air / Hydronic Priority"
        Me.JumperAirHydPriorityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FluidSelectionGroup
        '
        Me.FluidSelectionGroup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FluidSelectionGroup.Controls.Add(Me.IndoorLoopPanel)
        Me.FluidSelectionGroup.Controls.Add(Me.OutdoorLoopPanel)
        Me.FluidSelectionGroup.Controls.Add(Me.FluidTypeLabel)
        Me.FluidSelectionGroup.Controls.Add(Me.FluidMixtureLabel)
        Me.FluidSelectionGroup.ForeColor = System.Drawing.Color.Black
        Me.FluidSelectionGroup.Location = New System.Drawing.Point(251, 6)
        Me.FluidSelectionGroup.Name = "FluidSelectionGroup"
        Me.FluidSelectionGroup.Size = New System.Drawing.Size(323, 82)
        Me.FluidSelectionGroup.TabIndex = 232
        Me.FluidSelectionGroup.TabStop = False
        Me.FluidSelectionGroup.Text = "Fluid Selection"
        Me.FluidSelectionGroup.UseCompatibleTextRendering = True
        '
        'IndoorLoopPanel
        '
        Me.IndoorLoopPanel.Controls.Add(Me.IndoorFluidTypeDropBox)
        Me.IndoorLoopPanel.Controls.Add(Me.IndoorLoopLabel)
        Me.IndoorLoopPanel.Controls.Add(Me.IndoorFluidMixDropBox)
        Me.IndoorLoopPanel.Location = New System.Drawing.Point(202, 8)
        Me.IndoorLoopPanel.Name = "IndoorLoopPanel"
        Me.IndoorLoopPanel.Size = New System.Drawing.Size(118, 72)
        Me.IndoorLoopPanel.TabIndex = 387
        '
        'IndoorFluidTypeDropBox
        '
        Me.IndoorFluidTypeDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IndoorFluidTypeDropBox.FormattingEnabled = True
        Me.IndoorFluidTypeDropBox.Items.AddRange(New Object() {"Water", "Propylene Glycol", "Ethylene Glycol", "Methanol", "Ethanol", "Air (Outdoor)", "Air (Indoor)"})
        Me.IndoorFluidTypeDropBox.Location = New System.Drawing.Point(3, 19)
        Me.IndoorFluidTypeDropBox.Name = "IndoorFluidTypeDropBox"
        Me.IndoorFluidTypeDropBox.Size = New System.Drawing.Size(110, 21)
        Me.IndoorFluidTypeDropBox.TabIndex = 219
        '
        'IndoorLoopLabel
        '
        Me.IndoorLoopLabel.AutoSize = True
        Me.IndoorLoopLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorLoopLabel.Location = New System.Drawing.Point(11, 3)
        Me.IndoorLoopLabel.Name = "IndoorLoopLabel"
        Me.IndoorLoopLabel.Size = New System.Drawing.Size(93, 13)
        Me.IndoorLoopLabel.TabIndex = 222
        Me.IndoorLoopLabel.Text = "INDOOR LOOP"
        Me.IndoorLoopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IndoorFluidMixDropBox
        '
        Me.IndoorFluidMixDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IndoorFluidMixDropBox.FormattingEnabled = True
        Me.IndoorFluidMixDropBox.Items.AddRange(New Object() {"0%", "5%", "10%", "15%", "20%", "25%", "30%", "35%", "40%", "45%", "50%", "55%", "60%"})
        Me.IndoorFluidMixDropBox.Location = New System.Drawing.Point(3, 46)
        Me.IndoorFluidMixDropBox.Name = "IndoorFluidMixDropBox"
        Me.IndoorFluidMixDropBox.Size = New System.Drawing.Size(110, 21)
        Me.IndoorFluidMixDropBox.TabIndex = 221
        '
        'OutdoorLoopPanel
        '
        Me.OutdoorLoopPanel.Controls.Add(Me.OutdoorFluidTypeDropBox)
        Me.OutdoorLoopPanel.Controls.Add(Me.OutdoorLoopLabel)
        Me.OutdoorLoopPanel.Controls.Add(Me.OutdoorFluidMixDropBox)
        Me.OutdoorLoopPanel.Location = New System.Drawing.Point(78, 8)
        Me.OutdoorLoopPanel.Name = "OutdoorLoopPanel"
        Me.OutdoorLoopPanel.Size = New System.Drawing.Size(118, 72)
        Me.OutdoorLoopPanel.TabIndex = 386
        '
        'OutdoorFluidTypeDropBox
        '
        Me.OutdoorFluidTypeDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutdoorFluidTypeDropBox.FormattingEnabled = True
        Me.OutdoorFluidTypeDropBox.Items.AddRange(New Object() {"Water", "Propylene Glycol", "Ethylene Glycol", "Methanol", "Ethanol", "Air (Outdoor)", "Air (Indoor)"})
        Me.OutdoorFluidTypeDropBox.Location = New System.Drawing.Point(3, 19)
        Me.OutdoorFluidTypeDropBox.Name = "OutdoorFluidTypeDropBox"
        Me.OutdoorFluidTypeDropBox.Size = New System.Drawing.Size(110, 21)
        Me.OutdoorFluidTypeDropBox.TabIndex = 194
        '
        'OutdoorLoopLabel
        '
        Me.OutdoorLoopLabel.AutoSize = True
        Me.OutdoorLoopLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorLoopLabel.Location = New System.Drawing.Point(5, 3)
        Me.OutdoorLoopLabel.Name = "OutdoorLoopLabel"
        Me.OutdoorLoopLabel.Size = New System.Drawing.Size(106, 13)
        Me.OutdoorLoopLabel.TabIndex = 194
        Me.OutdoorLoopLabel.Text = "OUTDOOR LOOP"
        Me.OutdoorLoopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutdoorFluidMixDropBox
        '
        Me.OutdoorFluidMixDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutdoorFluidMixDropBox.FormattingEnabled = True
        Me.OutdoorFluidMixDropBox.Items.AddRange(New Object() {"0%", "5%", "10%", "15%", "20%", "25%", "30%", "35%"})
        Me.OutdoorFluidMixDropBox.Location = New System.Drawing.Point(3, 46)
        Me.OutdoorFluidMixDropBox.Name = "OutdoorFluidMixDropBox"
        Me.OutdoorFluidMixDropBox.Size = New System.Drawing.Size(110, 21)
        Me.OutdoorFluidMixDropBox.TabIndex = 220
        '
        'FluidTypeLabel
        '
        Me.FluidTypeLabel.AutoSize = True
        Me.FluidTypeLabel.Location = New System.Drawing.Point(21, 30)
        Me.FluidTypeLabel.Name = "FluidTypeLabel"
        Me.FluidTypeLabel.Size = New System.Drawing.Size(56, 13)
        Me.FluidTypeLabel.TabIndex = 223
        Me.FluidTypeLabel.Text = "Fluid Type"
        '
        'FluidMixtureLabel
        '
        Me.FluidMixtureLabel.AutoSize = True
        Me.FluidMixtureLabel.Location = New System.Drawing.Point(11, 58)
        Me.FluidMixtureLabel.Name = "FluidMixtureLabel"
        Me.FluidMixtureLabel.Size = New System.Drawing.Size(66, 13)
        Me.FluidMixtureLabel.TabIndex = 224
        Me.FluidMixtureLabel.Text = "Fluid Mixture"
        '
        'ConfigurationTabs
        '
        Me.ConfigurationTabs.Controls.Add(Me.SystemConfigurationTab)
        Me.ConfigurationTabs.Controls.Add(Me.AlarmsDelaysTab)
        Me.ConfigurationTabs.Controls.Add(Me.MODBUS_Tab)
        Me.ConfigurationTabs.Location = New System.Drawing.Point(6, 54)
        Me.ConfigurationTabs.Name = "ConfigurationTabs"
        Me.ConfigurationTabs.SelectedIndex = 0
        Me.ConfigurationTabs.Size = New System.Drawing.Size(590, 628)
        Me.ConfigurationTabs.TabIndex = 600
        Me.ConfigurationTabs.TabStop = False
        Me.ConfigurationTabs.Tag = ""
        '
        'MODBUS_Tab
        '
        Me.MODBUS_Tab.BackColor = System.Drawing.SystemColors.Control
        Me.MODBUS_Tab.Controls.Add(Me.DetectorConfigText)
        Me.MODBUS_Tab.Controls.Add(Me.ODFLowConfigText)
        Me.MODBUS_Tab.Controls.Add(Me.BAPISTAT4ConfigButton)
        Me.MODBUS_Tab.Controls.Add(Me.IDFLowConfigText)
        Me.MODBUS_Tab.Controls.Add(Me.R454bDetectorConfigButton)
        Me.MODBUS_Tab.Controls.Add(Me.IDflowmeterConfigButton)
        Me.MODBUS_Tab.Controls.Add(Me.ODflowmeterConfigButton)
        Me.MODBUS_Tab.Controls.Add(Me.Label2)
        Me.MODBUS_Tab.Controls.Add(Me.GroupBox1)
        Me.MODBUS_Tab.ForeColor = System.Drawing.Color.Purple
        Me.MODBUS_Tab.Location = New System.Drawing.Point(4, 22)
        Me.MODBUS_Tab.Name = "MODBUS_Tab"
        Me.MODBUS_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.MODBUS_Tab.Size = New System.Drawing.Size(582, 602)
        Me.MODBUS_Tab.TabIndex = 2
        Me.MODBUS_Tab.Text = "MODBUS"
        '
        'DetectorConfigText
        '
        Me.DetectorConfigText.AutoSize = True
        Me.DetectorConfigText.Location = New System.Drawing.Point(305, 182)
        Me.DetectorConfigText.Name = "DetectorConfigText"
        Me.DetectorConfigText.Size = New System.Drawing.Size(38, 13)
        Me.DetectorConfigText.TabIndex = 290
        Me.DetectorConfigText.Text = "Ready"
        Me.DetectorConfigText.Visible = False
        '
        'ODFLowConfigText
        '
        Me.ODFLowConfigText.AutoSize = True
        Me.ODFLowConfigText.Location = New System.Drawing.Point(305, 134)
        Me.ODFLowConfigText.Name = "ODFLowConfigText"
        Me.ODFLowConfigText.Size = New System.Drawing.Size(38, 13)
        Me.ODFLowConfigText.TabIndex = 289
        Me.ODFLowConfigText.Text = "Ready"
        Me.ODFLowConfigText.Visible = False
        '
        'BAPISTAT4ConfigButton
        '
        Me.BAPISTAT4ConfigButton.Location = New System.Drawing.Point(172, 34)
        Me.BAPISTAT4ConfigButton.Name = "BAPISTAT4ConfigButton"
        Me.BAPISTAT4ConfigButton.Size = New System.Drawing.Size(127, 21)
        Me.BAPISTAT4ConfigButton.TabIndex = 288
        Me.BAPISTAT4ConfigButton.Text = "Configure NEW Device"
        Me.BAPISTAT4ConfigButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BAPISTAT4ConfigButton.UseVisualStyleBackColor = True
        '
        'IDFLowConfigText
        '
        Me.IDFLowConfigText.AutoSize = True
        Me.IDFLowConfigText.Location = New System.Drawing.Point(305, 159)
        Me.IDFLowConfigText.Name = "IDFLowConfigText"
        Me.IDFLowConfigText.Size = New System.Drawing.Size(38, 13)
        Me.IDFLowConfigText.TabIndex = 287
        Me.IDFLowConfigText.Text = "Ready"
        Me.IDFLowConfigText.Visible = False
        '
        'R454bDetectorConfigButton
        '
        Me.R454bDetectorConfigButton.Location = New System.Drawing.Point(172, 178)
        Me.R454bDetectorConfigButton.Name = "R454bDetectorConfigButton"
        Me.R454bDetectorConfigButton.Size = New System.Drawing.Size(127, 21)
        Me.R454bDetectorConfigButton.TabIndex = 286
        Me.R454bDetectorConfigButton.Text = "Configure NEW Device"
        Me.R454bDetectorConfigButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.R454bDetectorConfigButton.UseVisualStyleBackColor = True
        '
        'IDflowmeterConfigButton
        '
        Me.IDflowmeterConfigButton.Location = New System.Drawing.Point(172, 155)
        Me.IDflowmeterConfigButton.Name = "IDflowmeterConfigButton"
        Me.IDflowmeterConfigButton.Size = New System.Drawing.Size(127, 21)
        Me.IDflowmeterConfigButton.TabIndex = 285
        Me.IDflowmeterConfigButton.Text = "Configure NEW Device"
        Me.IDflowmeterConfigButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IDflowmeterConfigButton.UseVisualStyleBackColor = True
        '
        'ODflowmeterConfigButton
        '
        Me.ODflowmeterConfigButton.Location = New System.Drawing.Point(172, 130)
        Me.ODflowmeterConfigButton.Name = "ODflowmeterConfigButton"
        Me.ODflowmeterConfigButton.Size = New System.Drawing.Size(127, 21)
        Me.ODflowmeterConfigButton.TabIndex = 284
        Me.ODflowmeterConfigButton.Text = "Configure NEW Device"
        Me.ODflowmeterConfigButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ODflowmeterConfigButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 281
        Me.Label2.Text = "Enabled"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.R454bDetectorEnableButton)
        Me.GroupBox1.Controls.Add(Me.LedR454bDetectorEnabled)
        Me.GroupBox1.Controls.Add(Me.P2057DisplayEnableButton)
        Me.GroupBox1.Controls.Add(Me.LedP2057DisplayEnabled)
        Me.GroupBox1.Controls.Add(Me.RemoteEEVEnableButton)
        Me.GroupBox1.Controls.Add(Me.LedRemoteEEV_Enabled)
        Me.GroupBox1.Controls.Add(Me.ODflowmeterEnableButton)
        Me.GroupBox1.Controls.Add(Me.IDflowmeterEnableButton)
        Me.GroupBox1.Controls.Add(Me.LedIDflowmeter_Enabled)
        Me.GroupBox1.Controls.Add(Me.LedODflowmeter_Enabled)
        Me.GroupBox1.Controls.Add(Me.BAPISTAT4EnableButton)
        Me.GroupBox1.Controls.Add(Me.LedBAPISTAT_Enabled)
        Me.GroupBox1.Controls.Add(Me.WattnodeEnableButton)
        Me.GroupBox1.Controls.Add(Me.LocalEEVEnableButton)
        Me.GroupBox1.Controls.Add(Me.LedLocalEEV_Enabled)
        Me.GroupBox1.Controls.Add(Me.LedWattnode_Enabled)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Purple
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 227)
        Me.GroupBox1.TabIndex = 280
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slave List"
        '
        'R454bDetectorEnableButton
        '
        Me.R454bDetectorEnableButton.Location = New System.Drawing.Point(6, 172)
        Me.R454bDetectorEnableButton.Name = "R454bDetectorEnableButton"
        Me.R454bDetectorEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.R454bDetectorEnableButton.TabIndex = 286
        Me.R454bDetectorEnableButton.Text = "R454b Leak Detector"
        Me.R454bDetectorEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.R454bDetectorEnableButton.UseVisualStyleBackColor = True
        '
        'LedR454bDetectorEnabled
        '
        Me.LedR454bDetectorEnabled.Image = My.Resources.green_16
        Me.LedR454bDetectorEnabled.Location = New System.Drawing.Point(132, 174)
        Me.LedR454bDetectorEnabled.Name = "LedR454bDetectorEnabled"
        Me.LedR454bDetectorEnabled.Size = New System.Drawing.Size(18, 18)
        Me.LedR454bDetectorEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedR454bDetectorEnabled.TabIndex = 284
        Me.LedR454bDetectorEnabled.TabStop = False
        '
        'P2057DisplayEnableButton
        '
        Me.P2057DisplayEnableButton.Location = New System.Drawing.Point(6, 196)
        Me.P2057DisplayEnableButton.Name = "P2057DisplayEnableButton"
        Me.P2057DisplayEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.P2057DisplayEnableButton.TabIndex = 287
        Me.P2057DisplayEnableButton.Text = "P2057 Display Board"
        Me.P2057DisplayEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.P2057DisplayEnableButton.UseVisualStyleBackColor = True
        '
        'LedP2057DisplayEnabled
        '
        Me.LedP2057DisplayEnabled.Image = My.Resources.green_16
        Me.LedP2057DisplayEnabled.Location = New System.Drawing.Point(132, 198)
        Me.LedP2057DisplayEnabled.Name = "LedP2057DisplayEnabled"
        Me.LedP2057DisplayEnabled.Size = New System.Drawing.Size(18, 18)
        Me.LedP2057DisplayEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedP2057DisplayEnabled.TabIndex = 285
        Me.LedP2057DisplayEnabled.TabStop = False
        '
        'RemoteEEVEnableButton
        '
        Me.RemoteEEVEnableButton.Location = New System.Drawing.Point(6, 100)
        Me.RemoteEEVEnableButton.Name = "RemoteEEVEnableButton"
        Me.RemoteEEVEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.RemoteEEVEnableButton.TabIndex = 281
        Me.RemoteEEVEnableButton.Text = "Remote EEV Board"
        Me.RemoteEEVEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoteEEVEnableButton.UseVisualStyleBackColor = True
        '
        'LedRemoteEEV_Enabled
        '
        Me.LedRemoteEEV_Enabled.Image = My.Resources.green_16
        Me.LedRemoteEEV_Enabled.Location = New System.Drawing.Point(132, 102)
        Me.LedRemoteEEV_Enabled.Name = "LedRemoteEEV_Enabled"
        Me.LedRemoteEEV_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedRemoteEEV_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedRemoteEEV_Enabled.TabIndex = 278
        Me.LedRemoteEEV_Enabled.TabStop = False
        '
        'ODflowmeterEnableButton
        '
        Me.ODflowmeterEnableButton.Location = New System.Drawing.Point(6, 124)
        Me.ODflowmeterEnableButton.Name = "ODflowmeterEnableButton"
        Me.ODflowmeterEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.ODflowmeterEnableButton.TabIndex = 283
        Me.ODflowmeterEnableButton.Text = "OD Flowmeter"
        Me.ODflowmeterEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ODflowmeterEnableButton.UseVisualStyleBackColor = True
        '
        'IDflowmeterEnableButton
        '
        Me.IDflowmeterEnableButton.Location = New System.Drawing.Point(6, 149)
        Me.IDflowmeterEnableButton.Name = "IDflowmeterEnableButton"
        Me.IDflowmeterEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.IDflowmeterEnableButton.TabIndex = 282
        Me.IDflowmeterEnableButton.Text = "ID Flowmeter"
        Me.IDflowmeterEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IDflowmeterEnableButton.UseVisualStyleBackColor = True
        '
        'LedIDflowmeter_Enabled
        '
        Me.LedIDflowmeter_Enabled.Image = My.Resources.green_16
        Me.LedIDflowmeter_Enabled.Location = New System.Drawing.Point(132, 150)
        Me.LedIDflowmeter_Enabled.Name = "LedIDflowmeter_Enabled"
        Me.LedIDflowmeter_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedIDflowmeter_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedIDflowmeter_Enabled.TabIndex = 279
        Me.LedIDflowmeter_Enabled.TabStop = False
        '
        'LedODflowmeter_Enabled
        '
        Me.LedODflowmeter_Enabled.Image = My.Resources.green_16
        Me.LedODflowmeter_Enabled.Location = New System.Drawing.Point(132, 126)
        Me.LedODflowmeter_Enabled.Name = "LedODflowmeter_Enabled"
        Me.LedODflowmeter_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedODflowmeter_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedODflowmeter_Enabled.TabIndex = 280
        Me.LedODflowmeter_Enabled.TabStop = False
        '
        'BAPISTAT4EnableButton
        '
        Me.BAPISTAT4EnableButton.Location = New System.Drawing.Point(6, 28)
        Me.BAPISTAT4EnableButton.Name = "BAPISTAT4EnableButton"
        Me.BAPISTAT4EnableButton.Size = New System.Drawing.Size(118, 21)
        Me.BAPISTAT4EnableButton.TabIndex = 269
        Me.BAPISTAT4EnableButton.Text = "BAPISTAT4"
        Me.BAPISTAT4EnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BAPISTAT4EnableButton.UseVisualStyleBackColor = True
        '
        'LedBAPISTAT_Enabled
        '
        Me.LedBAPISTAT_Enabled.Image = My.Resources.green_16
        Me.LedBAPISTAT_Enabled.Location = New System.Drawing.Point(132, 30)
        Me.LedBAPISTAT_Enabled.Name = "LedBAPISTAT_Enabled"
        Me.LedBAPISTAT_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedBAPISTAT_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedBAPISTAT_Enabled.TabIndex = 233
        Me.LedBAPISTAT_Enabled.TabStop = False
        '
        'WattnodeEnableButton
        '
        Me.WattnodeEnableButton.Location = New System.Drawing.Point(6, 52)
        Me.WattnodeEnableButton.Name = "WattnodeEnableButton"
        Me.WattnodeEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.WattnodeEnableButton.TabIndex = 277
        Me.WattnodeEnableButton.Text = "Wattnode"
        Me.WattnodeEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WattnodeEnableButton.UseVisualStyleBackColor = True
        '
        'LocalEEVEnableButton
        '
        Me.LocalEEVEnableButton.Location = New System.Drawing.Point(6, 76)
        Me.LocalEEVEnableButton.Name = "LocalEEVEnableButton"
        Me.LocalEEVEnableButton.Size = New System.Drawing.Size(118, 21)
        Me.LocalEEVEnableButton.TabIndex = 275
        Me.LocalEEVEnableButton.Text = "Local EEV Board"
        Me.LocalEEVEnableButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LocalEEVEnableButton.UseVisualStyleBackColor = True
        '
        'LedLocalEEV_Enabled
        '
        Me.LedLocalEEV_Enabled.Image = My.Resources.green_16
        Me.LedLocalEEV_Enabled.Location = New System.Drawing.Point(132, 78)
        Me.LedLocalEEV_Enabled.Name = "LedLocalEEV_Enabled"
        Me.LedLocalEEV_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedLocalEEV_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedLocalEEV_Enabled.TabIndex = 248
        Me.LedLocalEEV_Enabled.TabStop = False
        '
        'LedWattnode_Enabled
        '
        Me.LedWattnode_Enabled.Image = My.Resources.green_16
        Me.LedWattnode_Enabled.Location = New System.Drawing.Point(132, 54)
        Me.LedWattnode_Enabled.Name = "LedWattnode_Enabled"
        Me.LedWattnode_Enabled.Size = New System.Drawing.Size(18, 18)
        Me.LedWattnode_Enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedWattnode_Enabled.TabIndex = 251
        Me.LedWattnode_Enabled.TabStop = False
        '
        'FirmwareUpdateButton
        '
        Me.FirmwareUpdateButton.BackColor = System.Drawing.Color.DarkMagenta
        Me.FirmwareUpdateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareUpdateButton.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.FirmwareUpdateButton.Location = New System.Drawing.Point(210, 3)
        Me.FirmwareUpdateButton.Name = "FirmwareUpdateButton"
        Me.FirmwareUpdateButton.Size = New System.Drawing.Size(171, 25)
        Me.FirmwareUpdateButton.TabIndex = 387
        Me.FirmwareUpdateButton.TabStop = False
        Me.FirmwareUpdateButton.Text = "UPDATE FIRMWARE"
        Me.FirmwareUpdateButton.UseVisualStyleBackColor = False
        '
        'FirmwareUpdateTimer
        '
        Me.FirmwareUpdateTimer.Interval = 2000
        '
        'DisconnectTimer
        '
        Me.DisconnectTimer.Interval = 4000
        '
        'PORTimer
        '
        Me.PORTimer.Interval = 25000
        '
        'PORDisconnectTimer
        '
        Me.PORDisconnectTimer.Interval = 4000
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'SendPORTimer
        '
        Me.SendPORTimer.Interval = 5000
        '
        'SendFirmwareUpdateTimer
        '
        Me.SendFirmwareUpdateTimer.Interval = 2000
        '
        'SplitParamTimer
        '
        Me.SplitParamTimer.Interval = 2000
        '
        'YelOn16
        '
        Me.YelOn16.Image = My.Resources.yellow_16_on
        Me.YelOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn16.Location = New System.Drawing.Point(392, 32)
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Size = New System.Drawing.Size(18, 18)
        Me.YelOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn16.TabIndex = 388
        Me.YelOn16.TabStop = False
        Me.YelOn16.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.blue_16_on
        Me.PictureBox1.Location = New System.Drawing.Point(387, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 389
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Ser_YY
        '
        Me.Ser_YY.BackColor = System.Drawing.Color.White
        Me.Ser_YY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ser_YY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Ser_YY.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Ser_YY.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ser_YY.Location = New System.Drawing.Point(160, 4)
        Me.Ser_YY.Name = "Ser_YY"
        Me.Ser_YY.Size = New System.Drawing.Size(22, 13)
        Me.Ser_YY.TabIndex = 802
        Me.Ser_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ser_YY.WordWrap = False
        '
        'Ser_MM
        '
        Me.Ser_MM.BackColor = System.Drawing.Color.White
        Me.Ser_MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ser_MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Ser_MM.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Ser_MM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ser_MM.Location = New System.Drawing.Point(124, 4)
        Me.Ser_MM.Name = "Ser_MM"
        Me.Ser_MM.Size = New System.Drawing.Size(22, 13)
        Me.Ser_MM.TabIndex = 801
        Me.Ser_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ser_MM.WordWrap = False
        '
        'Ser_Num
        '
        Me.Ser_Num.BackColor = System.Drawing.Color.White
        Me.Ser_Num.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ser_Num.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Ser_Num.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Ser_Num.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ser_Num.Location = New System.Drawing.Point(69, 4)
        Me.Ser_Num.Name = "Ser_Num"
        Me.Ser_Num.Size = New System.Drawing.Size(40, 13)
        Me.Ser_Num.TabIndex = 800
        Me.Ser_Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ser_Num.WordWrap = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label11.Location = New System.Drawing.Point(146, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 18)
        Me.Label11.TabIndex = 604
        Me.Label11.Text = "-"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label3.Location = New System.Drawing.Point(110, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 18)
        Me.Label3.TabIndex = 603
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 18)
        Me.Label1.TabIndex = 602
        Me.Label1.Text = "Serial #:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FirmwareVersion
        '
        Me.FirmwareVersion.BackColor = System.Drawing.SystemColors.Control
        Me.FirmwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareVersion.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.FirmwareVersion.Location = New System.Drawing.Point(6, 20)
        Me.FirmwareVersion.Name = "FirmwareVersion"
        Me.FirmwareVersion.Size = New System.Drawing.Size(137, 14)
        Me.FirmwareVersion.TabIndex = 601
        Me.FirmwareVersion.Text = "Firmware V"
        Me.FirmwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ODflowmeterConfigTimer
        '
        Me.ODflowmeterConfigTimer.Interval = 3000
        '
        'IDflowmeterConfigTimer
        '
        Me.IDflowmeterConfigTimer.Interval = 3000
        '
        'R454bDetectorConfigTimer
        '
        Me.R454bDetectorConfigTimer.Interval = 3000
        '
        'HP_ID
        '
        Me.HP_ID.BackColor = System.Drawing.SystemColors.Control
        Me.HP_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HP_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HP_ID.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.HP_ID.Location = New System.Drawing.Point(148, 35)
        Me.HP_ID.Multiline = True
        Me.HP_ID.Name = "HP_ID"
        Me.HP_ID.Size = New System.Drawing.Size(50, 18)
        Me.HP_ID.TabIndex = 803
        Me.HP_ID.TabStop = False
        Me.HP_ID.Text = "HP-1"
        '
        'frmConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 687)
        Me.Controls.Add(Me.HP_ID)
        Me.Controls.Add(Me.ParametersLED)
        Me.Controls.Add(Me.Ser_YY)
        Me.Controls.Add(Me.Ser_MM)
        Me.Controls.Add(Me.Ser_Num)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.YelOn16)
        Me.Controls.Add(Me.FirmwareUpdateButton)
        Me.Controls.Add(Me.Stage2EnableChkBox)
        Me.Controls.Add(Me.Stage1EnableChkBox)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.PORButton)
        Me.Controls.Add(Me.ConfigurationTabs)
        Me.Controls.Add(Me.FirmwareVersion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmConfiguration"
        Me.Text = "Configuration Page"
        CType(Me.ParametersLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlarmsDelaysTab.ResumeLayout(False)
        Me.AlarmsDelaysTab.PerformLayout()
        CType(Me.WV_Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WVOnLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DelaysGroup.ResumeLayout(False)
        Me.DelaysGroup.PerformLayout()
        Me.CSGroup.ResumeLayout(False)
        Me.CSGroup.PerformLayout()
        CType(Me.CSMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CS_SCDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeatCoolDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PMGroup.ResumeLayout(False)
        Me.PMGroup.PerformLayout()
        CType(Me.PMMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PM_SCDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMGroup.ResumeLayout(False)
        Me.CMGroup.PerformLayout()
        CType(Me.CM_SCDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HighPressureGroup.ResumeLayout(False)
        Me.HighPressureGroup.PerformLayout()
        CType(Me.HPS_SCDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPS_SCDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPSCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPSMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IDFLOGroup.ResumeLayout(False)
        Me.IDFLOGroup.PerformLayout()
        CType(Me.IDFLO_SCDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDFLOMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDFLOCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDFLOIgnoreOnStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ODFLOGroup.ResumeLayout(False)
        Me.ODFLOGroup.PerformLayout()
        CType(Me.ODFLO_SCDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ODFLOCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ODFLOMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ODFLOIgnoreOnStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LowPressureGroup.ResumeLayout(False)
        Me.LowPressureGroup.PerformLayout()
        CType(Me.LPS_SCDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS_SCDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPSCountReduceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPSIgnoreOnStartCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPSIgnoreOnStartHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPSMaxCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCycleDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemConfigurationTab.ResumeLayout(False)
        Me.SystemConfigurationTab.PerformLayout()
        Me.BACNetGroup.ResumeLayout(False)
        Me.BACNetGroup.PerformLayout()
        Me.ModelConfigurationGroup.ResumeLayout(False)
        Me.ModelConfigurationGroup.PerformLayout()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PressureCutoutsGroup.ResumeLayout(False)
        Me.PressureCutoutsGroup.PerformLayout()
        CType(Me.DischargeControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlarmControlsGroup.ResumeLayout(False)
        Me.AlarmControlsGroup.PerformLayout()
        CType(Me.LedI_OUT_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedI_IN_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedO_OUT_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedO_IN_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedODFLO_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedIDFLO_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S2AlarmsGroup.ResumeLayout(False)
        CType(Me.LedDT2_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedCM2_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedC2Status_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedPM2_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S1AlarmsGroup.ResumeLayout(False)
        CType(Me.LedDT1_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedPM1_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedCM1_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedC1Status_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JumperConfigurationGroup.ResumeLayout(False)
        Me.JumperConfigurationGroup.PerformLayout()
        Me.FluidSelectionGroup.ResumeLayout(False)
        Me.FluidSelectionGroup.PerformLayout()
        Me.IndoorLoopPanel.ResumeLayout(False)
        Me.IndoorLoopPanel.PerformLayout()
        Me.OutdoorLoopPanel.ResumeLayout(False)
        Me.OutdoorLoopPanel.PerformLayout()
        Me.ConfigurationTabs.ResumeLayout(False)
        Me.MODBUS_Tab.ResumeLayout(False)
        Me.MODBUS_Tab.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LedR454bDetectorEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedP2057DisplayEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRemoteEEV_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedIDflowmeter_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedODflowmeter_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedBAPISTAT_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedLocalEEV_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedWattnode_Enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents AuxDelaysGroup As GroupBox
    Friend WithEvents PORButton As Button
    Friend WithEvents Label44 As Label
    Friend WithEvents Stage2EnableChkBox As CheckBox
    Friend WithEvents Stage1EnableChkBox As CheckBox
    Friend WithEvents ParametersLED As PictureBox
    Private WithEvents DelaySendReadParametersTimer As Timer
    Friend WithEvents AlarmsDelaysTab As TabPage
    Friend WithEvents CMDLabel As Label
    Private WithEvents CMDS As Label
    Friend WithEvents WV_DelayLabel As Label
    Friend WithEvents WVSecsLabel As Label
    Friend WithEvents WV_Delay As NumericUpDown
    Friend WithEvents DebugLabel As Label
    Friend WithEvents WVOnLabel As Label
    Private WithEvents WVOnLED As PictureBox
    Friend WithEvents TailLabel As Label
    Private WithEvents Tail As Label
    Private WithEvents WV_OverrideButton As Button
    Friend WithEvents DelaysGroup As GroupBox
    Friend WithEvents CSGroup As GroupBox
    Friend WithEvents Label41 As Label
    Private WithEvents CSMaxCount As NumericUpDown
    Private WithEvents CSCountReduceTime As NumericUpDown
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Private WithEvents CS_SCDelay As NumericUpDown
    Friend WithEvents Label50 As Label
    Friend WithEvents Label35 As Label
    Private WithEvents HeatCoolDelay As NumericUpDown
    Friend WithEvents Label40 As Label
    Friend WithEvents PMGroup As GroupBox
    Friend WithEvents Label45 As Label
    Private WithEvents PMMaxCount As NumericUpDown
    Private WithEvents PMCountReduceTime As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Private WithEvents PM_SCDelay As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents CMGroup As GroupBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Private WithEvents CM_SCDelay As NumericUpDown
    Friend WithEvents CMDelayUnits As Label
    Private WithEvents CMMaxCount As NumericUpDown
    Friend WithEvents Label8 As Label
    Private WithEvents CMCountReduceTime As NumericUpDown
    Friend WithEvents HighPressureGroup As GroupBox
    Private WithEvents HPS_SCDelayCool As NumericUpDown
    Friend WithEvents Label28 As Label
    Private WithEvents HPS_SCDelayHeat As NumericUpDown
    Friend WithEvents Label27 As Label
    Private WithEvents HPSCountReduceTime As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label53 As Label
    Private WithEvents HPSMaxCount As NumericUpDown
    Friend WithEvents IDFLOGroup As GroupBox
    Friend WithEvents Label19 As Label
    Private WithEvents IDFLO_SCDelay As NumericUpDown
    Friend WithEvents IDFLODelayUnits As Label
    Private WithEvents IDFLOMaxCount As NumericUpDown
    Private WithEvents IDFLOCountReduceTime As NumericUpDown
    Private WithEvents IDFLOIgnoreOnStart As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents IDFLOIgnoreOnStartSecsLabel As Label
    Private WithEvents ODFLOGroup As GroupBox
    Friend WithEvents Label9 As Label
    Private WithEvents ODFLO_SCDelay As NumericUpDown
    Private WithEvents ODFLOCountReduceTime As NumericUpDown
    Friend WithEvents Label54 As Label
    Friend WithEvents ODFLODelayUnits As Label
    Private WithEvents ODFLOMaxCount As NumericUpDown
    Friend WithEvents ODFLOIgnoreOnStartSecsLabel As Label
    Private WithEvents ODFLOIgnoreOnStart As NumericUpDown
    Friend WithEvents LowPressureGroup As GroupBox
    Private WithEvents LPS_SCDelayCool As NumericUpDown
    Friend WithEvents Label31 As Label
    Private WithEvents LPS_SCDelayHeat As NumericUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Private WithEvents LPSCountReduceTime As NumericUpDown
    Friend WithEvents Label51 As Label
    Private WithEvents LPSIgnoreOnStartCool As NumericUpDown
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Private WithEvents LPSIgnoreOnStartHeat As NumericUpDown
    Private WithEvents LPSMaxCount As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label32 As Label
    Private WithEvents ShortCycleDelay As NumericUpDown
    Friend WithEvents SC_DebugLabel As Label
    Friend WithEvents SystemConfigurationTab As TabPage
    Friend WithEvents BuildingLoopLabel As Label
    Private WithEvents BuildingLoopDropBox As ComboBox
    Friend WithEvents BACNetGroup As GroupBox
    Friend WithEvents Label42 As Label
    Private WithEvents BACNetMaxInfoFramesDropBox As ComboBox
    Friend WithEvents MaxInfoLabel As Label
    Public WithEvents InstanceNo As TextBox
    Public WithEvents MACAddress As TextBox
    Private WithEvents BACNetBaudrateDropBox As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents BaudrateLabel As Label
    Friend WithEvents ModelConfigurationGroup As GroupBox
    Private WithEvents ModelFunctionDropBox As ComboBox
    Friend WithEvents EEVStepRangeLabel As Label
    Friend WithEvents ModelFunctionLabel As Label
    Friend WithEvents NumberOfStagesLabel As Label
    Private WithEvents EEVStepsDropBox As ComboBox
    Private WithEvents NumberOfStagesDropBox As ComboBox
    Friend WithEvents ModelSizeLabel As Label
    Friend WithEvents RefrigerantTypeLabel As Label
    Private WithEvents RefrigerantTypeDropBox As ComboBox
    Private WithEvents ModelSizeDropBox As ComboBox
    Friend WithEvents ModelSeriesLabel As Label
    Private WithEvents GrnOff16 As PictureBox
    Friend WithEvents ModelSeriesDropBox As ComboBox
    Private WithEvents GrnOn16 As PictureBox
    Private WithEvents BlueOff16 As PictureBox
    Private WithEvents RedOn16 As PictureBox
    Private WithEvents BlueOn16 As PictureBox
    Private WithEvents RedOff16 As PictureBox
    Friend WithEvents PressureCutoutsGroup As GroupBox
    Friend WithEvents TempLimitsLabel As Label
    Friend WithEvents O_OUT_MinLabel As Label
    Private WithEvents O_OUT_Max As Label
    Friend WithEvents O_OUT_MaxLabel As Label
    Private WithEvents O_OUT_Min As Label
    Friend WithEvents OutdoorPortLabel As Label
    Friend WithEvents OutdoorUnitsLabel As Label
    Friend WithEvents I_OUT_MinLabel As Label
    Private WithEvents I_OUT_Max As Label
    Friend WithEvents I_OUT_MaxLabel As Label
    Private WithEvents I_OUT_Min As Label
    Friend WithEvents IndoorPortLabel As Label
    Friend WithEvents IndoorUnitsLabel As Label
    Friend WithEvents UnitsLabel2 As Label
    Public WithEvents DischargeControl As NumericUpDown
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents LowLabel As Label
    Friend WithEvents DischargeControlLabel As Label
    Friend WithEvents HighLabel As Label
    Friend WithEvents LoopTypeLabel As Label
    Friend WithEvents CoolingLabel As Label
    Friend WithEvents HeatingLabel As Label
    Friend WithEvents LPSCutoutHeat As Label
    Friend WithEvents HPSCutoutHeat As Label
    Friend WithEvents LPSCutoutCool As Label
    Friend WithEvents HPSCutoutCool As Label
    Friend WithEvents LoopType As Label
    Friend WithEvents AlarmControlsGroup As GroupBox
    Private WithEvents LedI_OUT_Enabled As PictureBox
    Private WithEvents LedI_IN_Enabled As PictureBox
    Private WithEvents LedO_OUT_Enabled As PictureBox
    Private WithEvents LedO_IN_Enabled As PictureBox
    Private WithEvents I_OUTEnableButton As Button
    Private WithEvents I_INEnableButton As Button
    Private WithEvents O_OUTEnableButton As Button
    Private WithEvents O_INEnableButton As Button
    Private WithEvents IDFLOEnableButton As Button
    Private WithEvents ODFLOEnableButton As Button
    Private WithEvents LedODFLO_Enabled As PictureBox
    Private WithEvents LedIDFLO_Enabled As PictureBox
    Friend WithEvents S2AlarmsGroup As GroupBox
    Friend WithEvents DT2EnableButton As Button
    Private WithEvents LedDT2_Enabled As PictureBox
    Private WithEvents PM2EnableButton As Button
    Private WithEvents C2StatusEnableButton As Button
    Private WithEvents LedCM2_Enabled As PictureBox
    Private WithEvents LedC2Status_Enabled As PictureBox
    Private WithEvents LedPM2_Enabled As PictureBox
    Private WithEvents CM2EnableButton As Button
    Friend WithEvents S1AlarmsGroup As GroupBox
    Friend WithEvents DT1EnableButton As Button
    Private WithEvents LedDT1_Enabled As PictureBox
    Private WithEvents PM1EnableButton As Button
    Private WithEvents LedPM1_Enabled As PictureBox
    Private WithEvents C1StatusEnableButton As Button
    Private WithEvents CM1EnableButton As Button
    Private WithEvents LedCM1_Enabled As PictureBox
    Private WithEvents LedC1Status_Enabled As PictureBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label17 As Label
    Public WithEvents JumperConfigurationGroup As GroupBox
    Friend WithEvents HYDHighTempLimitLabel As Label
    Private WithEvents HYDHighTempLimitDropBox As ComboBox
    Friend WithEvents IndoorFanMotorLabel As Label
    Private WithEvents IndoorFanMotorDropBox As ComboBox
    Friend WithEvents JumperY2CoolDisabledLabel As Label
    Private WithEvents Y2CoolDisabledDropBox As ComboBox
    Friend WithEvents JumperS2_Auto_A_TFLabel As Label
    Private WithEvents S2_AUTO_A_TFDropBox As ComboBox
    Friend WithEvents OutdoorFanMaxReductionLabel As Label
    Private WithEvents OutdoorFanMaxReductionDropBox As ComboBox
    Friend WithEvents JumperSummer_SetbackLabel As Label
    Private WithEvents SummerSetbackDropBox As ComboBox
    Friend WithEvents JumperPC_Rejection_ModeLabel As Label
    Private WithEvents PC_Rejection_ModeDropBox As ComboBox
    Private WithEvents OutdoorTempSensorDropBox As ComboBox
    Friend WithEvents OutdoorTempSensorLabel As Label
    Private WithEvents HydAuxDefrostDropBox As ComboBox
    Friend WithEvents JumperHydAuxDefrostLabel As Label
    Friend WithEvents ControlSourceHydLabel As Label
    Private WithEvents ControlSourceHydDropBox As ComboBox
    Private WithEvents SetpointMethodDropBox As ComboBox
    Friend WithEvents JumperSetpointProbesLabel As Label
    Private WithEvents HeatPumpChillerDropBox As ComboBox
    Friend WithEvents JumperHeatPumpChillerLabel As Label
    Friend WithEvents JumperNumberOfTanksLabel As Label
    Private WithEvents NumberOfTanksDropBox As ComboBox
    Friend WithEvents ControlSourceAirLabel As Label
    Private WithEvents ControlSourceAirDropBox As ComboBox
    Private WithEvents AirHydPriorityDropBox As ComboBox
    Friend WithEvents JumperAirHydPriorityLabel As Label
    Public WithEvents FluidSelectionGroup As GroupBox
    Friend WithEvents IndoorLoopPanel As Panel
    Private WithEvents IndoorFluidTypeDropBox As ComboBox
    Friend WithEvents IndoorLoopLabel As Label
    Private WithEvents IndoorFluidMixDropBox As ComboBox
    Friend WithEvents OutdoorLoopPanel As Panel
    Private WithEvents OutdoorFluidTypeDropBox As ComboBox
    Friend WithEvents OutdoorLoopLabel As Label
    Private WithEvents OutdoorFluidMixDropBox As ComboBox
    Friend WithEvents FluidTypeLabel As Label
    Friend WithEvents FluidMixtureLabel As Label
    Friend WithEvents ConfigurationTabs As TabControl
    Friend WithEvents MODBUS_Tab As TabPage
    Private WithEvents DetectorConfigText As Label
    Private WithEvents ODFLowConfigText As Label
    Private WithEvents BAPISTAT4ConfigButton As Button
    Private WithEvents IDFLowConfigText As Label
    Private WithEvents R454bDetectorConfigButton As Button
    Private WithEvents IDflowmeterConfigButton As Button
    Private WithEvents ODflowmeterConfigButton As Button
    Private WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Private WithEvents R454bDetectorEnableButton As Button
    Private WithEvents LedR454bDetectorEnabled As PictureBox
    Private WithEvents P2057DisplayEnableButton As Button
    Private WithEvents LedP2057DisplayEnabled As PictureBox
    Private WithEvents RemoteEEVEnableButton As Button
    Private WithEvents LedRemoteEEV_Enabled As PictureBox
    Private WithEvents ODflowmeterEnableButton As Button
    Private WithEvents IDflowmeterEnableButton As Button
    Private WithEvents LedIDflowmeter_Enabled As PictureBox
    Private WithEvents LedODflowmeter_Enabled As PictureBox
    Private WithEvents BAPISTAT4EnableButton As Button
    Private WithEvents LedBAPISTAT_Enabled As PictureBox
    Private WithEvents WattnodeEnableButton As Button
    Private WithEvents LocalEEVEnableButton As Button
    Private WithEvents LedLocalEEV_Enabled As PictureBox
    Private WithEvents LedWattnode_Enabled As PictureBox
    Private WithEvents FirmwareUpdateButton As Button
    Private WithEvents FirmwareUpdateTimer As Timer
    Private WithEvents DisconnectTimer As Timer
    Private WithEvents PORTimer As Timer
    Private WithEvents PORDisconnectTimer As Timer
    Private WithEvents DelayChangeReadParametersTimer As Timer
    Private WithEvents SendPORTimer As Timer
    Private WithEvents SendFirmwareUpdateTimer As Timer
    Private WithEvents SplitParamTimer As Timer
    Private WithEvents YelOn16 As PictureBox
    Private WithEvents PictureBox1 As PictureBox
    Private WithEvents Ser_YY As TextBox
    Private WithEvents Ser_MM As TextBox
    Private WithEvents Ser_Num As TextBox
    Private WithEvents Label11 As Label
    Private WithEvents Label3 As Label
    Private WithEvents Label1 As Label
    Private WithEvents FirmwareVersion As Label
    Private WithEvents ODflowmeterConfigTimer As Timer
    Private WithEvents IDflowmeterConfigTimer As Timer
    Private WithEvents R454bDetectorConfigTimer As Timer
    Friend WithEvents HP_ID As TextBox
End Class
