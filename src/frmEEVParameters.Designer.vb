Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BlueOn = New System.Windows.Forms.PictureBox()
        Me.BlueOff = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EEV1_Reference = New System.Windows.Forms.TextBox()
        Me.EEV1_PositionPCT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EEV1PositionGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1_Difference = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.EEV1_DifferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV1_Position = New System.Windows.Forms.TextBox()
        Me.EEV1_ReferencePCT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EEV1_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EEV1_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EEV1_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EEV1_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EEV1_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EEV1_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EEV1_P = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EEV1_I = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EEV1_D = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EEV1TimingGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1MovementGroup = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.EEV2TimingGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_D = New System.Windows.Forms.NumericUpDown()
        Me.EEV2_P = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.EEV2_I = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.EEV2_PositionPCT = New System.Windows.Forms.TextBox()
        Me.EEV2_Reference = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.EEV2_ReferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV2PositionGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_Difference = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.EEV2_DifferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV2_Position = New System.Windows.Forms.TextBox()
        Me.EEV1Group = New System.Windows.Forms.GroupBox()
        Me.EEV1TempGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1_SH_Derror = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EEV1_SHerror = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SH1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VaporLine1Temp = New System.Windows.Forms.TextBox()
        Me.EEV2Group = New System.Windows.Forms.GroupBox()
        Me.EEV2TempGroup = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.EEV2_SH_Derror = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EEV2_SHerror = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.SH2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VaporLine2Temp = New System.Windows.Forms.TextBox()
        Me.EEV2MovementGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.EEV2_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.EEV2_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.EEV2_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.EEV2_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.EEV2_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.StartDelaysGroup = New System.Windows.Forms.GroupBox()
        Me.SH_Setpoint_Cool = New System.Windows.Forms.NumericUpDown()
        Me.SH_Setpoint_Heat = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.EEVShutdownPosition = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.EEVMinPosition = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CoolingLabel = New System.Windows.Forms.Label()
        Me.HeatingLabel = New System.Windows.Forms.Label()
        Me.EEVS2BoostCool = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.EEVS2BoostHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.EEVStartPosCool = New System.Windows.Forms.NumericUpDown()
        Me.CompDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.EEVStartDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.EEVStartPosHeat = New System.Windows.Forms.NumericUpDown()
        Me.CompDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EEVStartDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ESX1Group = New System.Windows.Forms.GroupBox()
        Me.ESX1TempGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ESX1PositionGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ESX1TimingGroup = New System.Windows.Forms.GroupBox()
        Me.ESX1_D = New System.Windows.Forms.NumericUpDown()
        Me.ESX1_P = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.ESX1_I = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ESX1MovementGroup = New System.Windows.Forms.GroupBox()
        Me.ESX1_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.ESX1_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ESX1_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ESX1_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.ESX1_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ESX1_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.ESX2Group = New System.Windows.Forms.GroupBox()
        Me.ESX2TempGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.ESX2PositionGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.ESX2TimingGroup = New System.Windows.Forms.GroupBox()
        Me.ESX2_D = New System.Windows.Forms.NumericUpDown()
        Me.ESX2_P = New System.Windows.Forms.NumericUpDown()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.ESX2_I = New System.Windows.Forms.NumericUpDown()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ESX2MovementGroup = New System.Windows.Forms.GroupBox()
        Me.ESX2_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.ESX2_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.ESX2_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.ESX2_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.ESX2_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.ESX2_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.ESX3Group = New System.Windows.Forms.GroupBox()
        Me.ESX3TempGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.ESX3PositionGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.ESX3TimingGroup = New System.Windows.Forms.GroupBox()
        Me.ESX3_D = New System.Windows.Forms.NumericUpDown()
        Me.ESX3_P = New System.Windows.Forms.NumericUpDown()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.ESX3_I = New System.Windows.Forms.NumericUpDown()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.ESX3MovementGroup = New System.Windows.Forms.GroupBox()
        Me.ESX3_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.ESX3_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.ESX3_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.ESX3_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.ESX3_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.ESX3_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.ESX4Group = New System.Windows.Forms.GroupBox()
        Me.ESX4TempGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.ESX4PositionGroup = New System.Windows.Forms.GroupBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.ESX4TimingGroup = New System.Windows.Forms.GroupBox()
        Me.ESX4_D = New System.Windows.Forms.NumericUpDown()
        Me.ESX4_P = New System.Windows.Forms.NumericUpDown()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.ESX4_I = New System.Windows.Forms.NumericUpDown()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.ESX4MovementGroup = New System.Windows.Forms.GroupBox()
        Me.ESX4_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.ESX4_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.ESX4_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.ESX4_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.ESX4_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.ESX4_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.chkShowHide = New System.Windows.Forms.CheckBox()
        Me.HP_ID = New System.Windows.Forms.TextBox()
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1PositionGroup.SuspendLayout()
        CType(Me.EEV1_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1TimingGroup.SuspendLayout()
        Me.EEV1MovementGroup.SuspendLayout()
        Me.EEV2TimingGroup.SuspendLayout()
        CType(Me.EEV2_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV2PositionGroup.SuspendLayout()
        Me.EEV1Group.SuspendLayout()
        Me.EEV1TempGroup.SuspendLayout()
        Me.EEV2Group.SuspendLayout()
        Me.EEV2TempGroup.SuspendLayout()
        Me.EEV2MovementGroup.SuspendLayout()
        CType(Me.EEV2_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartDelaysGroup.SuspendLayout()
        CType(Me.SH_Setpoint_Cool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SH_Setpoint_Heat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVShutdownPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVMinPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVS2BoostCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVS2BoostHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartPosCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartPosHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX1Group.SuspendLayout()
        Me.ESX1TempGroup.SuspendLayout()
        Me.ESX1PositionGroup.SuspendLayout()
        Me.ESX1TimingGroup.SuspendLayout()
        CType(Me.ESX1_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX1MovementGroup.SuspendLayout()
        CType(Me.ESX1_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX1_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX2Group.SuspendLayout()
        Me.ESX2TempGroup.SuspendLayout()
        Me.ESX2PositionGroup.SuspendLayout()
        Me.ESX2TimingGroup.SuspendLayout()
        CType(Me.ESX2_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX2MovementGroup.SuspendLayout()
        CType(Me.ESX2_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX2_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX3Group.SuspendLayout()
        Me.ESX3TempGroup.SuspendLayout()
        Me.ESX3PositionGroup.SuspendLayout()
        Me.ESX3TimingGroup.SuspendLayout()
        CType(Me.ESX3_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX3MovementGroup.SuspendLayout()
        CType(Me.ESX3_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX3_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX4Group.SuspendLayout()
        Me.ESX4TempGroup.SuspendLayout()
        Me.ESX4PositionGroup.SuspendLayout()
        Me.ESX4TimingGroup.SuspendLayout()
        CType(Me.ESX4_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ESX4MovementGroup.SuspendLayout()
        CType(Me.ESX4_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ESX4_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BlueOn
        '
        Me.BlueOn.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn.Location = New System.Drawing.Point(11, 33)
        Me.BlueOn.Name = "BlueOn"
        Me.BlueOn.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn.TabIndex = 104
        Me.BlueOn.TabStop = False
        Me.BlueOn.Visible = False
        '
        'BlueOff
        '
        Me.BlueOff.Image = My.Resources.Resources.blue_16
        Me.BlueOff.Location = New System.Drawing.Point(11, 33)
        Me.BlueOff.Name = "BlueOff"
        Me.BlueOff.Size = New System.Drawing.Size(20, 22)
        Me.BlueOff.TabIndex = 103
        Me.BlueOff.TabStop = False
        Me.BlueOff.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "Reference"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(202, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 15)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "%"
        '
        'EEV1_Reference
        '
        Me.EEV1_Reference.AcceptsReturn = True
        Me.EEV1_Reference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Reference.Location = New System.Drawing.Point(100, 15)
        Me.EEV1_Reference.Name = "EEV1_Reference"
        Me.EEV1_Reference.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Reference.TabIndex = 3
        Me.EEV1_Reference.Text = "99.9"
        Me.EEV1_Reference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_PositionPCT
        '
        Me.EEV1_PositionPCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_PositionPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_PositionPCT.Location = New System.Drawing.Point(152, 40)
        Me.EEV1_PositionPCT.Name = "EEV1_PositionPCT"
        Me.EEV1_PositionPCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_PositionPCT.TabIndex = 4
        Me.EEV1_PositionPCT.Text = "99.9"
        Me.EEV1_PositionPCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(202, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 15)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "%"
        '
        'EEV1PositionGroup
        '
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Difference)
        Me.EEV1PositionGroup.Controls.Add(Me.Label51)
        Me.EEV1PositionGroup.Controls.Add(Me.Label52)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_DifferencePCT)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Position)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_ReferencePCT)
        Me.EEV1PositionGroup.Controls.Add(Me.Label7)
        Me.EEV1PositionGroup.Controls.Add(Me.Label6)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Reference)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_PositionPCT)
        Me.EEV1PositionGroup.Controls.Add(Me.Label5)
        Me.EEV1PositionGroup.Controls.Add(Me.Label4)
        Me.EEV1PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.EEV1PositionGroup.Name = "EEV1PositionGroup"
        Me.EEV1PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.EEV1PositionGroup.TabIndex = 119
        Me.EEV1PositionGroup.TabStop = False
        Me.EEV1PositionGroup.Text = "Valve Position"
        '
        'EEV1_Difference
        '
        Me.EEV1_Difference.AcceptsReturn = True
        Me.EEV1_Difference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Difference.Location = New System.Drawing.Point(100, 65)
        Me.EEV1_Difference.Name = "EEV1_Difference"
        Me.EEV1_Difference.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Difference.TabIndex = 125
        Me.EEV1_Difference.Text = "99.9"
        Me.EEV1_Difference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(33, 68)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 15)
        Me.Label51.TabIndex = 124
        Me.Label51.Text = "Difference"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(202, 69)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(18, 15)
        Me.Label52.TabIndex = 123
        Me.Label52.Text = "%"
        '
        'EEV1_DifferencePCT
        '
        Me.EEV1_DifferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_DifferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_DifferencePCT.Location = New System.Drawing.Point(152, 65)
        Me.EEV1_DifferencePCT.Name = "EEV1_DifferencePCT"
        Me.EEV1_DifferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_DifferencePCT.TabIndex = 122
        Me.EEV1_DifferencePCT.Text = "99.9"
        Me.EEV1_DifferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_Position
        '
        Me.EEV1_Position.AcceptsReturn = True
        Me.EEV1_Position.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Position.Location = New System.Drawing.Point(100, 40)
        Me.EEV1_Position.Name = "EEV1_Position"
        Me.EEV1_Position.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Position.TabIndex = 121
        Me.EEV1_Position.Text = "99.9"
        Me.EEV1_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_ReferencePCT
        '
        Me.EEV1_ReferencePCT.AcceptsReturn = True
        Me.EEV1_ReferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_ReferencePCT.Location = New System.Drawing.Point(152, 15)
        Me.EEV1_ReferencePCT.Name = "EEV1_ReferencePCT"
        Me.EEV1_ReferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_ReferencePCT.TabIndex = 120
        Me.EEV1_ReferencePCT.Text = "99.9"
        Me.EEV1_ReferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(49, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 15)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Current"
        '
        'EEV1_D_pos
        '
        Me.EEV1_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.EEV1_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.EEV1_D_pos.Name = "EEV1_D_pos"
        Me.EEV1_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D_pos.TabIndex = 124
        Me.EEV1_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 15)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "Pexp_pos"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Pexp_pos
        '
        Me.EEV1_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV1_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.EEV1_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV1_Pexp_pos.Name = "EEV1_Pexp_pos"
        Me.EEV1_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_Pexp_pos.TabIndex = 126
        Me.EEV1_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(24, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "P_pos"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P_pos
        '
        Me.EEV1_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV1_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.EEV1_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV1_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EEV1_P_pos.Name = "EEV1_P_pos"
        Me.EEV1_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P_pos.TabIndex = 128
        Me.EEV1_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(22, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 15)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "D_neg"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_D_neg
        '
        Me.EEV1_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.EEV1_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.EEV1_D_neg.Name = "EEV1_D_neg"
        Me.EEV1_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D_neg.TabIndex = 134
        Me.EEV1_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 15)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "Pexp_neg"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Pexp_neg
        '
        Me.EEV1_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV1_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.EEV1_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV1_Pexp_neg.Name = "EEV1_Pexp_neg"
        Me.EEV1_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_Pexp_neg.TabIndex = 132
        Me.EEV1_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(23, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 15)
        Me.Label16.TabIndex = 131
        Me.Label16.Text = "P_neg"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P_neg
        '
        Me.EEV1_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV1_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.EEV1_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV1_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EEV1_P_neg.Name = "EEV1_P_neg"
        Me.EEV1_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P_neg.TabIndex = 130
        Me.EEV1_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(23, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 15)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "D_pos"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(129, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 15)
        Me.Label17.TabIndex = 136
        Me.Label17.Text = "Steps per 0.2F"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(129, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 15)
        Me.Label18.TabIndex = 137
        Me.Label18.Text = "Steps per -0.2F"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(128, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 15)
        Me.Label19.TabIndex = 140
        Me.Label19.Text = "Secs "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(51, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 15)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "P"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P
        '
        Me.EEV1_P.Location = New System.Drawing.Point(70, 21)
        Me.EEV1_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEV1_P.Name = "EEV1_P"
        Me.EEV1_P.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P.TabIndex = 138
        Me.EEV1_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(128, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 143
        Me.Label21.Text = "Secs"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(54, 47)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 15)
        Me.Label22.TabIndex = 142
        Me.Label22.Text = "I"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_I
        '
        Me.EEV1_I.Location = New System.Drawing.Point(70, 45)
        Me.EEV1_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.EEV1_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.EEV1_I.Name = "EEV1_I"
        Me.EEV1_I.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_I.TabIndex = 141
        Me.EEV1_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(128, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(108, 15)
        Me.Label23.TabIndex = 146
        Me.Label23.Text = "Secs (0 to disable)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(50, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 15)
        Me.Label24.TabIndex = 145
        Me.Label24.Text = "D"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_D
        '
        Me.EEV1_D.Location = New System.Drawing.Point(70, 71)
        Me.EEV1_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_D.Name = "EEV1_D"
        Me.EEV1_D.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D.TabIndex = 144
        Me.EEV1_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(129, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(86, 15)
        Me.Label25.TabIndex = 147
        Me.Label25.Text = "Steps per 0.2F"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(129, 103)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 15)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "Steps per -0.2F"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(129, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 15)
        Me.Label27.TabIndex = 149
        Me.Label27.Text = "Exponential *100"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(129, 129)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 15)
        Me.Label28.TabIndex = 150
        Me.Label28.Text = "Exponential *100"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1TimingGroup
        '
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_D)
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_P)
        Me.EEV1TimingGroup.Controls.Add(Me.Label20)
        Me.EEV1TimingGroup.Controls.Add(Me.BlueOn)
        Me.EEV1TimingGroup.Controls.Add(Me.BlueOff)
        Me.EEV1TimingGroup.Controls.Add(Me.Label19)
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_I)
        Me.EEV1TimingGroup.Controls.Add(Me.Label22)
        Me.EEV1TimingGroup.Controls.Add(Me.Label21)
        Me.EEV1TimingGroup.Controls.Add(Me.Label24)
        Me.EEV1TimingGroup.Controls.Add(Me.Label23)
        Me.EEV1TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.EEV1TimingGroup.Name = "EEV1TimingGroup"
        Me.EEV1TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.EEV1TimingGroup.TabIndex = 120
        Me.EEV1TimingGroup.TabStop = False
        Me.EEV1TimingGroup.Text = "Timing Parameters"
        '
        'EEV1MovementGroup
        '
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_Pexp_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_D_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.Label10)
        Me.EEV1MovementGroup.Controls.Add(Me.Label28)
        Me.EEV1MovementGroup.Controls.Add(Me.Label12)
        Me.EEV1MovementGroup.Controls.Add(Me.Label27)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_P_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.Label26)
        Me.EEV1MovementGroup.Controls.Add(Me.Label13)
        Me.EEV1MovementGroup.Controls.Add(Me.Label25)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_P_neg)
        Me.EEV1MovementGroup.Controls.Add(Me.Label18)
        Me.EEV1MovementGroup.Controls.Add(Me.Label16)
        Me.EEV1MovementGroup.Controls.Add(Me.Label17)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_Pexp_neg)
        Me.EEV1MovementGroup.Controls.Add(Me.Label14)
        Me.EEV1MovementGroup.Controls.Add(Me.Label15)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_D_neg)
        Me.EEV1MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.EEV1MovementGroup.Name = "EEV1MovementGroup"
        Me.EEV1MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.EEV1MovementGroup.TabIndex = 121
        Me.EEV1MovementGroup.TabStop = False
        Me.EEV1MovementGroup.Text = "Movement Parameters"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(293, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 15)
        Me.Label29.TabIndex = 147
        Me.Label29.Text = "P steps"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(452, 140)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 15)
        Me.Label30.TabIndex = 148
        Me.Label30.Text = "EXP steps"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(404, 140)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 15)
        Me.Label31.TabIndex = 149
        Me.Label31.Text = "D steps"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(352, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 15)
        Me.Label32.TabIndex = 150
        Me.Label32.Text = "I timer"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Visible = False
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'EEV2TimingGroup
        '
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_D)
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_P)
        Me.EEV2TimingGroup.Controls.Add(Me.Label34)
        Me.EEV2TimingGroup.Controls.Add(Me.Label35)
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_I)
        Me.EEV2TimingGroup.Controls.Add(Me.Label36)
        Me.EEV2TimingGroup.Controls.Add(Me.Label37)
        Me.EEV2TimingGroup.Controls.Add(Me.Label38)
        Me.EEV2TimingGroup.Controls.Add(Me.Label39)
        Me.EEV2TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2TimingGroup.Location = New System.Drawing.Point(10, 246)
        Me.EEV2TimingGroup.Name = "EEV2TimingGroup"
        Me.EEV2TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.EEV2TimingGroup.TabIndex = 152
        Me.EEV2TimingGroup.TabStop = False
        Me.EEV2TimingGroup.Text = "Timing Parameters"
        '
        'EEV2_D
        '
        Me.EEV2_D.Location = New System.Drawing.Point(70, 71)
        Me.EEV2_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV2_D.Name = "EEV2_D"
        Me.EEV2_D.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_D.TabIndex = 144
        Me.EEV2_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'EEV2_P
        '
        Me.EEV2_P.Location = New System.Drawing.Point(70, 21)
        Me.EEV2_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEV2_P.Name = "EEV2_P"
        Me.EEV2_P.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_P.TabIndex = 138
        Me.EEV2_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(51, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 15)
        Me.Label34.TabIndex = 139
        Me.Label34.Text = "P"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(128, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 15)
        Me.Label35.TabIndex = 140
        Me.Label35.Text = "Secs "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_I
        '
        Me.EEV2_I.Location = New System.Drawing.Point(70, 45)
        '
        'frmEEVParameters
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
