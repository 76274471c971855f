<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewHP_ATWC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewHP_ATWC))
        Me.I_DELTA = New System.Windows.Forms.Label()
        Me.I_OUT = New System.Windows.Forms.Label()
        Me.I_IN = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SH2_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel12 = New System.Windows.Forms.Label()
        Me.LedStage2 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel10 = New System.Windows.Forms.Label()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.S2_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.UnitsLabel100 = New System.Windows.Forms.Label()
        Me.CurrentPosition2 = New System.Windows.Forms.Label()
        Me.UnitsLabel101 = New System.Windows.Forms.Label()
        Me.HPS2 = New System.Windows.Forms.Label()
        Me.AI_1 = New System.Windows.Forms.Label()
        Me.LPS2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SH1_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LedStage1 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CurrentPosition1 = New System.Windows.Forms.Label()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.HPS1 = New System.Windows.Forms.Label()
        Me.AI_0 = New System.Windows.Forms.Label()
        Me.LPS1 = New System.Windows.Forms.Label()
        Me.S1_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.I_INLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.I_OUTLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SystemModeHeatLabel = New System.Windows.Forms.Label()
        Me.SystemModeCoolLabel = New System.Windows.Forms.Label()
        Me.LEDSystemMode = New System.Windows.Forms.PictureBox()
        Me.WhiteOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.COMW_HAC_Picture = New System.Windows.Forms.PictureBox()
        Me.ATWC_CascadeRCD = New System.Windows.Forms.PictureBox()
        Me.ATWC_WarmWeatherRCD = New System.Windows.Forms.PictureBox()
        Me.ATWC_CoolDefrostRCD = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CurrentPosition3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CurrentPosition4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ODFanSpeed = New System.Windows.Forms.Label()
        Me.UnitsLabel14 = New System.Windows.Forms.Label()
        Me.OutsideTemp = New System.Windows.Forms.Label()
        Me.EvaporatingTemp1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.UnitsLabel15 = New System.Windows.Forms.Label()
        Me.VaporLineTemp1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.UnitsLabel16 = New System.Windows.Forms.Label()
        Me.VaporLineTemp2 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.UnitsLabel18 = New System.Windows.Forms.Label()
        Me.EvaporatingTemp2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.UnitsLabel17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UnitsLabel19 = New System.Windows.Forms.Label()
        Me.CondensingTemp2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.UnitsLabel20 = New System.Windows.Forms.Label()
        Me.CondensingTemp1 = New System.Windows.Forms.Label()
        Me.LedEEV2 = New System.Windows.Forms.PictureBox()
        Me.LedEEV3 = New System.Windows.Forms.PictureBox()
        Me.LedEEV4 = New System.Windows.Forms.PictureBox()
        Me.LedEEV1 = New System.Windows.Forms.PictureBox()
        Me.LedSOL2 = New System.Windows.Forms.PictureBox()
        Me.LedRV2 = New System.Windows.Forms.PictureBox()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDSystemMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMW_HAC_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ATWC_CascadeRCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ATWC_WarmWeatherRCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ATWC_CoolDefrostRCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedEEV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedEEV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedEEV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedEEV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedSOL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'I_DELTA
        '
        Me.I_DELTA.BackColor = System.Drawing.Color.Transparent
        Me.I_DELTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_DELTA.Location = New System.Drawing.Point(1, 483)
        Me.I_DELTA.Name = "I_DELTA"
        Me.I_DELTA.Size = New System.Drawing.Size(44, 16)
        Me.I_DELTA.TabIndex = 396
        Me.I_DELTA.Text = "104.5"
        Me.I_DELTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT
        '
        Me.I_OUT.BackColor = System.Drawing.Color.Transparent
        Me.I_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT.ForeColor = System.Drawing.Color.Red
        Me.I_OUT.Location = New System.Drawing.Point(3, 343)
        Me.I_OUT.Name = "I_OUT"
        Me.I_OUT.Size = New System.Drawing.Size(44, 16)
        Me.I_OUT.TabIndex = 395
        Me.I_OUT.Text = "104.5"
        Me.I_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_IN
        '
        Me.I_IN.BackColor = System.Drawing.Color.Transparent
        Me.I_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_IN.ForeColor = System.Drawing.Color.LightCoral
        Me.I_IN.Location = New System.Drawing.Point(4, 539)
        Me.I_IN.Name = "I_IN"
        Me.I_IN.Size = New System.Drawing.Size(44, 16)
        Me.I_IN.TabIndex = 390
        Me.I_IN.Text = "104.5"
        Me.I_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.Location = New System.Drawing.Point(4, 601)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 16)
        Me.Label13.TabIndex = 351
        Me.Label13.Text = "EEV2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(451, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 350
        Me.Label12.Text = "LP2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(131, 244)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 349
        Me.Label9.Text = "HP2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label7.Location = New System.Drawing.Point(451, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 348
        Me.Label7.Text = "SH2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH2_Value
        '
        Me.SH2_Value.BackColor = System.Drawing.Color.Transparent
        Me.SH2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH2_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH2_Value.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SH2_Value.Location = New System.Drawing.Point(492, 197)
        Me.SH2_Value.Name = "SH2_Value"
        Me.SH2_Value.Size = New System.Drawing.Size(50, 16)
        Me.SH2_Value.TabIndex = 347
        Me.SH2_Value.Text = "0.0"
        Me.SH2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel12
        '
        Me.UnitsLabel12.AutoSize = True
        Me.UnitsLabel12.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UnitsLabel12.Location = New System.Drawing.Point(546, 197)
        Me.UnitsLabel12.Name = "UnitsLabel12"
        Me.UnitsLabel12.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel12.TabIndex = 346
        Me.UnitsLabel12.Text = "°F"
        '
        'LedStage2
        '
        Me.LedStage2.BackColor = System.Drawing.Color.Transparent
        Me.LedStage2.Image = CType(resources.GetObject("LedStage2.Image"), System.Drawing.Image)
        Me.LedStage2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage2.Location = New System.Drawing.Point(295, 115)
        Me.LedStage2.Name = "LedStage2"
        Me.LedStage2.Size = New System.Drawing.Size(25, 25)
        Me.LedStage2.TabIndex = 316
        Me.LedStage2.TabStop = False
        '
        'UnitsLabel10
        '
        Me.UnitsLabel10.AutoSize = True
        Me.UnitsLabel10.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel10.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel10.Location = New System.Drawing.Point(227, 244)
        Me.UnitsLabel10.Name = "UnitsLabel10"
        Me.UnitsLabel10.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel10.TabIndex = 307
        Me.UnitsLabel10.Text = "PSIG"
        '
        'UnitsLabel9
        '
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel9.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel9.Location = New System.Drawing.Point(544, 141)
        Me.UnitsLabel9.Name = "UnitsLabel9"
        Me.UnitsLabel9.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel9.TabIndex = 303
        Me.UnitsLabel9.Text = "PSIG"
        '
        'S2_OnAlarm_Label
        '
        Me.S2_OnAlarm_Label.BackColor = System.Drawing.Color.Transparent
        Me.S2_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2_OnAlarm_Label.Location = New System.Drawing.Point(275, 96)
        Me.S2_OnAlarm_Label.Name = "S2_OnAlarm_Label"
        Me.S2_OnAlarm_Label.Size = New System.Drawing.Size(64, 16)
        Me.S2_OnAlarm_Label.TabIndex = 301
        Me.S2_OnAlarm_Label.Text = "ON"
        Me.S2_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel100
        '
        Me.UnitsLabel100.AutoSize = True
        Me.UnitsLabel100.BackColor = System.Drawing.Color.White
        Me.UnitsLabel100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.UnitsLabel100.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UnitsLabel100.Location = New System.Drawing.Point(316, 165)
        Me.UnitsLabel100.Name = "UnitsLabel100"
        Me.UnitsLabel100.Size = New System.Drawing.Size(18, 16)
        Me.UnitsLabel100.TabIndex = 278
        Me.UnitsLabel100.Text = "A"
        '
        'CurrentPosition2
        '
        Me.CurrentPosition2.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.CurrentPosition2.Location = New System.Drawing.Point(18, 625)
        Me.CurrentPosition2.Name = "CurrentPosition2"
        Me.CurrentPosition2.Size = New System.Drawing.Size(50, 16)
        Me.CurrentPosition2.TabIndex = 345
        Me.CurrentPosition2.Text = "0.0"
        Me.CurrentPosition2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel101
        '
        Me.UnitsLabel101.AutoSize = True
        Me.UnitsLabel101.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel101.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.UnitsLabel101.Location = New System.Drawing.Point(67, 625)
        Me.UnitsLabel101.Name = "UnitsLabel101"
        Me.UnitsLabel101.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel101.TabIndex = 330
        Me.UnitsLabel101.Text = "%"
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.Transparent
        Me.HPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2.ForeColor = System.Drawing.Color.Red
        Me.HPS2.Location = New System.Drawing.Point(171, 243)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(50, 16)
        Me.HPS2.TabIndex = 344
        Me.HPS2.Text = "0.0"
        Me.HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_1
        '
        Me.AI_1.BackColor = System.Drawing.Color.White
        Me.AI_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_1.ForeColor = System.Drawing.Color.Green
        Me.AI_1.Location = New System.Drawing.Point(284, 165)
        Me.AI_1.Name = "AI_1"
        Me.AI_1.Size = New System.Drawing.Size(34, 16)
        Me.AI_1.TabIndex = 342
        Me.AI_1.Text = "0.0"
        Me.AI_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.Transparent
        Me.LPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2.ForeColor = System.Drawing.Color.Blue
        Me.LPS2.Location = New System.Drawing.Point(492, 141)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(50, 16)
        Me.LPS2.TabIndex = 343
        Me.LPS2.Text = "0.0"
        Me.LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label20.Location = New System.Drawing.Point(451, 326)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 353
        Me.Label20.Text = "SH1"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH1_Value
        '
        Me.SH1_Value.BackColor = System.Drawing.Color.Transparent
        Me.SH1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH1_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH1_Value.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SH1_Value.Location = New System.Drawing.Point(492, 326)
        Me.SH1_Value.Name = "SH1_Value"
        Me.SH1_Value.Size = New System.Drawing.Size(50, 16)
        Me.SH1_Value.TabIndex = 351
        Me.SH1_Value.Text = "0.0"
        Me.SH1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel13
        '
        Me.UnitsLabel13.AutoSize = True
        Me.UnitsLabel13.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UnitsLabel13.Location = New System.Drawing.Point(546, 326)
        Me.UnitsLabel13.Name = "UnitsLabel13"
        Me.UnitsLabel13.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel13.TabIndex = 350
        Me.UnitsLabel13.Text = "°F"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label17.Location = New System.Drawing.Point(92, 713)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 16)
        Me.Label17.TabIndex = 356
        Me.Label17.Text = "EEV1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(451, 268)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 355
        Me.Label18.Text = "LP1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(265, 286)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 354
        Me.Label19.Text = "HP1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedStage1
        '
        Me.LedStage1.BackColor = System.Drawing.Color.Transparent
        Me.LedStage1.Image = CType(resources.GetObject("LedStage1.Image"), System.Drawing.Image)
        Me.LedStage1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage1.Location = New System.Drawing.Point(296, 353)
        Me.LedStage1.Name = "LedStage1"
        Me.LedStage1.Size = New System.Drawing.Size(25, 25)
        Me.LedStage1.TabIndex = 324
        Me.LedStage1.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(316, 403)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 16)
        Me.Label22.TabIndex = 277
        Me.Label22.Text = "A"
        '
        'CurrentPosition1
        '
        Me.CurrentPosition1.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.CurrentPosition1.Location = New System.Drawing.Point(101, 735)
        Me.CurrentPosition1.Name = "CurrentPosition1"
        Me.CurrentPosition1.Size = New System.Drawing.Size(50, 16)
        Me.CurrentPosition1.TabIndex = 346
        Me.CurrentPosition1.Text = "0.0"
        Me.CurrentPosition1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel8.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel8.Location = New System.Drawing.Point(354, 286)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel8.TabIndex = 309
        Me.UnitsLabel8.Text = "PSIG"
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.Transparent
        Me.HPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1.ForeColor = System.Drawing.Color.Red
        Me.HPS1.Location = New System.Drawing.Point(303, 286)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(50, 16)
        Me.HPS1.TabIndex = 347
        Me.HPS1.Text = "0.0"
        Me.HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_0
        '
        Me.AI_0.BackColor = System.Drawing.Color.White
        Me.AI_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_0.ForeColor = System.Drawing.Color.Green
        Me.AI_0.Location = New System.Drawing.Point(284, 403)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(36, 16)
        Me.AI_0.TabIndex = 349
        Me.AI_0.Text = "0.0"
        Me.AI_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.Transparent
        Me.LPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1.ForeColor = System.Drawing.Color.Blue
        Me.LPS1.Location = New System.Drawing.Point(492, 268)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(50, 16)
        Me.LPS1.TabIndex = 348
        Me.LPS1.Text = "0.0"
        Me.LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1_OnAlarm_Label
        '
        Me.S1_OnAlarm_Label.BackColor = System.Drawing.Color.Transparent
        Me.S1_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S1_OnAlarm_Label.Location = New System.Drawing.Point(276, 335)
        Me.S1_OnAlarm_Label.Name = "S1_OnAlarm_Label"
        Me.S1_OnAlarm_Label.Size = New System.Drawing.Size(64, 16)
        Me.S1_OnAlarm_Label.TabIndex = 299
        Me.S1_OnAlarm_Label.Text = "ON"
        Me.S1_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(156, 735)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 16)
        Me.Label3.TabIndex = 328
        Me.Label3.Text = "%"
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel7.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel7.Location = New System.Drawing.Point(544, 268)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel7.TabIndex = 305
        Me.UnitsLabel7.Text = "PSIG"
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.Location = New System.Drawing.Point(11, 497)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel6.TabIndex = 368
        Me.UnitsLabel6.Text = "°F"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 467)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 16)
        Me.Label15.TabIndex = 367
        Me.Label15.Text = "Delta"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I_INLabel
        '
        Me.I_INLabel.AutoSize = True
        Me.I_INLabel.BackColor = System.Drawing.Color.Transparent
        Me.I_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_INLabel.ForeColor = System.Drawing.Color.LightCoral
        Me.I_INLabel.Location = New System.Drawing.Point(7, 523)
        Me.I_INLabel.Name = "I_INLabel"
        Me.I_INLabel.Size = New System.Drawing.Size(35, 16)
        Me.I_INLabel.TabIndex = 360
        Me.I_INLabel.Text = "I_IN"
        Me.I_INLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel5.Location = New System.Drawing.Point(43, 343)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel5.TabIndex = 359
        Me.UnitsLabel5.Text = "°F"
        Me.UnitsLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'I_OUTLabel
        '
        Me.I_OUTLabel.AutoSize = True
        Me.I_OUTLabel.BackColor = System.Drawing.Color.Transparent
        Me.I_OUTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUTLabel.ForeColor = System.Drawing.Color.Red
        Me.I_OUTLabel.Location = New System.Drawing.Point(4, 327)
        Me.I_OUTLabel.Name = "I_OUTLabel"
        Me.I_OUTLabel.Size = New System.Drawing.Size(52, 16)
        Me.I_OUTLabel.TabIndex = 358
        Me.I_OUTLabel.Text = "I_OUT"
        Me.I_OUTLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.LightCoral
        Me.UnitsLabel4.Location = New System.Drawing.Point(43, 539)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel4.TabIndex = 357
        Me.UnitsLabel4.Text = "°F"
        Me.UnitsLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(215, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 16)
        Me.Label1.TabIndex = 387
        Me.Label1.Text = "SYSTEM MODE"
        '
        'SystemModeHeatLabel
        '
        Me.SystemModeHeatLabel.AutoSize = True
        Me.SystemModeHeatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeHeatLabel.ForeColor = System.Drawing.Color.Red
        Me.SystemModeHeatLabel.Location = New System.Drawing.Point(194, 19)
        Me.SystemModeHeatLabel.Name = "SystemModeHeatLabel"
        Me.SystemModeHeatLabel.Size = New System.Drawing.Size(158, 16)
        Me.SystemModeHeatLabel.TabIndex = 384
        Me.SystemModeHeatLabel.Text = "HYDRONIC HEATING"
        '
        'SystemModeCoolLabel
        '
        Me.SystemModeCoolLabel.AutoSize = True
        Me.SystemModeCoolLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeCoolLabel.ForeColor = System.Drawing.Color.Blue
        Me.SystemModeCoolLabel.Location = New System.Drawing.Point(194, 19)
        Me.SystemModeCoolLabel.Name = "SystemModeCoolLabel"
        Me.SystemModeCoolLabel.Size = New System.Drawing.Size(157, 16)
        Me.SystemModeCoolLabel.TabIndex = 386
        Me.SystemModeCoolLabel.Text = "HYDRONIC COOLING"
        '
        'LEDSystemMode
        '
        Me.LEDSystemMode.Image = My.Resources.Resources.red_24_on
        Me.LEDSystemMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDSystemMode.Location = New System.Drawing.Point(179, 12)
        Me.LEDSystemMode.Name = "LEDSystemMode"
        Me.LEDSystemMode.Size = New System.Drawing.Size(25, 25)
        Me.LEDSystemMode.TabIndex = 385
        Me.LEDSystemMode.TabStop = False
        Me.LEDSystemMode.Visible = False
        '
        'WhiteOff16
        '
        Me.WhiteOff16.Image = CType(resources.GetObject("WhiteOff16.Image"), System.Drawing.Image)
        Me.WhiteOff16.Location = New System.Drawing.Point(33, 12)
        Me.WhiteOff16.Name = "WhiteOff16"
        Me.WhiteOff16.Size = New System.Drawing.Size(16, 16)
        Me.WhiteOff16.TabIndex = 383
        Me.WhiteOff16.TabStop = False
        Me.WhiteOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(15, 29)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(16, 16)
        Me.RedOn16.TabIndex = 371
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(19, 44)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOff16.TabIndex = 369
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(21, 48)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(16, 16)
        Me.GrnOn16.TabIndex = 381
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(35, 19)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.TabIndex = 382
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(33, 19)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.TabIndex = 372
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'GrnOn24
        '
        Me.GrnOn24.BackColor = System.Drawing.SystemColors.Control
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOn24.Location = New System.Drawing.Point(19, 12)
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOn24.TabIndex = 374
        Me.GrnOn24.TabStop = False
        Me.GrnOn24.Visible = False
        '
        'YelOff24
        '
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff24.Location = New System.Drawing.Point(19, 10)
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Size = New System.Drawing.Size(25, 25)
        Me.YelOff24.TabIndex = 380
        Me.YelOff24.TabStop = False
        Me.YelOff24.Visible = False
        '
        'BlueOff24
        '
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOff24.Location = New System.Drawing.Point(19, 12)
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOff24.TabIndex = 377
        Me.BlueOff24.TabStop = False
        Me.BlueOff24.Visible = False
        '
        'RedOff24
        '
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(20, 12)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.TabIndex = 376
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        '
        'GrnOff24
        '
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOff24.Location = New System.Drawing.Point(20, 9)
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOff24.TabIndex = 373
        Me.GrnOff24.TabStop = False
        Me.GrnOff24.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(33, 19)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.TabIndex = 370
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'YelOn24
        '
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn24.Location = New System.Drawing.Point(19, 10)
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Size = New System.Drawing.Size(25, 25)
        Me.YelOn24.TabIndex = 379
        Me.YelOn24.TabStop = False
        Me.YelOn24.Visible = False
        '
        'BlueOn24
        '
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOn24.Location = New System.Drawing.Point(20, 12)
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOn24.TabIndex = 375
        Me.BlueOn24.TabStop = False
        Me.BlueOn24.Visible = False
        '
        'RedOn24
        '
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(19, 9)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.TabIndex = 378
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        '
        'COMW_HAC_Picture
        '
        Me.COMW_HAC_Picture.BackgroundImage = CType(resources.GetObject("COMW_HAC_Picture.BackgroundImage"), System.Drawing.Image)
        Me.COMW_HAC_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.COMW_HAC_Picture.Location = New System.Drawing.Point(427, 763)
        Me.COMW_HAC_Picture.Name = "COMW_HAC_Picture"
        Me.COMW_HAC_Picture.Size = New System.Drawing.Size(195, 518)
        Me.COMW_HAC_Picture.TabIndex = 397
        Me.COMW_HAC_Picture.TabStop = False
        '
        'ATWC_CascadeRCD
        '
        Me.ATWC_CascadeRCD.BackgroundImage = My.Resources.Resources.ATWC_CASCADE
        Me.ATWC_CascadeRCD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ATWC_CascadeRCD.Location = New System.Drawing.Point(362, 763)
        Me.ATWC_CascadeRCD.Name = "ATWC_CascadeRCD"
        Me.ATWC_CascadeRCD.Size = New System.Drawing.Size(396, 634)
        Me.ATWC_CascadeRCD.TabIndex = 398
        Me.ATWC_CascadeRCD.TabStop = False
        '
        'ATWC_WarmWeatherRCD
        '
        Me.ATWC_WarmWeatherRCD.BackgroundImage = My.Resources.Resources.ATWC_WarmWeather
        Me.ATWC_WarmWeatherRCD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ATWC_WarmWeatherRCD.Location = New System.Drawing.Point(1, 763)
        Me.ATWC_WarmWeatherRCD.Name = "ATWC_WarmWeatherRCD"
        Me.ATWC_WarmWeatherRCD.Size = New System.Drawing.Size(396, 634)
        Me.ATWC_WarmWeatherRCD.TabIndex = 399
        Me.ATWC_WarmWeatherRCD.TabStop = False
        '
        'ATWC_CoolDefrostRCD
        '
        Me.ATWC_CoolDefrostRCD.BackgroundImage = My.Resources.Resources.ATWC_CASCADE
        Me.ATWC_CoolDefrostRCD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ATWC_CoolDefrostRCD.Location = New System.Drawing.Point(218, 763)
        Me.ATWC_CoolDefrostRCD.Name = "ATWC_CoolDefrostRCD"
        Me.ATWC_CoolDefrostRCD.Size = New System.Drawing.Size(396, 634)
        Me.ATWC_CoolDefrostRCD.TabIndex = 400
        Me.ATWC_CoolDefrostRCD.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepPink
        Me.Label2.Location = New System.Drawing.Point(488, 637)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 401
        Me.Label2.Text = "EEV3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(496, 717)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 402
        Me.Label4.Text = "EEV4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentPosition3
        '
        Me.CurrentPosition3.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition3.ForeColor = System.Drawing.Color.DeepPink
        Me.CurrentPosition3.Location = New System.Drawing.Point(463, 658)
        Me.CurrentPosition3.Name = "CurrentPosition3"
        Me.CurrentPosition3.Size = New System.Drawing.Size(50, 16)
        Me.CurrentPosition3.TabIndex = 403
        Me.CurrentPosition3.Text = "0.0"
        Me.CurrentPosition3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DeepPink
        Me.Label6.Location = New System.Drawing.Point(513, 658)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 16)
        Me.Label6.TabIndex = 404
        Me.Label6.Text = "%"
        '
        'CurrentPosition4
        '
        Me.CurrentPosition4.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.CurrentPosition4.Location = New System.Drawing.Point(510, 741)
        Me.CurrentPosition4.Name = "CurrentPosition4"
        Me.CurrentPosition4.Size = New System.Drawing.Size(50, 16)
        Me.CurrentPosition4.TabIndex = 406
        Me.CurrentPosition4.Text = "0.0"
        Me.CurrentPosition4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(565, 741)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 16)
        Me.Label10.TabIndex = 405
        Me.Label10.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(657, 452)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 16)
        Me.Label5.TabIndex = 407
        Me.Label5.Text = "%"
        '
        'ODFanSpeed
        '
        Me.ODFanSpeed.BackColor = System.Drawing.Color.Transparent
        Me.ODFanSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ODFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODFanSpeed.ForeColor = System.Drawing.Color.Green
        Me.ODFanSpeed.Location = New System.Drawing.Point(608, 452)
        Me.ODFanSpeed.Name = "ODFanSpeed"
        Me.ODFanSpeed.Size = New System.Drawing.Size(50, 16)
        Me.ODFanSpeed.TabIndex = 408
        Me.ODFanSpeed.Text = "0.0"
        Me.ODFanSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel14
        '
        Me.UnitsLabel14.AutoSize = True
        Me.UnitsLabel14.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.UnitsLabel14.ForeColor = System.Drawing.Color.Brown
        Me.UnitsLabel14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UnitsLabel14.Location = New System.Drawing.Point(509, 508)
        Me.UnitsLabel14.Name = "UnitsLabel14"
        Me.UnitsLabel14.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel14.TabIndex = 409
        Me.UnitsLabel14.Text = "°F"
        '
        'OutsideTemp
        '
        Me.OutsideTemp.BackColor = System.Drawing.Color.Transparent
        Me.OutsideTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutsideTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsideTemp.ForeColor = System.Drawing.Color.Brown
        Me.OutsideTemp.Location = New System.Drawing.Point(457, 508)
        Me.OutsideTemp.Name = "OutsideTemp"
        Me.OutsideTemp.Size = New System.Drawing.Size(50, 16)
        Me.OutsideTemp.TabIndex = 410
        Me.OutsideTemp.Text = "0.0"
        Me.OutsideTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EvaporatingTemp1
        '
        Me.EvaporatingTemp1.BackColor = System.Drawing.Color.Transparent
        Me.EvaporatingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp1.ForeColor = System.Drawing.Color.Blue
        Me.EvaporatingTemp1.Location = New System.Drawing.Point(492, 289)
        Me.EvaporatingTemp1.Name = "EvaporatingTemp1"
        Me.EvaporatingTemp1.Size = New System.Drawing.Size(50, 16)
        Me.EvaporatingTemp1.TabIndex = 412
        Me.EvaporatingTemp1.Text = "0.0"
        Me.EvaporatingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(451, 289)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 413
        Me.Label21.Text = "EV1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel15
        '
        Me.UnitsLabel15.AutoSize = True
        Me.UnitsLabel15.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel15.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel15.Location = New System.Drawing.Point(544, 289)
        Me.UnitsLabel15.Name = "UnitsLabel15"
        Me.UnitsLabel15.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel15.TabIndex = 411
        Me.UnitsLabel15.Text = "°F"
        '
        'VaporLineTemp1
        '
        Me.VaporLineTemp1.BackColor = System.Drawing.Color.Transparent
        Me.VaporLineTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.VaporLineTemp1.Location = New System.Drawing.Point(492, 307)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(50, 16)
        Me.VaporLineTemp1.TabIndex = 415
        Me.VaporLineTemp1.Text = "0.0"
        Me.VaporLineTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label23.Location = New System.Drawing.Point(451, 307)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 16)
        Me.Label23.TabIndex = 416
        Me.Label23.Text = "SL1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel16
        '
        Me.UnitsLabel16.AutoSize = True
        Me.UnitsLabel16.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel16.ForeColor = System.Drawing.Color.DodgerBlue
        Me.UnitsLabel16.Location = New System.Drawing.Point(544, 307)
        Me.UnitsLabel16.Name = "UnitsLabel16"
        Me.UnitsLabel16.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel16.TabIndex = 414
        Me.UnitsLabel16.Text = "°F"
        '
        'VaporLineTemp2
        '
        Me.VaporLineTemp2.BackColor = System.Drawing.Color.Transparent
        Me.VaporLineTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VaporLineTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.VaporLineTemp2.Location = New System.Drawing.Point(492, 178)
        Me.VaporLineTemp2.Name = "VaporLineTemp2"
        Me.VaporLineTemp2.Size = New System.Drawing.Size(50, 16)
        Me.VaporLineTemp2.TabIndex = 421
        Me.VaporLineTemp2.Text = "0.0"
        Me.VaporLineTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label25.Location = New System.Drawing.Point(451, 178)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 16)
        Me.Label25.TabIndex = 422
        Me.Label25.Text = "SL2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel18
        '
        Me.UnitsLabel18.AutoSize = True
        Me.UnitsLabel18.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel18.ForeColor = System.Drawing.Color.DodgerBlue
        Me.UnitsLabel18.Location = New System.Drawing.Point(544, 178)
        Me.UnitsLabel18.Name = "UnitsLabel18"
        Me.UnitsLabel18.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel18.TabIndex = 420
        Me.UnitsLabel18.Text = "°F"
        '
        'EvaporatingTemp2
        '
        Me.EvaporatingTemp2.BackColor = System.Drawing.Color.Transparent
        Me.EvaporatingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp2.ForeColor = System.Drawing.Color.Blue
        Me.EvaporatingTemp2.Location = New System.Drawing.Point(492, 160)
        Me.EvaporatingTemp2.Name = "EvaporatingTemp2"
        Me.EvaporatingTemp2.Size = New System.Drawing.Size(50, 16)
        Me.EvaporatingTemp2.TabIndex = 418
        Me.EvaporatingTemp2.Text = "0.0"
        Me.EvaporatingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(451, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 419
        Me.Label28.Text = "EV2"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel17
        '
        Me.UnitsLabel17.AutoSize = True
        Me.UnitsLabel17.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel17.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel17.Location = New System.Drawing.Point(544, 160)
        Me.UnitsLabel17.Name = "UnitsLabel17"
        Me.UnitsLabel17.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel17.TabIndex = 417
        Me.UnitsLabel17.Text = "°F"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(131, 261)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 425
        Me.Label8.Text = "CD2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel19
        '
        Me.UnitsLabel19.AutoSize = True
        Me.UnitsLabel19.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel19.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel19.Location = New System.Drawing.Point(227, 261)
        Me.UnitsLabel19.Name = "UnitsLabel19"
        Me.UnitsLabel19.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel19.TabIndex = 423
        Me.UnitsLabel19.Text = "°F"
        '
        'CondensingTemp2
        '
        Me.CondensingTemp2.BackColor = System.Drawing.Color.Transparent
        Me.CondensingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp2.ForeColor = System.Drawing.Color.Red
        Me.CondensingTemp2.Location = New System.Drawing.Point(171, 260)
        Me.CondensingTemp2.Name = "CondensingTemp2"
        Me.CondensingTemp2.Size = New System.Drawing.Size(50, 16)
        Me.CondensingTemp2.TabIndex = 424
        Me.CondensingTemp2.Text = "0.0"
        Me.CondensingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(263, 304)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 428
        Me.Label24.Text = "CD1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel20
        '
        Me.UnitsLabel20.AutoSize = True
        Me.UnitsLabel20.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel20.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel20.Location = New System.Drawing.Point(359, 304)
        Me.UnitsLabel20.Name = "UnitsLabel20"
        Me.UnitsLabel20.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel20.TabIndex = 426
        Me.UnitsLabel20.Text = "°F"
        '
        'CondensingTemp1
        '
        Me.CondensingTemp1.BackColor = System.Drawing.Color.Transparent
        Me.CondensingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp1.ForeColor = System.Drawing.Color.Red
        Me.CondensingTemp1.Location = New System.Drawing.Point(303, 303)
        Me.CondensingTemp1.Name = "CondensingTemp1"
        Me.CondensingTemp1.Size = New System.Drawing.Size(50, 16)
        Me.CondensingTemp1.TabIndex = 427
        Me.CondensingTemp1.Text = "0.0"
        Me.CondensingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedEEV2
        '
        Me.LedEEV2.Image = My.Resources.Resources.green_16
        Me.LedEEV2.Location = New System.Drawing.Point(47, 601)
        Me.LedEEV2.Name = "LedEEV2"
        Me.LedEEV2.Size = New System.Drawing.Size(16, 16)
        Me.LedEEV2.TabIndex = 431
        Me.LedEEV2.TabStop = False
        Me.LedEEV2.Visible = False
        '
        'LedEEV3
        '
        Me.LedEEV3.Image = My.Resources.Resources.green_16
        Me.LedEEV3.Location = New System.Drawing.Point(532, 637)
        Me.LedEEV3.Name = "LedEEV3"
        Me.LedEEV3.Size = New System.Drawing.Size(16, 16)
        Me.LedEEV3.TabIndex = 432
        Me.LedEEV3.TabStop = False
        Me.LedEEV3.Visible = False
        '
        'LedEEV4
        '
        Me.LedEEV4.Image = My.Resources.Resources.green_16
        Me.LedEEV4.Location = New System.Drawing.Point(542, 717)
        Me.LedEEV4.Name = "LedEEV4"
        Me.LedEEV4.Size = New System.Drawing.Size(16, 16)
        Me.LedEEV4.TabIndex = 433
        Me.LedEEV4.TabStop = False
        Me.LedEEV4.Visible = False
        '
        'LedEEV1
        '
        Me.LedEEV1.Image = My.Resources.Resources.green_16
        Me.LedEEV1.Location = New System.Drawing.Point(134, 713)
        Me.LedEEV1.Name = "LedEEV1"
        Me.LedEEV1.Size = New System.Drawing.Size(16, 16)
        Me.LedEEV1.TabIndex = 434
        Me.LedEEV1.TabStop = False
        Me.LedEEV1.Visible = False
        '
        'LedSOL2
        '
        Me.LedSOL2.Image = My.Resources.Resources.green_16
        Me.LedSOL2.Location = New System.Drawing.Point(203, 703)
        Me.LedSOL2.Name = "LedSOL2"
        Me.LedSOL2.Size = New System.Drawing.Size(16, 16)
        Me.LedSOL2.TabIndex = 435
        Me.LedSOL2.TabStop = False
        Me.LedSOL2.Visible = False
        '
        'LedRV2
        '
        Me.LedRV2.Image = My.Resources.Resources.green_16
        Me.LedRV2.Location = New System.Drawing.Point(135, 119)
        Me.LedRV2.Name = "LedRV2"
        Me.LedRV2.Size = New System.Drawing.Size(16, 16)
        Me.LedRV2.TabIndex = 436
        Me.LedRV2.TabStop = False
        Me.LedRV2.Visible = False
        '
        'frmViewHP_ATWC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.ATWC_CASCADE
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(684, 791)
        Me.Controls.Add(Me.LedRV2)
        Me.Controls.Add(Me.LedSOL2)
        Me.Controls.Add(Me.LedEEV1)
        Me.Controls.Add(Me.LedEEV4)
        Me.Controls.Add(Me.LedEEV3)
        Me.Controls.Add(Me.LedEEV2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.UnitsLabel20)
        Me.Controls.Add(Me.CondensingTemp1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.UnitsLabel19)
        Me.Controls.Add(Me.CondensingTemp2)
        Me.Controls.Add(Me.VaporLineTemp2)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.UnitsLabel18)
        Me.Controls.Add(Me.EvaporatingTemp2)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.UnitsLabel17)
        Me.Controls.Add(Me.VaporLineTemp1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.UnitsLabel16)
        Me.Controls.Add(Me.EvaporatingTemp1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.UnitsLabel15)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.UnitsLabel14)
        Me.Controls.Add(Me.SH1_Value)
        Me.Controls.Add(Me.UnitsLabel13)
        Me.Controls.Add(Me.OutsideTemp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ODFanSpeed)
        Me.Controls.Add(Me.CurrentPosition4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CurrentPosition3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ATWC_CoolDefrostRCD)
        Me.Controls.Add(Me.ATWC_WarmWeatherRCD)
        Me.Controls.Add(Me.ATWC_CascadeRCD)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.LPS1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CurrentPosition1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.UnitsLabel7)
        Me.Controls.Add(Me.UnitsLabel101)
        Me.Controls.Add(Me.CurrentPosition2)
        Me.Controls.Add(Me.UnitsLabel8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.HPS1)
        Me.Controls.Add(Me.S2_OnAlarm_Label)
        Me.Controls.Add(Me.LedStage1)
        Me.Controls.Add(Me.LedStage2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.S1_OnAlarm_Label)
        Me.Controls.Add(Me.SH2_Value)
        Me.Controls.Add(Me.UnitsLabel12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.I_DELTA)
        Me.Controls.Add(Me.AI_0)
        Me.Controls.Add(Me.I_OUT)
        Me.Controls.Add(Me.UnitsLabel10)
        Me.Controls.Add(Me.I_IN)
        Me.Controls.Add(Me.UnitsLabel9)
        Me.Controls.Add(Me.HPS2)
        Me.Controls.Add(Me.LEDSystemMode)
        Me.Controls.Add(Me.WhiteOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.UnitsLabel100)
        Me.Controls.Add(Me.LPS2)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.AI_1)
        Me.Controls.Add(Me.GrnOn24)
        Me.Controls.Add(Me.YelOff24)
        Me.Controls.Add(Me.BlueOff24)
        Me.Controls.Add(Me.RedOff24)
        Me.Controls.Add(Me.GrnOff24)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.YelOn24)
        Me.Controls.Add(Me.BlueOn24)
        Me.Controls.Add(Me.RedOn24)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.I_INLabel)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.I_OUTLabel)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.COMW_HAC_Picture)
        Me.Controls.Add(Me.SystemModeHeatLabel)
        Me.Controls.Add(Me.SystemModeCoolLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmViewHP_ATWC"
        Me.Text = "ATWC Operation"
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDSystemMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMW_HAC_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ATWC_CascadeRCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ATWC_WarmWeatherRCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ATWC_CoolDefrostRCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedEEV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedEEV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedEEV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedEEV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedSOL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents I_DELTA As System.Windows.Forms.Label
    Friend WithEvents I_OUT As System.Windows.Forms.Label
    Friend WithEvents I_IN As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SH2_Value As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel12 As System.Windows.Forms.Label
    Friend WithEvents LedStage2 As System.Windows.Forms.PictureBox
    Friend WithEvents UnitsLabel10 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel9 As System.Windows.Forms.Label
    Friend WithEvents S2_OnAlarm_Label As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel100 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel101 As System.Windows.Forms.Label
    Friend WithEvents HPS2 As System.Windows.Forms.Label
    Friend WithEvents AI_1 As System.Windows.Forms.Label
    Friend WithEvents LPS2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SH1_Value As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel13 As System.Windows.Forms.Label
    Friend WithEvents LedStage1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel8 As System.Windows.Forms.Label
    Friend WithEvents HPS1 As System.Windows.Forms.Label
    Friend WithEvents AI_0 As System.Windows.Forms.Label
    Friend WithEvents LPS1 As System.Windows.Forms.Label
    Friend WithEvents S1_OnAlarm_Label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel7 As System.Windows.Forms.Label
    Friend WithEvents LEDSystemMode As System.Windows.Forms.PictureBox
    Friend WithEvents WhiteOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents UnitsLabel6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents I_INLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
    Friend WithEvents I_OUTLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents COMW_HAC_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents SystemModeHeatLabel As System.Windows.Forms.Label
    Friend WithEvents SystemModeCoolLabel As System.Windows.Forms.Label
    Friend WithEvents ATWC_CascadeRCD As System.Windows.Forms.PictureBox
    Friend WithEvents ATWC_WarmWeatherRCD As System.Windows.Forms.PictureBox
    Friend WithEvents ATWC_CoolDefrostRCD As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ODFanSpeed As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel14 As System.Windows.Forms.Label
    Friend WithEvents OutsideTemp As System.Windows.Forms.Label
    Friend WithEvents EvaporatingTemp1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel15 As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel16 As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel18 As System.Windows.Forms.Label
    Friend WithEvents EvaporatingTemp2 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel17 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel19 As System.Windows.Forms.Label
    Friend WithEvents CondensingTemp2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel20 As System.Windows.Forms.Label
    Friend WithEvents CondensingTemp1 As System.Windows.Forms.Label
    Friend WithEvents LedEEV2 As System.Windows.Forms.PictureBox
    Friend WithEvents LedEEV3 As System.Windows.Forms.PictureBox
    Friend WithEvents LedEEV4 As System.Windows.Forms.PictureBox
    Friend WithEvents LedEEV1 As System.Windows.Forms.PictureBox
    Friend WithEvents LedSOL2 As System.Windows.Forms.PictureBox
    Friend WithEvents LedRV2 As System.Windows.Forms.PictureBox
End Class
