Partial Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_ComW))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.HPS1 = New System.Windows.Forms.TextBox()
        Me.SuctionLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.LPS1 = New System.Windows.Forms.TextBox()
        Me.LPS2 = New System.Windows.Forms.TextBox()
        Me.HPS2 = New System.Windows.Forms.TextBox()
        Me.S1AlarmIgnoreLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Temperatures1_Group = New System.Windows.Forms.GroupBox()
        Me.CondensingTemp1 = New System.Windows.Forms.Label()
        Me.DisTemp1Label = New System.Windows.Forms.Label()
        Me.DischargeTemp1 = New System.Windows.Forms.Label()
        Me.DT1Label = New System.Windows.Forms.Label()
        Me.APP1Label = New System.Windows.Forms.Label()
        Me.APP1unitLabel = New System.Windows.Forms.Label()
        Me.COND_APP1 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.EVAP_DELTA1 = New System.Windows.Forms.Label()
        Me.WhiteOn16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn24 = New System.Windows.Forms.PictureBox()
        Me.PurpleOn24 = New System.Windows.Forms.PictureBox()
        Me.AmberOff16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn24 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel13 = New System.Windows.Forms.Label()
        Me.WhiteOff24 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP = New System.Windows.Forms.CheckBox()
        Me.SH_Setpoint = New System.Windows.Forms.TextBox()
        Me.VaporLineTemp1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SH1_Value = New System.Windows.Forms.Label()
        Me.EvaporatingTemp1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EEV1_Position_Group = New System.Windows.Forms.GroupBox()
        Me.InServiceMode1LED = New System.Windows.Forms.PictureBox()
        Me.EEV1Led = New System.Windows.Forms.PictureBox()
        Me.Service1Button = New System.Windows.Forms.CheckBox()
        Me.A_EEV1 = New System.Windows.Forms.CheckBox()
        Me.EEV1ManualPosition = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EEV1ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EEV1CurrentPosition = New System.Windows.Forms.Label()
        Me.EEV1CurrentSteps = New System.Windows.Forms.Label()
        Me.Pressures1_Group = New System.Windows.Forms.GroupBox()
        Me.HPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP1 = New System.Windows.Forms.Label()
        Me.LPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP1Label = New System.Windows.Forms.Label()
        Me.CompressionRatio1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.A_LPS1 = New System.Windows.Forms.CheckBox()
        Me.A_HPS1 = New System.Windows.Forms.CheckBox()
        Me.LPS1_Count = New System.Windows.Forms.Label()
        Me.HPS1_Count = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.S2DemandLabel = New System.Windows.Forms.Label()
        Me.S2_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.Compressor1Group = New System.Windows.Forms.GroupBox()
        Me.SC1_OverrideButton = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SC_Timer1Label = New System.Windows.Forms.Label()
        Me.Current1Label = New System.Windows.Forms.Label()
        Me.Current1UnitsLabel = New System.Windows.Forms.Label()
        Me.T_Y1A = New System.Windows.Forms.CheckBox()
        Me.LEDY1A = New System.Windows.Forms.PictureBox()
        Me.S1_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.LedStage1 = New System.Windows.Forms.PictureBox()
        Me.SC_Timer1 = New System.Windows.Forms.Label()
        Me.S1amps = New System.Windows.Forms.Label()
        Me.Stage1Timer = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Compressor2Group = New System.Windows.Forms.GroupBox()
        Me.SC2_OverrideButton = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SC_Timer2Label = New System.Windows.Forms.Label()
        Me.Current2Label = New System.Windows.Forms.Label()
        Me.Current2UnitsLabel = New System.Windows.Forms.Label()
        Me.LedStage2 = New System.Windows.Forms.PictureBox()
        Me.LEDY2A = New System.Windows.Forms.PictureBox()
        Me.T_Y2A = New System.Windows.Forms.CheckBox()
        Me.SC_Timer2 = New System.Windows.Forms.Label()
        Me.S2amps = New System.Windows.Forms.Label()
        Me.Stage2Timer = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DHW1_Group = New System.Windows.Forms.GroupBox()
        Me.LedDHW1_EN = New System.Windows.Forms.PictureBox()
        Me.T_DHW1_EN = New System.Windows.Forms.CheckBox()
        Me.LedDHW1 = New System.Windows.Forms.PictureBox()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve1_Group = New System.Windows.Forms.GroupBox()
        Me.RV1DisabledLED = New System.Windows.Forms.PictureBox()
        Me.LedRV1 = New System.Windows.Forms.PictureBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.T_RV1 = New System.Windows.Forms.CheckBox()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve2_Group = New System.Windows.Forms.GroupBox()
        Me.RV2DisabledLED = New System.Windows.Forms.PictureBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.T_RV2 = New System.Windows.Forms.CheckBox()
        Me.LedRV2 = New System.Windows.Forms.PictureBox()
        Me.DHW2_Group = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LedDHW2_EN = New System.Windows.Forms.PictureBox()
        Me.LedDHW2 = New System.Windows.Forms.PictureBox()
        Me.T_DHW2_EN = New System.Windows.Forms.CheckBox()
        Me.Pressures2_Group = New System.Windows.Forms.GroupBox()
        Me.HPS2_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.LPS2_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP2 = New System.Windows.Forms.Label()
        Me.dP2Label = New System.Windows.Forms.Label()
        Me.CompressionRatio2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.A_HPS2 = New System.Windows.Forms.CheckBox()
        Me.S2AlarmIgnoreLabel = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.Suction2Label = New System.Windows.Forms.Label()
        Me.A_LPS2 = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.LPS2_Count = New System.Windows.Forms.Label()
        Me.HPS2_Count = New System.Windows.Forms.Label()
        Me.Temperatures2_Group = New System.Windows.Forms.GroupBox()
        Me.CondensingTemp2 = New System.Windows.Forms.Label()
        Me.DisTemp2Label = New System.Windows.Forms.Label()
        Me.DischargeTemp2 = New System.Windows.Forms.Label()
        Me.DT2Label = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.COND_APP2 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EVAP_DELTA2 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP2 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.VaporLineTemp2 = New System.Windows.Forms.TextBox()
        Me.SH_SetpointCopy = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.UnitsLabel12 = New System.Windows.Forms.Label()
        Me.UnitsLabel14 = New System.Windows.Forms.Label()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.UnitsLabel11 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.UnitsLabel10 = New System.Windows.Forms.Label()
        Me.SH2_Value = New System.Windows.Forms.Label()
        Me.EvaporatingTemp2 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.EEV2_Position_Group = New System.Windows.Forms.GroupBox()
        Me.InServiceMode2LED = New System.Windows.Forms.PictureBox()
        Me.EEV2Led = New System.Windows.Forms.PictureBox()
        Me.Service2Button = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.A_EEV2 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EEV2ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.EEV2ManualPosition = New System.Windows.Forms.TextBox()
        Me.EEV2CurrentPosition = New System.Windows.Forms.Label()
        Me.EEV2CurrentSteps = New System.Windows.Forms.Label()
        Me.SystemModeGroup = New System.Windows.Forms.GroupBox()
        Me.HP_ID = New System.Windows.Forms.TextBox()
        Me.WV_OverrideButton = New System.Windows.Forms.Button()
        Me.SlashLabel = New System.Windows.Forms.Label()
        Me.CoolLabel = New System.Windows.Forms.Label()
        Me.HeatLabel = New System.Windows.Forms.Label()
        Me.T_O = New System.Windows.Forms.CheckBox()
        Me.OperatingModeLED = New System.Windows.Forms.PictureBox()
        Me.OperatingModeLabel = New System.Windows.Forms.Label()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HydAuxGroup = New System.Windows.Forms.GroupBox()
        Me.T_Y3A = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.HydAuxLed = New System.Windows.Forms.PictureBox()
        Me.SC1TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.SC2TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.OutdoorTempGroup = New System.Windows.Forms.GroupBox()
        Me.OutdoorTempC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OutdoorTempCUnits = New System.Windows.Forms.Label()
        Me.A_OutdoorTemp = New System.Windows.Forms.CheckBox()
        Me.OutdoorTemp = New System.Windows.Forms.TextBox()
        Me.UnitsLabel15 = New System.Windows.Forms.Label()
        Me.OutdoorFanGroup = New System.Windows.Forms.GroupBox()
        Me.CurrentPressure = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.FanPressureSetpoint = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PWM1ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.OutdoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.A_PWM_1 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AuxOnlyTempDropBox = New System.Windows.Forms.ComboBox()
        Me.DefrostGroup = New System.Windows.Forms.GroupBox()
        Me.DisableDefrostLed = New System.Windows.Forms.PictureBox()
        Me.DefrostLed = New System.Windows.Forms.PictureBox()
        Me.AuxOnlyDoneLabel = New System.Windows.Forms.Label()
        Me.DefrostHistoryButton = New System.Windows.Forms.Button()
        Me.ForceDefrostButton = New System.Windows.Forms.Button()
        Me.DefrostTimer = New System.Windows.Forms.Label()
        Me.OverrideDefrostButton = New System.Windows.Forms.Button()
        Me.DefrostStartPressure = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DefrostTimerLabel = New System.Windows.Forms.Label()
        Me.AuxOnlyLabel = New System.Windows.Forms.Label()
        Me.ESX1_Position_Group = New System.Windows.Forms.GroupBox()
        Me.ESX1Setpoint = New System.Windows.Forms.Label()
        Me.ESX1Led = New System.Windows.Forms.PictureBox()
        Me.A_ESX1 = New System.Windows.Forms.CheckBox()
        Me.ESX1ManualPosition = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ESX1ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ESX1CurrentPosition = New System.Windows.Forms.Label()
        Me.ESX1CurrentSteps = New System.Windows.Forms.Label()
        Me.ESX2_Position_Group = New System.Windows.Forms.GroupBox()
        Me.MB_ACTUAL_POS = New System.Windows.Forms.Label()
        Me.ESX2Setpoint = New System.Windows.Forms.Label()
        Me.ESX2Led = New System.Windows.Forms.PictureBox()
        Me.A_ESX2 = New System.Windows.Forms.CheckBox()
        Me.ESX2ManualPosition = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ESX2ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ESX2CurrentPosition = New System.Windows.Forms.Label()
        Me.ESX2CurrentSteps = New System.Windows.Forms.Label()
        Me.ESX3_Position_Group = New System.Windows.Forms.GroupBox()
        Me.ESX3Setpoint = New System.Windows.Forms.Label()
        Me.ESX3Led = New System.Windows.Forms.PictureBox()
        Me.A_ESX3 = New System.Windows.Forms.CheckBox()
        Me.ESX3ManualPosition = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ESX3ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ESX3CurrentPosition = New System.Windows.Forms.Label()
        Me.ESX3CurrentSteps = New System.Windows.Forms.Label()
        Me.ESX4_Position_Group = New System.Windows.Forms.GroupBox()
        Me.ESX4Setpoint = New System.Windows.Forms.Label()
        Me.ESX4Led = New System.Windows.Forms.PictureBox()
        Me.A_ESX4 = New System.Windows.Forms.CheckBox()
        Me.ESX4ManualPosition = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ESX4ManualPositionPCTLabel = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ESX4CurrentPosition = New System.Windows.Forms.Label()
        Me.ESX4CurrentSteps = New System.Windows.Forms.Label()
        Me.SolenoidValve2Group = New System.Windows.Forms.GroupBox()
        Me.SOL2Led = New System.Windows.Forms.PictureBox()
        Me.A_SOL2 = New System.Windows.Forms.CheckBox()
        Me.T_SOL2 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ESX1manTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ESX2manTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ESX3manTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ESX4manTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ModbusGroup = New System.Windows.Forms.GroupBox()
        Me.ModbusCommsLabel = New System.Windows.Forms.Label()
        Me.RemoteEEVBoardLabel = New System.Windows.Forms.Label()
        Me.MODBUS_FaultLED = New System.Windows.Forms.PictureBox()
        Me.LocalEEVBoard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.LocalEEVBoardLabel = New System.Windows.Forms.Label()
        Me.RemoteEEVBoard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LP_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.HP_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.S1ampsTimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.S2ampsTimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.Temperatures1_Group.SuspendLayout()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurpleOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1_Position_Group.SuspendLayout()
        CType(Me.InServiceMode1LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pressures1_Group.SuspendLayout()
        CType(Me.HPS1_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS1_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Compressor1Group.SuspendLayout()
        CType(Me.LEDY1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Compressor2Group.SuspendLayout()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDY2A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DHW1_Group.SuspendLayout()
        CType(Me.LedDHW1_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedDHW1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1Group.SuspendLayout()
        Me.ReversingValve1_Group.SuspendLayout()
        CType(Me.RV1DisabledLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2Group.SuspendLayout()
        Me.ReversingValve2_Group.SuspendLayout()
        CType(Me.RV2DisabledLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DHW2_Group.SuspendLayout()
        CType(Me.LedDHW2_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedDHW2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pressures2_Group.SuspendLayout()
        CType(Me.HPS2_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS2_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Temperatures2_Group.SuspendLayout()
        Me.EEV2_Position_Group.SuspendLayout()
        CType(Me.InServiceMode2LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SystemModeGroup.SuspendLayout()
        CType(Me.OperatingModeLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HydAuxGroup.SuspendLayout()
        CType(Me.HydAuxLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutdoorTempGroup.SuspendLayout()
        Me.OutdoorFanGroup.SuspendLayout()
        Me.DefrostGroup.SuspendLayout()
        CType(Me.DisableDefrostLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefrostLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX1_Position_Group.SuspendLayout()
        CType(Me.ESX1Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX2_Position_Group.SuspendLayout()
        CType(Me.ESX2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX3_Position_Group.SuspendLayout()
        CType(Me.ESX3Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX4_Position_Group.SuspendLayout()
        CType(Me.ESX4Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SolenoidValve2Group.SuspendLayout()
        CType(Me.SOL2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModbusGroup.SuspendLayout()
        CType(Me.MODBUS_FaultLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalEEVBoard_FaultLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoteEEVBoard_FaultLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(3, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 16)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Discharge"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.Location = New System.Drawing.Point(199, 61)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(42, 16)
        Me.UnitsLabel2.TabIndex = 99
        Me.UnitsLabel2.Text = "PSIG"
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.White
        Me.HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1.Location = New System.Drawing.Point(141, 58)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(55, 22)
        Me.HPS1.TabIndex = 97
        Me.HPS1.Text = "0.0"
        Me.HPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SuctionLabel
        '
        Me.SuctionLabel.AutoSize = True
        Me.SuctionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuctionLabel.ForeColor = System.Drawing.Color.Blue
        Me.SuctionLabel.Location = New System.Drawing.Point(20, 25)
        Me.SuctionLabel.Name = "SuctionLabel"
        Me.SuctionLabel.Size = New System.Drawing.Size(58, 16)
        Me.SuctionLabel.TabIndex = 104
        Me.SuctionLabel.Text = "Suction"
        Me.SuctionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.Location = New System.Drawing.Point(198, 25)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(42, 16)
        Me.UnitsLabel1.TabIndex = 103
        Me.UnitsLabel1.Text = "PSIG"
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.White
        Me.LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1.Location = New System.Drawing.Point(141, 22)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(55, 22)
        Me.LPS1.TabIndex = 101
        Me.LPS1.Text = "0.0"
        Me.LPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LP_ToolTip.SetToolTip(Me.LPS1, "Limit: ")
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.White
        Me.LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2.Location = New System.Drawing.Point(141, 22)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(55, 22)
        Me.LPS2.TabIndex = 112
        Me.LPS2.Text = "0.0"
        Me.LPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.White
        Me.HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2.Location = New System.Drawing.Point(141, 59)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(55, 22)
        Me.HPS2.TabIndex = 108
        Me.HPS2.Text = "0.0"
        Me.HPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'S1AlarmIgnoreLabel
        '
        Me.S1AlarmIgnoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1AlarmIgnoreLabel.Location = New System.Drawing.Point(180, 8)
        Me.S1AlarmIgnoreLabel.Name = "S1AlarmIgnoreLabel"
        Me.S1AlarmIgnoreLabel.Size = New System.Drawing.Size(100, 15)
        Me.S1AlarmIgnoreLabel.TabIndex = 119
        Me.S1AlarmIgnoreLabel.Text = "Alarm"
        Me.S1AlarmIgnoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(280, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 15)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Count"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(163, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 16)
        Me.Label14.TabIndex = 133
        Me.Label14.Text = "Evaporator"
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.Location = New System.Drawing.Point(300, 20)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel6.TabIndex = 140
        Me.UnitsLabel6.Text = "°F"
        '
        'Temperatures1_Group
        '
        Me.Temperatures1_Group.Controls.Add(Me.CondensingTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.DisTemp1Label)
        Me.Temperatures1_Group.Controls.Add(Me.DischargeTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.DT1Label)
        Me.Temperatures1_Group.Controls.Add(Me.APP1Label)
        Me.Temperatures1_Group.Controls.Add(Me.APP1unitLabel)
        Me.Temperatures1_Group.Controls.Add(Me.COND_APP1)
        Me.Temperatures1_Group.Controls.Add(Me.Label62)
        Me.Temperatures1_Group.Controls.Add(Me.EVAP_DELTA1)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOn16)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOn24)
        Me.Temperatures1_Group.Controls.Add(Me.PurpleOn24)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOff16)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOn16)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOn24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel13)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOff24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel8)
        Me.Temperatures1_Group.Controls.Add(Me.A_LINE_TEMP)
        Me.Temperatures1_Group.Controls.Add(Me.SH_Setpoint)
        Me.Temperatures1_Group.Controls.Add(Me.VaporLineTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel5)
        Me.Temperatures1_Group.Controls.Add(Me.Label27)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOff16)
        Me.Temperatures1_Group.Controls.Add(Me.Label14)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel7)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOn16)
        Me.Temperatures1_Group.Controls.Add(Me.RedOff24)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOn24)
        Me.Temperatures1_Group.Controls.Add(Me.RedOn16)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOff16)
        Me.Temperatures1_Group.Controls.Add(Me.RedOff16)
        Me.Temperatures1_Group.Controls.Add(Me.YelOff24)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOff24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel6)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOn16)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOff24)
        Me.Temperatures1_Group.Controls.Add(Me.Label17)
        Me.Temperatures1_Group.Controls.Add(Me.RedOn24)
        Me.Temperatures1_Group.Controls.Add(Me.YelOn24)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOn24)
        Me.Temperatures1_Group.Controls.Add(Me.Label5)
        Me.Temperatures1_Group.Controls.Add(Me.SH1_Value)
        Me.Temperatures1_Group.Controls.Add(Me.EvaporatingTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.Label29)
        Me.Temperatures1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperatures1_Group.ForeColor = System.Drawing.Color.Black
        Me.Temperatures1_Group.Location = New System.Drawing.Point(8, 327)
        Me.Temperatures1_Group.Name = "Temperatures1_Group"
        Me.Temperatures1_Group.Size = New System.Drawing.Size(324, 132)
        Me.Temperatures1_Group.TabIndex = 141
        Me.Temperatures1_Group.TabStop = False
        Me.Temperatures1_Group.Text = "Refrigeration Temperatures"
        '
        'CondensingTemp1
        '
        Me.CondensingTemp1.BackColor = System.Drawing.Color.White
        Me.CondensingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp1.ForeColor = System.Drawing.Color.Black
        Me.CondensingTemp1.Location = New System.Drawing.Point(87, 17)
        Me.CondensingTemp1.Name = "CondensingTemp1"
        Me.CondensingTemp1.Size = New System.Drawing.Size(50, 22)
        Me.CondensingTemp1.TabIndex = 397
        Me.CondensingTemp1.Text = "0.0"
        Me.CondensingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisTemp1Label
        '
        Me.DisTemp1Label.AutoSize = True
        Me.DisTemp1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisTemp1Label.ForeColor = System.Drawing.Color.Firebrick
        Me.DisTemp1Label.Location = New System.Drawing.Point(4, 40)
        Me.DisTemp1Label.Name = "DisTemp1Label"
        Me.DisTemp1Label.Size = New System.Drawing.Size(78, 32)
        Me.DisTemp1Label.TabIndex = 421
        Me.DisTemp1Label.Text = "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line °F"
        '
        'DischargeTemp1
        '
        Me.DischargeTemp1.BackColor = System.Drawing.Color.White
        Me.DischargeTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DischargeTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DischargeTemp1.ForeColor = System.Drawing.Color.Black
        Me.DischargeTemp1.Location = New System.Drawing.Point(86, 47)
        Me.DischargeTemp1.Name = "DischargeTemp1"
        Me.DischargeTemp1.Size = New System.Drawing.Size(50, 22)
        Me.DischargeTemp1.TabIndex = 418
        Me.DischargeTemp1.Text = "0.0"
        Me.DischargeTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DT1Label
        '
        Me.DT1Label.AutoSize = True
        Me.DT1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT1Label.ForeColor = System.Drawing.Color.Blue
        Me.DT1Label.Location = New System.Drawing.Point(6, 78)
        Me.DT1Label.Name = "DT1Label"
        Me.DT1Label.Size = New System.Drawing.Size(28, 16)
        Me.DT1Label.TabIndex = 417
        Me.DT1Label.Text = "DT"
        Me.DT1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'APP1Label
        '
        Me.APP1Label.AutoSize = True
        Me.APP1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP1Label.ForeColor = System.Drawing.Color.Red
        Me.APP1Label.Location = New System.Drawing.Point(3, 106)
        Me.APP1Label.Name = "APP1Label"
        Me.APP1Label.Size = New System.Drawing.Size(37, 16)
        Me.APP1Label.TabIndex = 416
        Me.APP1Label.Text = "APP"
        Me.APP1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'APP1unitLabel
        '
        Me.APP1unitLabel.AutoSize = True
        Me.APP1unitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP1unitLabel.Location = New System.Drawing.Point(94, 106)
        Me.APP1unitLabel.Name = "APP1unitLabel"
        Me.APP1unitLabel.Size = New System.Drawing.Size(21, 16)
        Me.APP1unitLabel.TabIndex = 414
        Me.APP1unitLabel.Text = "°F"
        '
        'COND_APP1
        '
        Me.COND_APP1.BackColor = System.Drawing.Color.White
        Me.COND_APP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.COND_APP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COND_APP1.ForeColor = System.Drawing.Color.Black
        Me.COND_APP1.Location = New System.Drawing.Point(43, 103)
        Me.COND_APP1.Name = "COND_APP1"
        Me.COND_APP1.Size = New System.Drawing.Size(50, 22)
        Me.COND_APP1.TabIndex = 415
        Me.COND_APP1.Text = "0.0"
        Me.COND_APP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(94, 78)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 16)
        Me.Label62.TabIndex = 412
        Me.Label62.Text = "°F"
        '
        'EVAP_DELTA1
        '
        Me.EVAP_DELTA1.BackColor = System.Drawing.Color.White
        Me.EVAP_DELTA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EVAP_DELTA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVAP_DELTA1.ForeColor = System.Drawing.Color.Black
        Me.EVAP_DELTA1.Location = New System.Drawing.Point(43, 75)
        Me.EVAP_DELTA1.Name = "EVAP_DELTA1"
        Me.EVAP_DELTA1.Size = New System.Drawing.Size(50, 22)
        Me.EVAP_DELTA1.TabIndex = 413
        Me.EVAP_DELTA1.Text = "0.0"
        Me.EVAP_DELTA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WhiteOn16
        '
        Me.WhiteOn16.Image = CType(resources.GetObject("WhiteOn16.Image"), System.Drawing.Image)
        Me.WhiteOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOn16.Location = New System.Drawing.Point(81, 78)
        Me.WhiteOn16.Name = "WhiteOn16"
        Me.WhiteOn16.Size = New System.Drawing.Size(18, 18)
        Me.WhiteOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOn16.TabIndex = 389
        Me.WhiteOn16.TabStop = False
        Me.WhiteOn16.Visible = False
        '
        'AmberOn24
        '
        Me.AmberOn24.Image = CType(resources.GetObject("AmberOn24.Image"), System.Drawing.Image)
        Me.AmberOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn24.Location = New System.Drawing.Point(43, 81)
        Me.AmberOn24.Name = "AmberOn24"
        Me.AmberOn24.Size = New System.Drawing.Size(25, 25)
        Me.AmberOn24.TabIndex = 402
        Me.AmberOn24.TabStop = False
        Me.AmberOn24.Visible = False
        '
        'PurpleOn24
        '
        Me.PurpleOn24.Image = CType(resources.GetObject("PurpleOn24.Image"), System.Drawing.Image)
        Me.PurpleOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PurpleOn24.Location = New System.Drawing.Point(32, 76)
        Me.PurpleOn24.Name = "PurpleOn24"
        Me.PurpleOn24.Size = New System.Drawing.Size(25, 25)
        Me.PurpleOn24.TabIndex = 401
        Me.PurpleOn24.TabStop = False
        Me.PurpleOn24.Visible = False
        '
        'AmberOff16
        '
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOff16.Location = New System.Drawing.Point(73, 107)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOff16.TabIndex = 400
        Me.AmberOff16.TabStop = False
        Me.AmberOff16.Visible = False
        '
        'AmberOn16
        '
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn16.Location = New System.Drawing.Point(64, 104)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOn16.TabIndex = 388
        Me.AmberOn16.TabStop = False
        Me.AmberOn16.Visible = False
        '
        'WhiteOn24
        '
        Me.WhiteOn24.BackColor = System.Drawing.Color.Transparent
        Me.WhiteOn24.Image = CType(resources.GetObject("WhiteOn24.Image"), System.Drawing.Image)
        Me.WhiteOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOn24.Location = New System.Drawing.Point(36, 50)
        Me.WhiteOn24.Name = "WhiteOn24"
        Me.WhiteOn24.Size = New System.Drawing.Size(25, 25)
        Me.WhiteOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOn24.TabIndex = 399
        Me.WhiteOn24.TabStop = False
        Me.WhiteOn24.Visible = False
        '
        'UnitsLabel13
        '
        Me.UnitsLabel13.AutoSize = True
        Me.UnitsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel13.Location = New System.Drawing.Point(140, 19)
        Me.UnitsLabel13.Name = "UnitsLabel13"
        Me.UnitsLabel13.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel13.TabIndex = 178
        Me.UnitsLabel13.Text = "°F"
        '
        'WhiteOff24
        '
        Me.WhiteOff24.BackColor = System.Drawing.Color.Transparent
        Me.WhiteOff24.Image = CType(resources.GetObject("WhiteOff24.Image"), System.Drawing.Image)
        Me.WhiteOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOff24.Location = New System.Drawing.Point(6, 50)
        Me.WhiteOff24.Name = "WhiteOff24"
        Me.WhiteOff24.Size = New System.Drawing.Size(25, 25)
        Me.WhiteOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOff24.TabIndex = 175
        Me.WhiteOff24.TabStop = False
        Me.WhiteOff24.Visible = False
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel8.Location = New System.Drawing.Point(299, 106)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel8.TabIndex = 160
        Me.UnitsLabel8.Text = "°F"
        '
        'A_LINE_TEMP
        '
        Me.A_LINE_TEMP.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LINE_TEMP.Checked = True
        Me.A_LINE_TEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LINE_TEMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LINE_TEMP.Image = CType(resources.GetObject("A_LINE_TEMP.Image"), System.Drawing.Image)
        Me.A_LINE_TEMP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LINE_TEMP.Location = New System.Drawing.Point(192, 45)
        Me.A_LINE_TEMP.Name = "A_LINE_TEMP"
        Me.A_LINE_TEMP.Size = New System.Drawing.Size(54, 26)
        Me.A_LINE_TEMP.TabIndex = 155
        Me.A_LINE_TEMP.Text = "Auto"
        Me.A_LINE_TEMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LINE_TEMP.UseVisualStyleBackColor = True
        '
        'SH_Setpoint
        '
        Me.SH_Setpoint.BackColor = System.Drawing.Color.White
        Me.SH_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_Setpoint.Location = New System.Drawing.Point(250, 103)
        Me.SH_Setpoint.Name = "SH_Setpoint"
        Me.SH_Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.SH_Setpoint.TabIndex = 141
        Me.SH_Setpoint.Text = "10"
        Me.SH_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VaporLineTemp1
        '
        Me.VaporLineTemp1.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp1.Location = New System.Drawing.Point(250, 47)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(50, 22)
        Me.VaporLineTemp1.TabIndex = 153
        Me.VaporLineTemp1.Text = "0.0"
        Me.VaporLineTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.Location = New System.Drawing.Point(300, 50)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel5.TabIndex = 156
        Me.UnitsLabel5.Text = "°F"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label27.Location = New System.Drawing.Point(168, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 16)
        Me.Label27.TabIndex = 159
        Me.Label27.Text = "Superheat"
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(57, 105)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 173
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel7.Location = New System.Drawing.Point(300, 78)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel7.TabIndex = 158
        Me.UnitsLabel7.Text = "°F"
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(82, 99)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 172
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOff24
        '
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(86, 95)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff24.TabIndex = 168
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        '
        'GrnOn24
        '
        Me.GrnOn24.BackColor = System.Drawing.SystemColors.Control
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOn24.Location = New System.Drawing.Point(43, 81)
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn24.TabIndex = 165
        Me.GrnOn24.TabStop = False
        Me.GrnOn24.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(43, 105)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 129
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(43, 105)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 106
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(43, 105)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 130
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'YelOff24
        '
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff24.Location = New System.Drawing.Point(9, 39)
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Size = New System.Drawing.Size(25, 25)
        Me.YelOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOff24.TabIndex = 171
        Me.YelOff24.TabStop = False
        Me.YelOff24.Visible = False
        '
        'BlueOff24
        '
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOff24.Location = New System.Drawing.Point(29, 96)
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff24.TabIndex = 168
        Me.BlueOff24.TabStop = False
        Me.BlueOff24.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(43, 105)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 107
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'GrnOff24
        '
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOff24.Location = New System.Drawing.Point(54, 95)
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff24.TabIndex = 164
        Me.GrnOff24.TabStop = False
        Me.GrnOff24.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(182, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 142
        Me.Label17.Text = "Setpoint"
        '
        'RedOn24
        '
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(76, 69)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn24.TabIndex = 169
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        '
        'YelOn24
        '
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn24.Location = New System.Drawing.Point(8, 99)
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Size = New System.Drawing.Size(25, 25)
        Me.YelOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn24.TabIndex = 170
        Me.YelOn24.TabStop = False
        Me.YelOn24.Visible = False
        '
        'BlueOn24
        '
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOn24.Location = New System.Drawing.Point(8, 99)
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOn24.TabIndex = 168
        Me.BlueOn24.TabStop = False
        Me.BlueOn24.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(4, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 16)
        Me.Label5.TabIndex = 177
        Me.Label5.Text = "Condenser"
        '
        'SH1_Value
        '
        Me.SH1_Value.BackColor = System.Drawing.Color.White
        Me.SH1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH1_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH1_Value.ForeColor = System.Drawing.Color.Black
        Me.SH1_Value.Location = New System.Drawing.Point(250, 75)
        Me.SH1_Value.Name = "SH1_Value"
        Me.SH1_Value.Size = New System.Drawing.Size(50, 22)
        Me.SH1_Value.TabIndex = 393
        Me.SH1_Value.Text = "0.0"
        Me.SH1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EvaporatingTemp1
        '
        Me.EvaporatingTemp1.BackColor = System.Drawing.Color.White
        Me.EvaporatingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp1.ForeColor = System.Drawing.Color.Black
        Me.EvaporatingTemp1.Location = New System.Drawing.Point(250, 17)
        Me.EvaporatingTemp1.Name = "EvaporatingTemp1"
        Me.EvaporatingTemp1.Size = New System.Drawing.Size(50, 22)
        Me.EvaporatingTemp1.TabIndex = 398
        Me.EvaporatingTemp1.Text = "0.0"
        Me.EvaporatingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.Location = New System.Drawing.Point(137, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 32)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "Suction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line"
        '
        'EEV1_Position_Group
        '
        Me.EEV1_Position_Group.Controls.Add(Me.InServiceMode1LED)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1Led)
        Me.EEV1_Position_Group.Controls.Add(Me.Service1Button)
        Me.EEV1_Position_Group.Controls.Add(Me.A_EEV1)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1ManualPosition)
        Me.EEV1_Position_Group.Controls.Add(Me.Label26)
        Me.EEV1_Position_Group.Controls.Add(Me.Label23)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1ManualPositionPCTLabel)
        Me.EEV1_Position_Group.Controls.Add(Me.Label25)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1CurrentPosition)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1CurrentSteps)
        Me.EEV1_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.EEV1_Position_Group.Location = New System.Drawing.Point(8, 464)
        Me.EEV1_Position_Group.Name = "EEV1_Position_Group"
        Me.EEV1_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.EEV1_Position_Group.TabIndex = 160
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
