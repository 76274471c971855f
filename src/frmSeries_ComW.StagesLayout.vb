Imports System.Windows.Forms
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	''' <summary>
	''' Method InitializeComponentPart2.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_ComW))
        Me.EEV1_Position_Group.TabStop = False
        Me.EEV1_Position_Group.Text = "     EEV1 Position"
        Me.InServiceMode1LED.Image = Global.ALLETO.My.Resources.Resources.red_24_on
        Me.InServiceMode1LED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InServiceMode1LED.Location = New System.Drawing.Point(76, 31)
        Me.InServiceMode1LED.Name = "InServiceMode1LED"
        Me.InServiceMode1LED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceMode1LED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InServiceMode1LED.TabIndex = 403
        Me.InServiceMode1LED.TabStop = False
        Me.InServiceMode1LED.Visible = False
        Me.EEV1Led.Image = CType(resources.GetObject("EEV1Led.Image"), System.Drawing.Image)
        Me.EEV1Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EEV1Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV1Led.Name = "EEV1Led"
        Me.EEV1Led.Size = New System.Drawing.Size(18, 18)
        Me.EEV1Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EEV1Led.TabIndex = 397
        Me.EEV1Led.TabStop = False
        Me.Service1Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service1Button.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Service1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service1Button.ForeColor = System.Drawing.Color.Red
        Me.Service1Button.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.Service1Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Service1Button.Location = New System.Drawing.Point(8, 24)
        Me.Service1Button.Name = "Service1Button"
        Me.Service1Button.Size = New System.Drawing.Size(97, 38)
        Me.Service1Button.TabIndex = 204
        Me.Service1Button.Text = "SERVICE"
        Me.Service1Button.UseVisualStyleBackColor = True
        Me.A_EEV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_EEV1.Checked = True
        Me.A_EEV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_EEV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EEV1.ForeColor = System.Drawing.Color.Black
        Me.A_EEV1.Image = CType(resources.GetObject("A_EEV1.Image"), System.Drawing.Image)
        Me.A_EEV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV1.Location = New System.Drawing.Point(188, 39)
        Me.A_EEV1.Name = "A_EEV1"
        Me.A_EEV1.Size = New System.Drawing.Size(54, 26)
        Me.A_EEV1.TabIndex = 175
        Me.A_EEV1.Text = "Auto"
        Me.A_EEV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV1.UseVisualStyleBackColor = True
        Me.EEV1ManualPosition.AcceptsReturn = True
        Me.EEV1ManualPosition.BackColor = System.Drawing.Color.White
        Me.EEV1ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.EEV1ManualPosition.Location = New System.Drawing.Point(246, 42)
        Me.EEV1ManualPosition.Name = "EEV1ManualPosition"
        Me.EEV1ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.EEV1ManualPosition.TabIndex = 174
        Me.EEV1ManualPosition.Text = "0"
        Me.EEV1ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(119, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 16)
        Me.Label26.TabIndex = 176
        Me.Label26.Text = "Override "
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(126, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "Current"
        Me.EEV1ManualPositionPCTLabel.AutoSize = True
        Me.EEV1ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.EEV1ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.EEV1ManualPositionPCTLabel.Name = "EEV1ManualPositionPCTLabel"
        Me.EEV1ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.EEV1ManualPositionPCTLabel.TabIndex = 118
        Me.EEV1ManualPositionPCTLabel.Text = "%"
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(300, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "%"
        Me.EEV1CurrentPosition.BackColor = System.Drawing.Color.White
        Me.EEV1CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.EEV1CurrentPosition.Location = New System.Drawing.Point(246, 14)
        Me.EEV1CurrentPosition.Name = "EEV1CurrentPosition"
        Me.EEV1CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.EEV1CurrentPosition.TabIndex = 394
        Me.EEV1CurrentPosition.Text = "0.0"
        Me.EEV1CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV1CurrentSteps.BackColor = System.Drawing.Color.White
        Me.EEV1CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.EEV1CurrentSteps.Location = New System.Drawing.Point(186, 14)
        Me.EEV1CurrentSteps.Name = "EEV1CurrentSteps"
        Me.EEV1CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.EEV1CurrentSteps.TabIndex = 396
        Me.EEV1CurrentSteps.Text = "0"
        Me.EEV1CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Pressures1_Group.Controls.Add(Me.HPS1_AlarmLED)
        Me.Pressures1_Group.Controls.Add(Me.dP1)
        Me.Pressures1_Group.Controls.Add(Me.LPS1_AlarmLED)
        Me.Pressures1_Group.Controls.Add(Me.dP1Label)
        Me.Pressures1_Group.Controls.Add(Me.LPS1)
        Me.Pressures1_Group.Controls.Add(Me.CompressionRatio1)
        Me.Pressures1_Group.Controls.Add(Me.Label24)
        Me.Pressures1_Group.Controls.Add(Me.A_LPS1)
        Me.Pressures1_Group.Controls.Add(Me.A_HPS1)
        Me.Pressures1_Group.Controls.Add(Me.Label7)
        Me.Pressures1_Group.Controls.Add(Me.HPS1)
        Me.Pressures1_Group.Controls.Add(Me.UnitsLabel2)
        Me.Pressures1_Group.Controls.Add(Me.UnitsLabel1)
        Me.Pressures1_Group.Controls.Add(Me.Label13)
        Me.Pressures1_Group.Controls.Add(Me.SuctionLabel)
        Me.Pressures1_Group.Controls.Add(Me.S1AlarmIgnoreLabel)
        Me.Pressures1_Group.Controls.Add(Me.LPS1_Count)
        Me.Pressures1_Group.Controls.Add(Me.HPS1_Count)
        Me.Pressures1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressures1_Group.ForeColor = System.Drawing.Color.Black
        Me.Pressures1_Group.Location = New System.Drawing.Point(8, 234)
        Me.Pressures1_Group.Name = "Pressures1_Group"
        Me.Pressures1_Group.Size = New System.Drawing.Size(325, 85)
        Me.Pressures1_Group.TabIndex = 161
        Me.Pressures1_Group.TabStop = False
        Me.Pressures1_Group.Text = "Refrigeration Pressures"
        Me.HPS1_AlarmLED.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.HPS1_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HPS1_AlarmLED.Location = New System.Drawing.Point(247, 55)
        Me.HPS1_AlarmLED.Name = "HPS1_AlarmLED"
        Me.HPS1_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.HPS1_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HPS1_AlarmLED.TabIndex = 403
        Me.HPS1_AlarmLED.TabStop = False
        Me.dP1.BackColor = System.Drawing.Color.White
        Me.dP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP1.ForeColor = System.Drawing.Color.Black
        Me.dP1.Location = New System.Drawing.Point(36, 41)
        Me.dP1.Name = "dP1"
        Me.dP1.Size = New System.Drawing.Size(40, 20)
        Me.dP1.TabIndex = 397
        Me.dP1.Text = "0.0"
        Me.dP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LPS1_AlarmLED.Image = Global.ALLETO.My.Resources.Resources.blue_24
        Me.LPS1_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LPS1_AlarmLED.Location = New System.Drawing.Point(247, 23)
        Me.LPS1_AlarmLED.Name = "LPS1_AlarmLED"
        Me.LPS1_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.LPS1_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LPS1_AlarmLED.TabIndex = 371
        Me.LPS1_AlarmLED.TabStop = False
        Me.dP1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP1Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dP1Label.Location = New System.Drawing.Point(10, 42)
        Me.dP1Label.Name = "dP1Label"
        Me.dP1Label.Size = New System.Drawing.Size(24, 16)
        Me.dP1Label.TabIndex = 396
        Me.dP1Label.Text = "dP"
        Me.dP1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CompressionRatio1.BackColor = System.Drawing.Color.White
        Me.CompressionRatio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompressionRatio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressionRatio1.ForeColor = System.Drawing.Color.Black
        Me.CompressionRatio1.Location = New System.Drawing.Point(201, 41)
        Me.CompressionRatio1.Name = "CompressionRatio1"
        Me.CompressionRatio1.Size = New System.Drawing.Size(35, 20)
        Me.CompressionRatio1.TabIndex = 391
        Me.CompressionRatio1.Text = "0.0"
        Me.CompressionRatio1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(161, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 390
        Me.Label24.Text = "Ratio"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LPS1.Checked = True
        Me.A_LPS1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LPS1.Image = CType(resources.GetObject("A_LPS1.Image"), System.Drawing.Image)
        Me.A_LPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS1.Location = New System.Drawing.Point(82, 20)
        Me.A_LPS1.Name = "A_LPS1"
        Me.A_LPS1.Size = New System.Drawing.Size(54, 26)
        Me.A_LPS1.TabIndex = 102
        Me.A_LPS1.Text = "Auto"
        Me.A_LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LPS1.UseVisualStyleBackColor = True
        Me.A_HPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_HPS1.Checked = True
        Me.A_HPS1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_HPS1.Image = CType(resources.GetObject("A_HPS1.Image"), System.Drawing.Image)
        Me.A_HPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HPS1.Location = New System.Drawing.Point(82, 55)
        Me.A_HPS1.Name = "A_HPS1"
        Me.A_HPS1.Size = New System.Drawing.Size(54, 26)
        Me.A_HPS1.TabIndex = 98
        Me.A_HPS1.Text = "Auto"
        Me.A_HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HPS1.UseVisualStyleBackColor = True
        Me.LPS1_Count.BackColor = System.Drawing.Color.White
        Me.LPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1_Count.ForeColor = System.Drawing.Color.Black
        Me.LPS1_Count.Location = New System.Drawing.Point(289, 25)
        Me.LPS1_Count.Name = "LPS1_Count"
        Me.LPS1_Count.Size = New System.Drawing.Size(25, 21)
        Me.LPS1_Count.TabIndex = 394
        Me.LPS1_Count.Text = "0"
        Me.LPS1_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HPS1_Count.BackColor = System.Drawing.Color.White
        Me.HPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1_Count.ForeColor = System.Drawing.Color.Black
        Me.HPS1_Count.Location = New System.Drawing.Point(289, 57)
        Me.HPS1_Count.Name = "HPS1_Count"
        Me.HPS1_Count.Size = New System.Drawing.Size(25, 21)
        Me.HPS1_Count.TabIndex = 395
        Me.HPS1_Count.Text = "0"
        Me.HPS1_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(112, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 32)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "Demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y1A)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S2DemandLabel.AutoSize = True
        Me.S2DemandLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2DemandLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2DemandLabel.Location = New System.Drawing.Point(112, 20)
        Me.S2DemandLabel.Name = "S2DemandLabel"
        Me.S2DemandLabel.Size = New System.Drawing.Size(65, 32)
        Me.S2DemandLabel.TabIndex = 170
        Me.S2DemandLabel.Text = "Demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y2A)"
        Me.S2DemandLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S2_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2_OnAlarm_Label.Location = New System.Drawing.Point(210, 14)
        Me.S2_OnAlarm_Label.Name = "S2_OnAlarm_Label"
        Me.S2_OnAlarm_Label.Size = New System.Drawing.Size(72, 42)
        Me.S2_OnAlarm_Label.TabIndex = 176
        Me.S2_OnAlarm_Label.Text = "ON"
        Me.S2_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Compressor1Group.Controls.Add(Me.SC1_OverrideButton)
        Me.Compressor1Group.Controls.Add(Me.Label10)
        Me.Compressor1Group.Controls.Add(Me.SC_Timer1Label)
        Me.Compressor1Group.Controls.Add(Me.Current1Label)
        Me.Compressor1Group.Controls.Add(Me.Current1UnitsLabel)
        Me.Compressor1Group.Controls.Add(Me.T_Y1A)
        Me.Compressor1Group.Controls.Add(Me.LEDY1A)
        Me.Compressor1Group.Controls.Add(Me.Label9)
        Me.Compressor1Group.Controls.Add(Me.S1_OnAlarm_Label)
        Me.Compressor1Group.Controls.Add(Me.LedStage1)
        Me.Compressor1Group.Controls.Add(Me.SC_Timer1)
        Me.Compressor1Group.Controls.Add(Me.S1amps)
        Me.Compressor1Group.Controls.Add(Me.Stage1Timer)
        Me.Compressor1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor1Group.ForeColor = System.Drawing.Color.Black
        Me.Compressor1Group.Location = New System.Drawing.Point(8, 17)
        Me.Compressor1Group.Name = "Compressor1Group"
        Me.Compressor1Group.Size = New System.Drawing.Size(324, 108)
        Me.Compressor1Group.TabIndex = 177
        Me.Compressor1Group.TabStop = False
        Me.Compressor1Group.Text = "Compressor Control"
        Me.SC1_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC1_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.SC1_OverrideButton.Location = New System.Drawing.Point(64, 75)
        Me.SC1_OverrideButton.Name = "SC1_OverrideButton"
        Me.SC1_OverrideButton.Size = New System.Drawing.Size(70, 23)
        Me.SC1_OverrideButton.TabIndex = 375
        Me.SC1_OverrideButton.Text = "Override"
        Me.SC1_OverrideButton.UseVisualStyleBackColor = True
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(239, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 15)
        Me.Label10.TabIndex = 226
        Me.Label10.Text = "Run Time"
        Me.SC_Timer1Label.AutoSize = True
        Me.SC_Timer1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer1Label.Location = New System.Drawing.Point(9, 59)
        Me.SC_Timer1Label.Name = "SC_Timer1Label"
        Me.SC_Timer1Label.Size = New System.Drawing.Size(120, 15)
        Me.SC_Timer1Label.TabIndex = 224
        Me.SC_Timer1Label.Text = "Short Cycle Timer"
        Me.Current1Label.AutoSize = True
        Me.Current1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current1Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current1Label.Location = New System.Drawing.Point(134, 59)
        Me.Current1Label.Name = "Current1Label"
        Me.Current1Label.Size = New System.Drawing.Size(95, 16)
        Me.Current1Label.TabIndex = 178
        Me.Current1Label.Text = "Current Draw"
        Me.Current1UnitsLabel.AutoSize = True
        Me.Current1UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current1UnitsLabel.ForeColor = System.Drawing.Color.Green
        Me.Current1UnitsLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current1UnitsLabel.Location = New System.Drawing.Point(205, 80)
        Me.Current1UnitsLabel.Name = "Current1UnitsLabel"
        Me.Current1UnitsLabel.Size = New System.Drawing.Size(17, 16)
        Me.Current1UnitsLabel.TabIndex = 178
        Me.Current1UnitsLabel.Text = "A"
        Me.T_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y1A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y1A.Location = New System.Drawing.Point(8, 19)
        Me.T_Y1A.Name = "T_Y1A"
        Me.T_Y1A.Size = New System.Drawing.Size(91, 34)
        Me.T_Y1A.TabIndex = 164
        Me.T_Y1A.Text = "Manual"
        Me.T_Y1A.UseVisualStyleBackColor = True
        Me.LEDY1A.Image = CType(resources.GetObject("LEDY1A.Image"), System.Drawing.Image)
        Me.LEDY1A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDY1A.Location = New System.Drawing.Point(182, 24)
        Me.LEDY1A.Name = "LEDY1A"
        Me.LEDY1A.Size = New System.Drawing.Size(25, 25)
        Me.LEDY1A.TabIndex = 162
        Me.LEDY1A.TabStop = False
        Me.S1_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S1_OnAlarm_Label.Location = New System.Drawing.Point(210, 14)
        Me.S1_OnAlarm_Label.Name = "S1_OnAlarm_Label"
        Me.S1_OnAlarm_Label.Size = New System.Drawing.Size(72, 42)
        Me.S1_OnAlarm_Label.TabIndex = 174
        Me.S1_OnAlarm_Label.Text = "ON"
        Me.S1_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LedStage1.Image = CType(resources.GetObject("LedStage1.Image"), System.Drawing.Image)
        Me.LedStage1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage1.Location = New System.Drawing.Point(284, 24)
        Me.LedStage1.Name = "LedStage1"
        Me.LedStage1.Size = New System.Drawing.Size(25, 25)
        Me.LedStage1.TabIndex = 173
        Me.LedStage1.TabStop = False
        Me.SC_Timer1.BackColor = System.Drawing.Color.White
        Me.SC_Timer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer1.ForeColor = System.Drawing.Color.Black
        Me.SC_Timer1.Location = New System.Drawing.Point(7, 76)
        Me.SC_Timer1.Name = "SC_Timer1"
        Me.SC_Timer1.Size = New System.Drawing.Size(55, 22)
        Me.SC_Timer1.TabIndex = 390
        Me.SC_Timer1.Text = "0:00"
        Me.SC_Timer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.S1amps.BackColor = System.Drawing.Color.White
        Me.S1amps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1amps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1amps.ForeColor = System.Drawing.Color.Green
        Me.S1amps.Location = New System.Drawing.Point(148, 76)
        Me.S1amps.Name = "S1amps"
        Me.S1amps.Size = New System.Drawing.Size(55, 22)
        Me.S1amps.TabIndex = 391
        Me.S1amps.Text = "0.0"
        Me.S1amps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage1Timer.BackColor = System.Drawing.Color.White
        Me.Stage1Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage1Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Timer.ForeColor = System.Drawing.Color.Black
        Me.Stage1Timer.Location = New System.Drawing.Point(242, 77)
        Me.Stage1Timer.Name = "Stage1Timer"
        Me.Stage1Timer.Size = New System.Drawing.Size(65, 22)
        Me.Stage1Timer.TabIndex = 392
        Me.Stage1Timer.Text = "0:00:00"
        Me.Stage1Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(250, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 16)
        Me.Label38.TabIndex = 183
        Me.Label38.Text = "ON"
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(250, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 16)
        Me.Label36.TabIndex = 181
        Me.Label36.Text = "ON"
        Me.Compressor2Group.Controls.Add(Me.SC2_OverrideButton)
        Me.Compressor2Group.Controls.Add(Me.Label15)
        Me.Compressor2Group.Controls.Add(Me.SC_Timer2Label)
        Me.Compressor2Group.Controls.Add(Me.Current2Label)
        Me.Compressor2Group.Controls.Add(Me.Current2UnitsLabel)
        Me.Compressor2Group.Controls.Add(Me.LedStage2)
        Me.Compressor2Group.Controls.Add(Me.S2_OnAlarm_Label)
        Me.Compressor2Group.Controls.Add(Me.LEDY2A)
        Me.Compressor2Group.Controls.Add(Me.S2DemandLabel)
        Me.Compressor2Group.Controls.Add(Me.T_Y2A)
        Me.Compressor2Group.Controls.Add(Me.SC_Timer2)
        Me.Compressor2Group.Controls.Add(Me.S2amps)
        Me.Compressor2Group.Controls.Add(Me.Stage2Timer)
        Me.Compressor2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor2Group.ForeColor = System.Drawing.Color.Black
        Me.Compressor2Group.Location = New System.Drawing.Point(9, 17)
        Me.Compressor2Group.Name = "Compressor2Group"
        Me.Compressor2Group.Size = New System.Drawing.Size(325, 108)
        Me.Compressor2Group.TabIndex = 178
        Me.Compressor2Group.TabStop = False
        Me.Compressor2Group.Text = "Compressor Control"
        Me.SC2_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC2_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.SC2_OverrideButton.Location = New System.Drawing.Point(64, 77)
        Me.SC2_OverrideButton.Name = "SC2_OverrideButton"
        Me.SC2_OverrideButton.Size = New System.Drawing.Size(70, 23)
        Me.SC2_OverrideButton.TabIndex = 376
        Me.SC2_OverrideButton.Text = "Override"
        Me.SC2_OverrideButton.UseVisualStyleBackColor = True
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(239, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 15)
        Me.Label15.TabIndex = 228
        Me.Label15.Text = "Run Time"
        Me.SC_Timer2Label.AutoSize = True
        Me.SC_Timer2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer2Label.Location = New System.Drawing.Point(10, 59)
        Me.SC_Timer2Label.Name = "SC_Timer2Label"
        Me.SC_Timer2Label.Size = New System.Drawing.Size(120, 15)
        Me.SC_Timer2Label.TabIndex = 226
        Me.SC_Timer2Label.Text = "Short Cycle Timer"
        Me.Current2Label.AutoSize = True
        Me.Current2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Current2Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current2Label.Location = New System.Drawing.Point(134, 59)
        Me.Current2Label.Name = "Current2Label"
        Me.Current2Label.Size = New System.Drawing.Size(95, 16)
        Me.Current2Label.TabIndex = 180
        Me.Current2Label.Text = "Current Draw"
        Me.Current2UnitsLabel.AutoSize = True
        Me.Current2UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Current2UnitsLabel.ForeColor = System.Drawing.Color.Green
        Me.Current2UnitsLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current2UnitsLabel.Location = New System.Drawing.Point(205, 80)
        Me.Current2UnitsLabel.Name = "Current2UnitsLabel"
        Me.Current2UnitsLabel.Size = New System.Drawing.Size(17, 16)
        Me.Current2UnitsLabel.TabIndex = 179
        Me.Current2UnitsLabel.Text = "A"
        Me.LedStage2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LedStage2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage2.Location = New System.Drawing.Point(284, 24)
        Me.LedStage2.Name = "LedStage2"
        Me.LedStage2.Size = New System.Drawing.Size(25, 25)
        Me.LedStage2.TabIndex = 175
        Me.LedStage2.TabStop = False
        Me.LEDY2A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LEDY2A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDY2A.Location = New System.Drawing.Point(182, 24)
        Me.LEDY2A.Name = "LEDY2A"
        Me.LEDY2A.Size = New System.Drawing.Size(25, 25)
        Me.LEDY2A.TabIndex = 169
        Me.LEDY2A.TabStop = False
        Me.T_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y2A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y2A.Location = New System.Drawing.Point(8, 19)
        Me.T_Y2A.Name = "T_Y2A"
        Me.T_Y2A.Size = New System.Drawing.Size(91, 34)
        Me.T_Y2A.TabIndex = 168
        Me.T_Y2A.Text = "Manual"
        Me.T_Y2A.UseVisualStyleBackColor = True
        Me.SC_Timer2.BackColor = System.Drawing.Color.White
        Me.SC_Timer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer2.ForeColor = System.Drawing.Color.Black
        Me.SC_Timer2.Location = New System.Drawing.Point(7, 77)
        Me.SC_Timer2.Name = "SC_Timer2"
        Me.SC_Timer2.Size = New System.Drawing.Size(55, 22)
        Me.SC_Timer2.TabIndex = 393
        Me.SC_Timer2.Text = "0:00"
        Me.SC_Timer2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.S2amps.BackColor = System.Drawing.Color.White
        Me.S2amps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2amps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2amps.ForeColor = System.Drawing.Color.Green
        Me.S2amps.Location = New System.Drawing.Point(148, 77)
        Me.S2amps.Name = "S2amps"
        Me.S2amps.Size = New System.Drawing.Size(55, 22)
        Me.S2amps.TabIndex = 394
        Me.S2amps.Text = "0.0"
        Me.S2amps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage2Timer.BackColor = System.Drawing.Color.White
        Me.Stage2Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Timer.ForeColor = System.Drawing.Color.Black
        Me.Stage2Timer.Location = New System.Drawing.Point(242, 78)
        Me.Stage2Timer.Name = "Stage2Timer"
        Me.Stage2Timer.Size = New System.Drawing.Size(65, 22)
        Me.Stage2Timer.TabIndex = 395
        Me.Stage2Timer.Text = "0:00:00"
        Me.Stage2Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(250, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 16)
        Me.Label50.TabIndex = 190
        Me.Label50.Text = "ON"
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(113, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 16)
        Me.Label39.TabIndex = 188
        Me.Label39.Text = "Demand"
        Me.DHW1_Group.Controls.Add(Me.LedDHW1_EN)
        Me.DHW1_Group.Controls.Add(Me.Label39)
        Me.DHW1_Group.Controls.Add(Me.T_DHW1_EN)
        Me.DHW1_Group.Controls.Add(Me.LedDHW1)
        Me.DHW1_Group.Controls.Add(Me.Label36)
        Me.DHW1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHW1_Group.ForeColor = System.Drawing.Color.Black
        Me.DHW1_Group.Location = New System.Drawing.Point(8, 127)
        Me.DHW1_Group.Name = "DHW1_Group"
        Me.DHW1_Group.Size = New System.Drawing.Size(324, 52)
        Me.DHW1_Group.TabIndex = 189
        Me.DHW1_Group.TabStop = False
        Me.DHW1_Group.Text = "DHW Control"
        Me.LedDHW1_EN.Image = CType(resources.GetObject("LedDHW1_EN.Image"), System.Drawing.Image)
        Me.LedDHW1_EN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW1_EN.Location = New System.Drawing.Point(182, 20)
        Me.LedDHW1_EN.Name = "LedDHW1_EN"
        Me.LedDHW1_EN.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW1_EN.TabIndex = 192
        Me.LedDHW1_EN.TabStop = False
        Me.T_DHW1_EN.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DHW1_EN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_DHW1_EN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DHW1_EN.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.T_DHW1_EN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_DHW1_EN.Location = New System.Drawing.Point(8, 19)
        Me.T_DHW1_EN.Name = "T_DHW1_EN"
        Me.T_DHW1_EN.Size = New System.Drawing.Size(91, 26)
        Me.T_DHW1_EN.TabIndex = 191
        Me.T_DHW1_EN.Text = "Manual"
        Me.T_DHW1_EN.UseVisualStyleBackColor = True
        Me.LedDHW1.Image = CType(resources.GetObject("LedDHW1.Image"), System.Drawing.Image)
        Me.LedDHW1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW1.Location = New System.Drawing.Point(284, 19)
        Me.LedDHW1.Name = "LedDHW1"
        Me.LedDHW1.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW1.TabIndex = 185
        Me.LedDHW1.TabStop = False
        Me.Stage1Group.BackColor = System.Drawing.SystemColors.Control
        Me.Stage1Group.Controls.Add(Me.ReversingValve1_Group)
        Me.Stage1Group.Controls.Add(Me.Compressor1Group)
        Me.Stage1Group.Controls.Add(Me.Temperatures1_Group)
        Me.Stage1Group.Controls.Add(Me.EEV1_Position_Group)
        Me.Stage1Group.Controls.Add(Me.DHW1_Group)
        Me.Stage1Group.Controls.Add(Me.Pressures1_Group)
        Me.Stage1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1Group.Location = New System.Drawing.Point(6, 62)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(342, 542)
        Me.Stage1Group.TabIndex = 194
        Me.Stage1Group.TabStop = False
        Me.Stage1Group.Text = "STAGE 1"
        Me.ReversingValve1_Group.Controls.Add(Me.RV1DisabledLED)
        Me.ReversingValve1_Group.Controls.Add(Me.LedRV1)
        Me.ReversingValve1_Group.Controls.Add(Me.A_RV1)
        Me.ReversingValve1_Group.Controls.Add(Me.T_RV1)
        Me.ReversingValve1_Group.Controls.Add(Me.Label38)
        Me.ReversingValve1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReversingValve1_Group.ForeColor = System.Drawing.Color.Black
        Me.ReversingValve1_Group.Location = New System.Drawing.Point(8, 184)
        Me.ReversingValve1_Group.Name = "ReversingValve1_Group"
        Me.ReversingValve1_Group.Size = New System.Drawing.Size(324, 48)
        Me.ReversingValve1_Group.TabIndex = 201
        Me.ReversingValve1_Group.TabStop = False
        Me.ReversingValve1_Group.Text = "Reversing Valve (RV1)"
        Me.RV1DisabledLED.BackColor = System.Drawing.Color.Transparent
        Me.RV1DisabledLED.Image = CType(resources.GetObject("RV1DisabledLED.Image"), System.Drawing.Image)
        Me.RV1DisabledLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RV1DisabledLED.Location = New System.Drawing.Point(284, 15)
        Me.RV1DisabledLED.Name = "RV1DisabledLED"
        Me.RV1DisabledLED.Size = New System.Drawing.Size(25, 25)
        Me.RV1DisabledLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RV1DisabledLED.TabIndex = 370
        Me.RV1DisabledLED.TabStop = False
        Me.RV1DisabledLED.Visible = False
        Me.LedRV1.Image = CType(resources.GetObject("LedRV1.Image"), System.Drawing.Image)
        Me.LedRV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedRV1.Location = New System.Drawing.Point(284, 15)
        Me.LedRV1.Name = "LedRV1"
        Me.LedRV1.Size = New System.Drawing.Size(25, 25)
        Me.LedRV1.TabIndex = 192
        Me.LedRV1.TabStop = False
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV1.Checked = True
        Me.A_RV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV1.Image = CType(resources.GetObject("A_RV1.Image"), System.Drawing.Image)
        Me.A_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV1.Location = New System.Drawing.Point(175, 15)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(54, 26)
        Me.A_RV1.TabIndex = 192
        Me.A_RV1.Text = "Auto"
        Me.A_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV1.UseVisualStyleBackColor = True
        Me.T_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_RV1.Image = CType(resources.GetObject("T_RV1.Image"), System.Drawing.Image)
        Me.T_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV1.Location = New System.Drawing.Point(8, 16)
        Me.T_RV1.Name = "T_RV1"
        Me.T_RV1.Size = New System.Drawing.Size(91, 26)
        Me.T_RV1.TabIndex = 203
        Me.T_RV1.Text = "Manual"
        Me.T_RV1.UseVisualStyleBackColor = True
        Me.Stage2Group.Controls.Add(Me.ReversingValve2_Group)
        Me.Stage2Group.Controls.Add(Me.Compressor2Group)
        Me.Stage2Group.Controls.Add(Me.DHW2_Group)
        Me.Stage2Group.Controls.Add(Me.Pressures2_Group)
        Me.Stage2Group.Controls.Add(Me.Temperatures2_Group)
        Me.Stage2Group.Controls.Add(Me.EEV2_Position_Group)
        Me.Stage2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2Group.Location = New System.Drawing.Point(354, 62)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(342, 542)
        Me.Stage2Group.TabIndex = 195
        Me.Stage2Group.TabStop = False
        Me.Stage2Group.Text = "STAGE 2"
        Me.ReversingValve2_Group.Controls.Add(Me.RV2DisabledLED)
        Me.ReversingValve2_Group.Controls.Add(Me.A_RV2)
        Me.ReversingValve2_Group.Controls.Add(Me.T_RV2)
        Me.ReversingValve2_Group.Controls.Add(Me.Label50)
        Me.ReversingValve2_Group.Controls.Add(Me.LedRV2)
        Me.ReversingValve2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReversingValve2_Group.ForeColor = System.Drawing.Color.Black
        Me.ReversingValve2_Group.Location = New System.Drawing.Point(9, 184)
        Me.ReversingValve2_Group.Name = "ReversingValve2_Group"
        Me.ReversingValve2_Group.Size = New System.Drawing.Size(325, 48)
        Me.ReversingValve2_Group.TabIndex = 206
        Me.ReversingValve2_Group.TabStop = False
        Me.ReversingValve2_Group.Text = "Reversing Valve (RV2)"
        Me.RV2DisabledLED.Image = CType(resources.GetObject("RV2DisabledLED.Image"), System.Drawing.Image)
        Me.RV2DisabledLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RV2DisabledLED.Location = New System.Drawing.Point(284, 15)
        Me.RV2DisabledLED.Name = "RV2DisabledLED"
        Me.RV2DisabledLED.Size = New System.Drawing.Size(25, 25)
        Me.RV2DisabledLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RV2DisabledLED.TabIndex = 371
        Me.RV2DisabledLED.TabStop = False
        Me.RV2DisabledLED.Visible = False
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV2.Checked = True
        Me.A_RV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV2.Image = CType(resources.GetObject("A_RV2.Image"), System.Drawing.Image)
        Me.A_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV2.Location = New System.Drawing.Point(174, 15)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(54, 26)
        Me.A_RV2.TabIndex = 193
        Me.A_RV2.Text = "Auto"
        Me.A_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV2.UseVisualStyleBackColor = True
        Me.T_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_RV2.Image = CType(resources.GetObject("T_RV2.Image"), System.Drawing.Image)
        Me.T_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV2.Location = New System.Drawing.Point(8, 15)
        Me.T_RV2.Name = "T_RV2"
        Me.T_RV2.Size = New System.Drawing.Size(91, 26)
        Me.T_RV2.TabIndex = 202
        Me.T_RV2.Text = "Manual"
        Me.T_RV2.UseVisualStyleBackColor = True
        Me.LedRV2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LedRV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedRV2.Location = New System.Drawing.Point(284, 15)
        Me.LedRV2.Name = "LedRV2"
        Me.LedRV2.Size = New System.Drawing.Size(25, 25)
        Me.LedRV2.TabIndex = 186
        Me.LedRV2.TabStop = False
        Me.DHW2_Group.Controls.Add(Me.Label37)
        Me.DHW2_Group.Controls.Add(Me.Label19)
        Me.DHW2_Group.Controls.Add(Me.LedDHW2_EN)
        Me.DHW2_Group.Controls.Add(Me.LedDHW2)
        Me.DHW2_Group.Controls.Add(Me.T_DHW2_EN)
        Me.DHW2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHW2_Group.ForeColor = System.Drawing.Color.Black
        Me.DHW2_Group.Location = New System.Drawing.Point(9, 127)
        Me.DHW2_Group.Name = "DHW2_Group"
        Me.DHW2_Group.Size = New System.Drawing.Size(325, 52)
        Me.DHW2_Group.TabIndex = 196
        Me.DHW2_Group.TabStop = False
        Me.DHW2_Group.Text = "DHW Control"
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(250, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 16)
        Me.Label37.TabIndex = 186
        Me.Label37.Text = "ON"
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(113, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 16)
        Me.Label19.TabIndex = 186
        Me.Label19.Text = "Demand"
        Me.LedDHW2_EN.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LedDHW2_EN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW2_EN.Location = New System.Drawing.Point(182, 20)
        Me.LedDHW2_EN.Name = "LedDHW2_EN"
        Me.LedDHW2_EN.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW2_EN.TabIndex = 193
        Me.LedDHW2_EN.TabStop = False
        Me.LedDHW2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LedDHW2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW2.Location = New System.Drawing.Point(284, 19)
        Me.LedDHW2.Name = "LedDHW2"
        Me.LedDHW2.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW2.TabIndex = 192
        Me.LedDHW2.TabStop = False
        Me.T_DHW2_EN.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DHW2_EN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_DHW2_EN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DHW2_EN.Image = CType(resources.GetObject("T_DHW2_EN.Image"), System.Drawing.Image)
        Me.T_DHW2_EN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_DHW2_EN.Location = New System.Drawing.Point(8, 19)
        Me.T_DHW2_EN.Name = "T_DHW2_EN"
        Me.T_DHW2_EN.Size = New System.Drawing.Size(91, 26)
        Me.T_DHW2_EN.TabIndex = 190
        Me.T_DHW2_EN.Text = "Manual"
        Me.T_DHW2_EN.UseVisualStyleBackColor = True
        Me.Pressures2_Group.Controls.Add(Me.HPS2_AlarmLED)
        Me.Pressures2_Group.Controls.Add(Me.LPS2_AlarmLED)
        Me.Pressures2_Group.Controls.Add(Me.dP2)
        Me.Pressures2_Group.Controls.Add(Me.dP2Label)
        Me.Pressures2_Group.Controls.Add(Me.LPS2)
        Me.Pressures2_Group.Controls.Add(Me.CompressionRatio2)
        Me.Pressures2_Group.Controls.Add(Me.Label20)
        Me.Pressures2_Group.Controls.Add(Me.Label4)
        Me.Pressures2_Group.Controls.Add(Me.A_HPS2)
        Me.Pressures2_Group.Controls.Add(Me.S2AlarmIgnoreLabel)
        Me.Pressures2_Group.Controls.Add(Me.HPS2)
        Me.Pressures2_Group.Controls.Add(Me.Label34)
        Me.Pressures2_Group.Controls.Add(Me.UnitsLabel4)
        Me.Pressures2_Group.Controls.Add(Me.Suction2Label)
        Me.Pressures2_Group.Controls.Add(Me.A_LPS2)
        Me.Pressures2_Group.Controls.Add(Me.UnitsLabel3)
        Me.Pressures2_Group.Controls.Add(Me.LPS2_Count)
        Me.Pressures2_Group.Controls.Add(Me.HPS2_Count)
        Me.Pressures2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressures2_Group.ForeColor = System.Drawing.Color.Black
        Me.Pressures2_Group.Location = New System.Drawing.Point(9, 237)
        Me.Pressures2_Group.Name = "Pressures2_Group"
        Me.Pressures2_Group.Size = New System.Drawing.Size(325, 85)
        Me.Pressures2_Group.TabIndex = 197
        Me.Pressures2_Group.TabStop = False
        Me.Pressures2_Group.Text = "Refrigeration Pressures"
        Me.HPS2_AlarmLED.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.HPS2_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HPS2_AlarmLED.Location = New System.Drawing.Point(247, 55)
        Me.HPS2_AlarmLED.Name = "HPS2_AlarmLED"
        Me.HPS2_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.HPS2_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HPS2_AlarmLED.TabIndex = 405
        Me.HPS2_AlarmLED.TabStop = False
        Me.LPS2_AlarmLED.Image = Global.ALLETO.My.Resources.Resources.blue_24
        Me.LPS2_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LPS2_AlarmLED.Location = New System.Drawing.Point(247, 23)
        Me.LPS2_AlarmLED.Name = "LPS2_AlarmLED"
        Me.LPS2_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.LPS2_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LPS2_AlarmLED.TabIndex = 404
        Me.LPS2_AlarmLED.TabStop = False
        Me.dP2.BackColor = System.Drawing.Color.White
        Me.dP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP2.ForeColor = System.Drawing.Color.Black
        Me.dP2.Location = New System.Drawing.Point(36, 41)
        Me.dP2.Name = "dP2"
        Me.dP2.Size = New System.Drawing.Size(40, 20)
        Me.dP2.TabIndex = 399
        Me.dP2.Text = "0.0"
        Me.dP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dP2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP2Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dP2Label.Location = New System.Drawing.Point(10, 42)
        Me.dP2Label.Name = "dP2Label"
        Me.dP2Label.Size = New System.Drawing.Size(24, 16)
        Me.dP2Label.TabIndex = 398
        Me.dP2Label.Text = "dP"
        Me.dP2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CompressionRatio2.BackColor = System.Drawing.Color.White
        Me.CompressionRatio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompressionRatio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressionRatio2.ForeColor = System.Drawing.Color.Black
        Me.CompressionRatio2.Location = New System.Drawing.Point(201, 41)
        Me.CompressionRatio2.Name = "CompressionRatio2"
        Me.CompressionRatio2.Size = New System.Drawing.Size(35, 20)
        Me.CompressionRatio2.TabIndex = 397
        Me.CompressionRatio2.Text = "0.0"
        Me.CompressionRatio2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(159, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 396
        Me.Label20.Text = "Ratio"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(280, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "Count"
        Me.A_HPS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_HPS2.Checked = True
        Me.A_HPS2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_HPS2.Image = CType(resources.GetObject("A_HPS2.Image"), System.Drawing.Image)
        Me.A_HPS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HPS2.Location = New System.Drawing.Point(82, 55)
        Me.A_HPS2.Name = "A_HPS2"
        Me.A_HPS2.Size = New System.Drawing.Size(54, 26)
        Me.A_HPS2.TabIndex = 109
        Me.A_HPS2.Text = "Auto"
        Me.A_HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HPS2.UseVisualStyleBackColor = True
        Me.S2AlarmIgnoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2AlarmIgnoreLabel.Location = New System.Drawing.Point(180, 8)
        Me.S2AlarmIgnoreLabel.Name = "S2AlarmIgnoreLabel"
        Me.S2AlarmIgnoreLabel.Size = New System.Drawing.Size(100, 15)
        Me.S2AlarmIgnoreLabel.TabIndex = 129
        Me.S2AlarmIgnoreLabel.Text = "Alarm"
        Me.S2AlarmIgnoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(3, 60)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(78, 16)
        Me.Label34.TabIndex = 130
        Me.Label34.Text = "Discharge"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnitsLabel4.AutoSize = True
    End Sub

#End Region

End Class  ' frmSeries_ComW
