Partial Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_ComW))
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.Location = New System.Drawing.Point(199, 62)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(42, 16)
        Me.UnitsLabel4.TabIndex = 129
        Me.UnitsLabel4.Text = "PSIG"
        '
        'Suction2Label
        '
        Me.Suction2Label.AutoSize = True
        Me.Suction2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suction2Label.ForeColor = System.Drawing.Color.Blue
        Me.Suction2Label.Location = New System.Drawing.Point(20, 25)
        Me.Suction2Label.Name = "Suction2Label"
        Me.Suction2Label.Size = New System.Drawing.Size(58, 16)
        Me.Suction2Label.TabIndex = 132
        Me.Suction2Label.Text = "Suction"
        Me.Suction2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'A_LPS2
        '
        Me.A_LPS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LPS2.Checked = True
        Me.A_LPS2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LPS2.Image = CType(resources.GetObject("A_LPS2.Image"), System.Drawing.Image)
        Me.A_LPS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS2.Location = New System.Drawing.Point(82, 22)
        Me.A_LPS2.Name = "A_LPS2"
        Me.A_LPS2.Size = New System.Drawing.Size(54, 26)
        Me.A_LPS2.TabIndex = 113
        Me.A_LPS2.Text = "Auto"
        Me.A_LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LPS2.UseVisualStyleBackColor = True
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.Location = New System.Drawing.Point(198, 25)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(42, 16)
        Me.UnitsLabel3.TabIndex = 131
        Me.UnitsLabel3.Text = "PSIG"
        '
        'LPS2_Count
        '
        Me.LPS2_Count.BackColor = System.Drawing.Color.White
        Me.LPS2_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2_Count.ForeColor = System.Drawing.Color.Black
        Me.LPS2_Count.Location = New System.Drawing.Point(288, 28)
        Me.LPS2_Count.Name = "LPS2_Count"
        Me.LPS2_Count.Size = New System.Drawing.Size(25, 21)
        Me.LPS2_Count.TabIndex = 396
        Me.LPS2_Count.Text = "0"
        Me.LPS2_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HPS2_Count
        '
        Me.HPS2_Count.BackColor = System.Drawing.Color.White
        Me.HPS2_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2_Count.ForeColor = System.Drawing.Color.Black
        Me.HPS2_Count.Location = New System.Drawing.Point(288, 56)
        Me.HPS2_Count.Name = "HPS2_Count"
        Me.HPS2_Count.Size = New System.Drawing.Size(25, 21)
        Me.HPS2_Count.TabIndex = 397
        Me.HPS2_Count.Text = "0"
        Me.HPS2_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperatures2_Group
        '
        Me.Temperatures2_Group.Controls.Add(Me.CondensingTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.DisTemp2Label)
        Me.Temperatures2_Group.Controls.Add(Me.DischargeTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.DT2Label)
        Me.Temperatures2_Group.Controls.Add(Me.Label44)
        Me.Temperatures2_Group.Controls.Add(Me.Label53)
        Me.Temperatures2_Group.Controls.Add(Me.COND_APP2)
        Me.Temperatures2_Group.Controls.Add(Me.Label55)
        Me.Temperatures2_Group.Controls.Add(Me.EVAP_DELTA2)
        Me.Temperatures2_Group.Controls.Add(Me.A_LINE_TEMP2)
        Me.Temperatures2_Group.Controls.Add(Me.Label11)
        Me.Temperatures2_Group.Controls.Add(Me.VaporLineTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.SH_SetpointCopy)
        Me.Temperatures2_Group.Controls.Add(Me.Label42)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel12)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel14)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel9)
        Me.Temperatures2_Group.Controls.Add(Me.Label43)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel11)
        Me.Temperatures2_Group.Controls.Add(Me.Label48)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel10)
        Me.Temperatures2_Group.Controls.Add(Me.SH2_Value)
        Me.Temperatures2_Group.Controls.Add(Me.EvaporatingTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.Label45)
        Me.Temperatures2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperatures2_Group.ForeColor = System.Drawing.Color.Black
        Me.Temperatures2_Group.Location = New System.Drawing.Point(9, 327)
        Me.Temperatures2_Group.Name = "Temperatures2_Group"
        Me.Temperatures2_Group.Size = New System.Drawing.Size(325, 132)
        Me.Temperatures2_Group.TabIndex = 198
        Me.Temperatures2_Group.TabStop = False
        Me.Temperatures2_Group.Text = "Refrigeration Temperatures"
        '
        'CondensingTemp2
        '
        Me.CondensingTemp2.BackColor = System.Drawing.Color.White
        Me.CondensingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp2.ForeColor = System.Drawing.Color.Black
        Me.CondensingTemp2.Location = New System.Drawing.Point(87, 17)
        Me.CondensingTemp2.Name = "CondensingTemp2"
        Me.CondensingTemp2.Size = New System.Drawing.Size(50, 22)
        Me.CondensingTemp2.TabIndex = 399
        Me.CondensingTemp2.Text = "0.0"
        Me.CondensingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DisTemp2Label
        '
        Me.DisTemp2Label.AutoSize = True
        Me.DisTemp2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisTemp2Label.ForeColor = System.Drawing.Color.Firebrick
        Me.DisTemp2Label.Location = New System.Drawing.Point(4, 40)
        Me.DisTemp2Label.Name = "DisTemp2Label"
        Me.DisTemp2Label.Size = New System.Drawing.Size(78, 32)
        Me.DisTemp2Label.TabIndex = 420
        Me.DisTemp2Label.Text = "Discharge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line °F"
        '
        'DischargeTemp2
        '
        Me.DischargeTemp2.BackColor = System.Drawing.Color.White
        Me.DischargeTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DischargeTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DischargeTemp2.ForeColor = System.Drawing.Color.Black
        Me.DischargeTemp2.Location = New System.Drawing.Point(87, 47)
        Me.DischargeTemp2.Name = "DischargeTemp2"
        Me.DischargeTemp2.Size = New System.Drawing.Size(50, 22)
        Me.DischargeTemp2.TabIndex = 419
        Me.DischargeTemp2.Text = "0.0"
        Me.DischargeTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DT2Label
        '
        Me.DT2Label.AutoSize = True
        Me.DT2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT2Label.ForeColor = System.Drawing.Color.Blue
        Me.DT2Label.Location = New System.Drawing.Point(5, 77)
        Me.DT2Label.Name = "DT2Label"
        Me.DT2Label.Size = New System.Drawing.Size(28, 16)
        Me.DT2Label.TabIndex = 411
        Me.DT2Label.Text = "DT"
        Me.DT2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(2, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 16)
        Me.Label44.TabIndex = 410
        Me.Label44.Text = "APP"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(93, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 16)
        Me.Label53.TabIndex = 408
        Me.Label53.Text = "°F"
        '
        'COND_APP2
        '
        Me.COND_APP2.BackColor = System.Drawing.Color.White
        Me.COND_APP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.COND_APP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COND_APP2.ForeColor = System.Drawing.Color.Black
        Me.COND_APP2.Location = New System.Drawing.Point(42, 103)
        Me.COND_APP2.Name = "COND_APP2"
        Me.COND_APP2.Size = New System.Drawing.Size(50, 22)
        Me.COND_APP2.TabIndex = 409
        Me.COND_APP2.Text = "0.0"
        Me.COND_APP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(93, 77)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 16)
        Me.Label55.TabIndex = 406
        Me.Label55.Text = "°F"
        '
        'EVAP_DELTA2
        '
        Me.EVAP_DELTA2.BackColor = System.Drawing.Color.White
        Me.EVAP_DELTA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EVAP_DELTA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVAP_DELTA2.ForeColor = System.Drawing.Color.Black
        Me.EVAP_DELTA2.Location = New System.Drawing.Point(42, 75)
        Me.EVAP_DELTA2.Name = "EVAP_DELTA2"
        Me.EVAP_DELTA2.Size = New System.Drawing.Size(50, 22)
        Me.EVAP_DELTA2.TabIndex = 407
        Me.EVAP_DELTA2.Text = "0.0"
        Me.EVAP_DELTA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'A_LINE_TEMP2
        '
        Me.A_LINE_TEMP2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LINE_TEMP2.Checked = True
        Me.A_LINE_TEMP2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LINE_TEMP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LINE_TEMP2.Image = CType(resources.GetObject("A_LINE_TEMP2.Image"), System.Drawing.Image)
        Me.A_LINE_TEMP2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LINE_TEMP2.Location = New System.Drawing.Point(192, 45)
        Me.A_LINE_TEMP2.Name = "A_LINE_TEMP2"
        Me.A_LINE_TEMP2.Size = New System.Drawing.Size(54, 26)
        Me.A_LINE_TEMP2.TabIndex = 169
        Me.A_LINE_TEMP2.Text = "Auto"
        Me.A_LINE_TEMP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LINE_TEMP2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(4, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 16)
        Me.Label11.TabIndex = 180
        Me.Label11.Text = "Condenser"
        '
        'VaporLineTemp2
        '
        Me.VaporLineTemp2.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp2.Location = New System.Drawing.Point(250, 47)
        Me.VaporLineTemp2.Name = "VaporLineTemp2"
        Me.VaporLineTemp2.Size = New System.Drawing.Size(50, 22)
        Me.VaporLineTemp2.TabIndex = 167
        Me.VaporLineTemp2.Text = "0.0"
        Me.VaporLineTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SH_SetpointCopy
        '
        Me.SH_SetpointCopy.BackColor = System.Drawing.Color.White
        Me.SH_SetpointCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_SetpointCopy.Location = New System.Drawing.Point(250, 103)
        Me.SH_SetpointCopy.Name = "SH_SetpointCopy"
        Me.SH_SetpointCopy.Size = New System.Drawing.Size(50, 22)
        Me.SH_SetpointCopy.TabIndex = 164
        Me.SH_SetpointCopy.Text = "10"
        Me.SH_SetpointCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label42.Location = New System.Drawing.Point(168, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(78, 16)
        Me.Label42.TabIndex = 173
        Me.Label42.Text = "Superheat"
        '
        'UnitsLabel12
        '
        Me.UnitsLabel12.AutoSize = True
        Me.UnitsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel12.Location = New System.Drawing.Point(300, 106)
        Me.UnitsLabel12.Name = "UnitsLabel12"
        Me.UnitsLabel12.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel12.TabIndex = 166
        Me.UnitsLabel12.Text = "°F"
        '
        'UnitsLabel14
        '
        Me.UnitsLabel14.AutoSize = True
        Me.UnitsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel14.Location = New System.Drawing.Point(139, 19)
        Me.UnitsLabel14.Name = "UnitsLabel14"
        Me.UnitsLabel14.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel14.TabIndex = 181
        Me.UnitsLabel14.Text = "°F"
        '
        'UnitsLabel9
        '
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel9.Location = New System.Drawing.Point(300, 50)
        Me.UnitsLabel9.Name = "UnitsLabel9"
        Me.UnitsLabel9.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel9.TabIndex = 170
        Me.UnitsLabel9.Text = "°F"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(163, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 16)
        Me.Label43.TabIndex = 162
        Me.Label43.Text = "Evaporator"
        '
        'UnitsLabel11
        '
        Me.UnitsLabel11.AutoSize = True
        Me.UnitsLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel11.Location = New System.Drawing.Point(300, 78)
        Me.UnitsLabel11.Name = "UnitsLabel11"
        Me.UnitsLabel11.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel11.TabIndex = 172
        Me.UnitsLabel11.Text = "°F"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(182, 106)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 16)
        Me.Label48.TabIndex = 165
        Me.Label48.Text = "Setpoint"
        '
        'UnitsLabel10
        '
        Me.UnitsLabel10.AutoSize = True
        Me.UnitsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel10.Location = New System.Drawing.Point(300, 20)
        Me.UnitsLabel10.Name = "UnitsLabel10"
        Me.UnitsLabel10.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel10.TabIndex = 163
        Me.UnitsLabel10.Text = "°F"
        '
        'SH2_Value
        '
        Me.SH2_Value.BackColor = System.Drawing.Color.White
        Me.SH2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH2_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH2_Value.ForeColor = System.Drawing.Color.Black
        Me.SH2_Value.Location = New System.Drawing.Point(250, 75)
        Me.SH2_Value.Name = "SH2_Value"
        Me.SH2_Value.Size = New System.Drawing.Size(50, 22)
        Me.SH2_Value.TabIndex = 398
        Me.SH2_Value.Text = "0.0"
        Me.SH2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EvaporatingTemp2
        '
        Me.EvaporatingTemp2.BackColor = System.Drawing.Color.White
        Me.EvaporatingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp2.ForeColor = System.Drawing.Color.Black
        Me.EvaporatingTemp2.Location = New System.Drawing.Point(250, 17)
        Me.EvaporatingTemp2.Name = "EvaporatingTemp2"
        Me.EvaporatingTemp2.Size = New System.Drawing.Size(50, 22)
        Me.EvaporatingTemp2.TabIndex = 399
        Me.EvaporatingTemp2.Text = "0.0"
        Me.EvaporatingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label45.Location = New System.Drawing.Point(137, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 32)
        Me.Label45.TabIndex = 171
        Me.Label45.Text = "Suction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Line"
        '
        'EEV2_Position_Group
        '
        Me.EEV2_Position_Group.Controls.Add(Me.InServiceMode2LED)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2Led)
        Me.EEV2_Position_Group.Controls.Add(Me.Service2Button)
        Me.EEV2_Position_Group.Controls.Add(Me.Label6)
        Me.EEV2_Position_Group.Controls.Add(Me.A_EEV2)
        Me.EEV2_Position_Group.Controls.Add(Me.Label12)
        Me.EEV2_Position_Group.Controls.Add(Me.Label8)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2ManualPositionPCTLabel)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2ManualPosition)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2CurrentPosition)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2CurrentSteps)
        Me.EEV2_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.EEV2_Position_Group.Location = New System.Drawing.Point(6, 465)
        Me.EEV2_Position_Group.Name = "EEV2_Position_Group"
        Me.EEV2_Position_Group.Size = New System.Drawing.Size(328, 70)
        Me.EEV2_Position_Group.TabIndex = 199
        Me.EEV2_Position_Group.TabStop = False
        Me.EEV2_Position_Group.Text = "     EEV2 Position"
        '
        'InServiceMode2LED
        '
        Me.InServiceMode2LED.Image = My.Resources.Resources.red_24_on
        Me.InServiceMode2LED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InServiceMode2LED.Location = New System.Drawing.Point(77, 30)
        Me.InServiceMode2LED.Name = "InServiceMode2LED"
        Me.InServiceMode2LED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceMode2LED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InServiceMode2LED.TabIndex = 404
        Me.InServiceMode2LED.TabStop = False
        Me.InServiceMode2LED.Visible = False
        '
        'EEV2Led
        '
        Me.EEV2Led.Image = CType(resources.GetObject("EEV2Led.Image"), System.Drawing.Image)
        Me.EEV2Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EEV2Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV2Led.Name = "EEV2Led"
        Me.EEV2Led.Size = New System.Drawing.Size(18, 18)
        Me.EEV2Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EEV2Led.TabIndex = 398
        Me.EEV2Led.TabStop = False
        '
        'Service2Button
        '
        Me.Service2Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service2Button.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Service2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service2Button.ForeColor = System.Drawing.Color.Red
        Me.Service2Button.Image = My.Resources.Resources.red_24
        Me.Service2Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Service2Button.Location = New System.Drawing.Point(8, 24)
        Me.Service2Button.Name = "Service2Button"
        Me.Service2Button.Size = New System.Drawing.Size(97, 38)
        Me.Service2Button.TabIndex = 205
        Me.Service2Button.Text = "SERVICE"
        Me.Service2Button.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(126, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 176
        Me.Label6.Text = "Current"
        '
        'A_EEV2
        '
        Me.A_EEV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_EEV2.Checked = True
        Me.A_EEV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_EEV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EEV2.ForeColor = System.Drawing.Color.Black
        Me.A_EEV2.Image = CType(resources.GetObject("A_EEV2.Image"), System.Drawing.Image)
        Me.A_EEV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV2.Location = New System.Drawing.Point(188, 39)
        Me.A_EEV2.Name = "A_EEV2"
        Me.A_EEV2.Size = New System.Drawing.Size(54, 26)
        Me.A_EEV2.TabIndex = 172
        Me.A_EEV2.Text = "Auto"
        Me.A_EEV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(121, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 16)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Override "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(300, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 16)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "%"
        '
        'EEV2ManualPositionPCTLabel
        '
        Me.EEV2ManualPositionPCTLabel.AutoSize = True
        Me.EEV2ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.EEV2ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 44)
        Me.EEV2ManualPositionPCTLabel.Name = "EEV2ManualPositionPCTLabel"
        Me.EEV2ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.EEV2ManualPositionPCTLabel.TabIndex = 173
        Me.EEV2ManualPositionPCTLabel.Text = "%"
        '
        'EEV2ManualPosition
        '
        Me.EEV2ManualPosition.AcceptsReturn = True
        Me.EEV2ManualPosition.BackColor = System.Drawing.Color.White
        Me.EEV2ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.EEV2ManualPosition.Location = New System.Drawing.Point(246, 41)
        Me.EEV2ManualPosition.Name = "EEV2ManualPosition"
        Me.EEV2ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.EEV2ManualPosition.TabIndex = 170
        Me.EEV2ManualPosition.Text = "0"
        Me.EEV2ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2CurrentPosition
        '
        Me.EEV2CurrentPosition.BackColor = System.Drawing.Color.White
        Me.EEV2CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.EEV2CurrentPosition.Location = New System.Drawing.Point(246, 13)
        Me.EEV2CurrentPosition.Name = "EEV2CurrentPosition"
        Me.EEV2CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.EEV2CurrentPosition.TabIndex = 395
        Me.EEV2CurrentPosition.Text = "0.0"
        Me.EEV2CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2CurrentSteps
        '
        Me.EEV2CurrentSteps.BackColor = System.Drawing.Color.White
        Me.EEV2CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.EEV2CurrentSteps.Location = New System.Drawing.Point(187, 13)
        Me.EEV2CurrentSteps.Name = "EEV2CurrentSteps"
        Me.EEV2CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.EEV2CurrentSteps.TabIndex = 394
        Me.EEV2CurrentSteps.Text = "0"
        Me.EEV2CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SystemModeGroup
        '
        Me.SystemModeGroup.BackColor = System.Drawing.SystemColors.Control
        Me.SystemModeGroup.Controls.Add(Me.HP_ID)
        Me.SystemModeGroup.Controls.Add(Me.WV_OverrideButton)
        Me.SystemModeGroup.Controls.Add(Me.SlashLabel)
        Me.SystemModeGroup.Controls.Add(Me.CoolLabel)
        Me.SystemModeGroup.Controls.Add(Me.HeatLabel)
        Me.SystemModeGroup.Controls.Add(Me.T_O)
        Me.SystemModeGroup.Controls.Add(Me.OperatingModeLED)
        Me.SystemModeGroup.Controls.Add(Me.OperatingModeLabel)
        Me.SystemModeGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeGroup.ForeColor = System.Drawing.Color.Black
        Me.SystemModeGroup.Location = New System.Drawing.Point(7, 4)
        Me.SystemModeGroup.Name = "SystemModeGroup"
        Me.SystemModeGroup.Size = New System.Drawing.Size(341, 54)
        Me.SystemModeGroup.TabIndex = 209
        Me.SystemModeGroup.TabStop = False
        Me.SystemModeGroup.Text = "SYSTEM MODE"
        '
        'HP_ID
        '
        Me.HP_ID.BackColor = System.Drawing.SystemColors.Control
        Me.HP_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HP_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HP_ID.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.HP_ID.Location = New System.Drawing.Point(192, 22)
        Me.HP_ID.Multiline = True
        Me.HP_ID.Name = "HP_ID"
        Me.HP_ID.Size = New System.Drawing.Size(50, 18)
        Me.HP_ID.TabIndex = 418
        Me.HP_ID.TabStop = False
        Me.HP_ID.Text = "HP-"
        '
        'WV_OverrideButton
        '
        Me.WV_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WV_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.WV_OverrideButton.Location = New System.Drawing.Point(37, 16)
        Me.WV_OverrideButton.Name = "WV_OverrideButton"
        Me.WV_OverrideButton.Size = New System.Drawing.Size(84, 30)
        Me.WV_OverrideButton.TabIndex = 380
        Me.WV_OverrideButton.Text = "WV OVR"
        Me.WV_OverrideButton.UseVisualStyleBackColor = True
        Me.WV_OverrideButton.Visible = False
        '
        'SlashLabel
        '
        Me.SlashLabel.AutoSize = True
        Me.SlashLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlashLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SlashLabel.Location = New System.Drawing.Point(287, 0)
        Me.SlashLabel.Name = "SlashLabel"
        Me.SlashLabel.Size = New System.Drawing.Size(11, 15)
        Me.SlashLabel.TabIndex = 379
        Me.SlashLabel.Text = "/"
        '
        'CoolLabel
        '
        Me.CoolLabel.AutoSize = True
        Me.CoolLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolLabel.ForeColor = System.Drawing.Color.Blue
        Me.CoolLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CoolLabel.Location = New System.Drawing.Point(296, 0)
        Me.CoolLabel.Name = "CoolLabel"
        Me.CoolLabel.Size = New System.Drawing.Size(44, 15)
        Me.CoolLabel.TabIndex = 378
        Me.CoolLabel.Text = "COOL"
        '
        'HeatLabel
        '
        Me.HeatLabel.AutoSize = True
        Me.HeatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatLabel.ForeColor = System.Drawing.Color.Red
        Me.HeatLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HeatLabel.Location = New System.Drawing.Point(245, 0)
        Me.HeatLabel.Name = "HeatLabel"
        Me.HeatLabel.Size = New System.Drawing.Size(42, 15)
        Me.HeatLabel.TabIndex = 194
        Me.HeatLabel.Text = "HEAT"
        '
        'T_O
        '
        Me.T_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_O.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_O.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_O.Location = New System.Drawing.Point(246, 16)
        Me.T_O.Margin = New System.Windows.Forms.Padding(1)
        Me.T_O.Name = "T_O"
        Me.T_O.Size = New System.Drawing.Size(91, 30)
        Me.T_O.TabIndex = 377
        Me.T_O.Text = "HEAT"
        Me.T_O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_O.UseVisualStyleBackColor = True
        '
        'OperatingModeLED
        '
        Me.OperatingModeLED.Image = CType(resources.GetObject("OperatingModeLED.Image"), System.Drawing.Image)
        Me.OperatingModeLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OperatingModeLED.Location = New System.Drawing.Point(6, 20)
        Me.OperatingModeLED.Name = "OperatingModeLED"
        Me.OperatingModeLED.Size = New System.Drawing.Size(25, 25)
        Me.OperatingModeLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.OperatingModeLED.TabIndex = 369
        Me.OperatingModeLED.TabStop = False
        '
        'OperatingModeLabel
        '
        Me.OperatingModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingModeLabel.Location = New System.Drawing.Point(33, 24)
        Me.OperatingModeLabel.Name = "OperatingModeLabel"
        Me.OperatingModeLabel.Size = New System.Drawing.Size(210, 19)
        Me.OperatingModeLabel.TabIndex = 368
        Me.OperatingModeLabel.Text = "Heating"
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'DelayObjectUpdateTimer
        '
        Me.DelayObjectUpdateTimer.Interval = 5000
        '
        'HydAuxGroup
        '
        Me.HydAuxGroup.Controls.Add(Me.T_Y3A)
        Me.HydAuxGroup.Controls.Add(Me.Label49)
        Me.HydAuxGroup.Controls.Add(Me.Label52)
        Me.HydAuxGroup.Controls.Add(Me.HydAuxLed)
        Me.HydAuxGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HydAuxGroup.ForeColor = System.Drawing.Color.Black
        Me.HydAuxGroup.Location = New System.Drawing.Point(403, 9)
        Me.HydAuxGroup.Name = "HydAuxGroup"
        Me.HydAuxGroup.Size = New System.Drawing.Size(258, 43)
        Me.HydAuxGroup.TabIndex = 372
        Me.HydAuxGroup.TabStop = False
        Me.HydAuxGroup.Text = "Auxiliary (Hydronic)"
        Me.HydAuxGroup.Visible = False
        '
        'T_Y3A
        '
        Me.T_Y3A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y3A.ForeColor = System.Drawing.Color.Black
        Me.T_Y3A.Image = CType(resources.GetObject("T_Y3A.Image"), System.Drawing.Image)
        Me.T_Y3A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y3A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y3A.Location = New System.Drawing.Point(7, 14)
        Me.T_Y3A.Name = "T_Y3A"
        Me.T_Y3A.Size = New System.Drawing.Size(104, 24)
        Me.T_Y3A.TabIndex = 371
        Me.T_Y3A.Text = "Auxiliary "
        Me.T_Y3A.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(114, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 16)
        Me.Label49.TabIndex = 370
        Me.Label49.Text = "Stage 1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(176, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 16)
        Me.Label52.TabIndex = 254
        Me.Label52.Text = "ON"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HydAuxLed
        '
        Me.HydAuxLed.Image = CType(resources.GetObject("HydAuxLed.Image"), System.Drawing.Image)
        Me.HydAuxLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HydAuxLed.Location = New System.Drawing.Point(206, 16)
        Me.HydAuxLed.Name = "HydAuxLed"
        Me.HydAuxLed.Size = New System.Drawing.Size(18, 18)
        Me.HydAuxLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HydAuxLed.TabIndex = 367
        Me.HydAuxLed.TabStop = False
        '
        'SC1TimerFlash
        '
        Me.SC1TimerFlash.Interval = 2000
        '
        'SC2TimerFlash
        '
        Me.SC2TimerFlash.Interval = 2000
        '
        'OutdoorTempGroup
        '
        Me.OutdoorTempGroup.Controls.Add(Me.OutdoorTempC)
        Me.OutdoorTempGroup.Controls.Add(Me.Label1)
        Me.OutdoorTempGroup.Controls.Add(Me.OutdoorTempCUnits)
        Me.OutdoorTempGroup.Controls.Add(Me.A_OutdoorTemp)
        Me.OutdoorTempGroup.Controls.Add(Me.OutdoorTemp)
        Me.OutdoorTempGroup.Controls.Add(Me.UnitsLabel15)
        Me.OutdoorTempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempGroup.ForeColor = System.Drawing.Color.Black
        Me.OutdoorTempGroup.Location = New System.Drawing.Point(6, 610)
        Me.OutdoorTempGroup.Name = "OutdoorTempGroup"
        Me.OutdoorTempGroup.Size = New System.Drawing.Size(234, 44)
        Me.OutdoorTempGroup.TabIndex = 376
        Me.OutdoorTempGroup.TabStop = False
        Me.OutdoorTempGroup.Text = "Outdoor Ambient Temperature"
        '
        'OutdoorTempC
        '
        Me.OutdoorTempC.BackColor = System.Drawing.Color.White
        Me.OutdoorTempC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorTempC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempC.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTempC.Location = New System.Drawing.Point(160, 17)
        Me.OutdoorTempC.Name = "OutdoorTempC"
        Me.OutdoorTempC.Size = New System.Drawing.Size(46, 22)
        Me.OutdoorTempC.TabIndex = 381
        Me.OutdoorTempC.Text = "0.0"
        Me.OutdoorTempC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(236, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 16)
        Me.Label1.TabIndex = 369
        Me.Label1.Text = "°F"
        '
        'OutdoorTempCUnits
        '
        Me.OutdoorTempCUnits.AutoSize = True
        Me.OutdoorTempCUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempCUnits.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTempCUnits.Location = New System.Drawing.Point(205, 21)
        Me.OutdoorTempCUnits.Name = "OutdoorTempCUnits"
        Me.OutdoorTempCUnits.Size = New System.Drawing.Size(22, 16)
        Me.OutdoorTempCUnits.TabIndex = 370
        Me.OutdoorTempCUnits.Text = "°C"
        '
        'A_OutdoorTemp
        '
        Me.A_OutdoorTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_OutdoorTemp.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_OutdoorTemp.Checked = True
        Me.A_OutdoorTemp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_OutdoorTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_OutdoorTemp.Image = CType(resources.GetObject("A_OutdoorTemp.Image"), System.Drawing.Image)
        Me.A_OutdoorTemp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_OutdoorTemp.Location = New System.Drawing.Point(8, 15)
        Me.A_OutdoorTemp.Name = "A_OutdoorTemp"
        Me.A_OutdoorTemp.Size = New System.Drawing.Size(54, 24)
        Me.A_OutdoorTemp.TabIndex = 366
        Me.A_OutdoorTemp.Text = "Auto"
        Me.A_OutdoorTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_OutdoorTemp.UseVisualStyleBackColor = True
        '
        'OutdoorTemp
        '
        Me.OutdoorTemp.BackColor = System.Drawing.Color.White
        Me.OutdoorTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OutdoorTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTemp.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTemp.Location = New System.Drawing.Point(68, 17)
        Me.OutdoorTemp.Name = "OutdoorTemp"
        Me.OutdoorTemp.Size = New System.Drawing.Size(46, 22)
        Me.OutdoorTemp.TabIndex = 356
        Me.OutdoorTemp.Text = "0.0"
        Me.OutdoorTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitsLabel15
        '
        Me.UnitsLabel15.AutoSize = True
        Me.UnitsLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel15.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel15.Location = New System.Drawing.Point(119, 21)
        Me.UnitsLabel15.Name = "UnitsLabel15"
        Me.UnitsLabel15.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel15.TabIndex = 361
        Me.UnitsLabel15.Text = "°F"
        '
        'OutdoorFanGroup
        '
        Me.OutdoorFanGroup.Controls.Add(Me.CurrentPressure)
        Me.OutdoorFanGroup.Controls.Add(Me.Label30)
        Me.OutdoorFanGroup.Controls.Add(Me.FanPressureSetpoint)
        Me.OutdoorFanGroup.Controls.Add(Me.Label32)
        Me.OutdoorFanGroup.Controls.Add(Me.PWM1ProgressBar)
        Me.OutdoorFanGroup.Controls.Add(Me.Label63)
        Me.OutdoorFanGroup.Controls.Add(Me.OutdoorFanSpeed)
        Me.OutdoorFanGroup.Controls.Add(Me.A_PWM_1)
        Me.OutdoorFanGroup.Controls.Add(Me.Label35)
        Me.OutdoorFanGroup.Controls.Add(Me.Label3)
        Me.OutdoorFanGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorFanGroup.ForeColor = System.Drawing.Color.Black
        Me.OutdoorFanGroup.Location = New System.Drawing.Point(6, 660)
        Me.OutdoorFanGroup.Name = "OutdoorFanGroup"
        Me.OutdoorFanGroup.Size = New System.Drawing.Size(234, 88)
        Me.OutdoorFanGroup.TabIndex = 377
        Me.OutdoorFanGroup.TabStop = False
        Me.OutdoorFanGroup.Text = "Outdoor Fan"
        '
        'CurrentPressure
        '
        Me.CurrentPressure.BackColor = System.Drawing.Color.White
        Me.CurrentPressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPressure.ForeColor = System.Drawing.Color.Black
        Me.CurrentPressure.Location = New System.Drawing.Point(128, 58)
        Me.CurrentPressure.Name = "CurrentPressure"
        Me.CurrentPressure.Size = New System.Drawing.Size(55, 22)
        Me.CurrentPressure.TabIndex = 385
        Me.CurrentPressure.Text = "0.0"
        Me.CurrentPressure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(236, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 16)
        Me.Label30.TabIndex = 369
        Me.Label30.Text = "°F"
        '
        'FanPressureSetpoint
        '
        Me.FanPressureSetpoint.BackColor = System.Drawing.Color.White
        Me.FanPressureSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FanPressureSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanPressureSetpoint.ForeColor = System.Drawing.Color.Black
        Me.FanPressureSetpoint.Location = New System.Drawing.Point(65, 59)
        Me.FanPressureSetpoint.Name = "FanPressureSetpoint"
        Me.FanPressureSetpoint.Size = New System.Drawing.Size(55, 22)
        Me.FanPressureSetpoint.TabIndex = 384
        Me.FanPressureSetpoint.Text = "0.0"
        Me.FanPressureSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(127, 43)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 16)
        Me.Label32.TabIndex = 187
        Me.Label32.Text = "Current"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PWM1ProgressBar
        '
        Me.PWM1ProgressBar.ForeColor = System.Drawing.Color.ForestGreen
        Me.PWM1ProgressBar.Location = New System.Drawing.Point(118, 18)
        Me.PWM1ProgressBar.Name = "PWM1ProgressBar"
        Me.PWM1ProgressBar.Size = New System.Drawing.Size(86, 22)
        Me.PWM1ProgressBar.TabIndex = 185
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(208, 21)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(20, 16)
        Me.Label63.TabIndex = 80
        Me.Label63.Text = "%"
        '
        'OutdoorFanSpeed
        '
        Me.OutdoorFanSpeed.BackColor = System.Drawing.Color.White
        Me.OutdoorFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorFanSpeed.Location = New System.Drawing.Point(66, 18)
        Me.OutdoorFanSpeed.Name = "OutdoorFanSpeed"
        Me.OutdoorFanSpeed.Size = New System.Drawing.Size(46, 22)
        Me.OutdoorFanSpeed.TabIndex = 66
        Me.OutdoorFanSpeed.Text = "0"
        Me.OutdoorFanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A_PWM_1
        '
        Me.A_PWM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PWM_1.Checked = True
        Me.A_PWM_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PWM_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_PWM_1.Image = CType(resources.GetObject("A_PWM_1.Image"), System.Drawing.Image)
        Me.A_PWM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_1.Location = New System.Drawing.Point(6, 16)
        Me.A_PWM_1.Name = "A_PWM_1"
        Me.A_PWM_1.Size = New System.Drawing.Size(54, 24)
        Me.A_PWM_1.TabIndex = 79
        Me.A_PWM_1.Text = "Auto"
        Me.A_PWM_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_1.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(20, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 16)
        Me.Label35.TabIndex = 132
        Me.Label35.Text = "Pres. Setpoint"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(187, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "PSIG"
        '
        'AuxOnlyTempDropBox
        '
        Me.AuxOnlyTempDropBox.BackColor = System.Drawing.Color.White
        Me.AuxOnlyTempDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AuxOnlyTempDropBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxOnlyTempDropBox.ForeColor = System.Drawing.Color.Black
        Me.AuxOnlyTempDropBox.FormattingEnabled = True
        Me.AuxOnlyTempDropBox.Items.AddRange(New Object() {"41F (5.0C)", "37F (2.8C)", "33F (0.6C)", "29F (-1.7C)", "25F (-3.9C)", "21F (-6.1C)", "17F (-8.3C)", "13F (-10.6C)", "9F  (-12.8C)", "5F   (-15.0C)", "1F   (-17.2C)", "-3F (-19.4C)", "-7F (-21.7C)"})
        Me.AuxOnlyTempDropBox.Location = New System.Drawing.Point(471, 724)
        Me.AuxOnlyTempDropBox.Name = "AuxOnlyTempDropBox"
        Me.AuxOnlyTempDropBox.Size = New System.Drawing.Size(108, 21)
        Me.AuxOnlyTempDropBox.TabIndex = 391
        '
        'DefrostGroup
        '
        Me.DefrostGroup.Controls.Add(Me.DisableDefrostLed)
        Me.DefrostGroup.Controls.Add(Me.DefrostLed)
        Me.DefrostGroup.Controls.Add(Me.AuxOnlyDoneLabel)
        Me.DefrostGroup.Controls.Add(Me.DefrostHistoryButton)
        Me.DefrostGroup.Controls.Add(Me.ForceDefrostButton)
        Me.DefrostGroup.Controls.Add(Me.DefrostTimer)
        Me.DefrostGroup.Controls.Add(Me.OverrideDefrostButton)
        Me.DefrostGroup.Controls.Add(Me.DefrostStartPressure)
        Me.DefrostGroup.Controls.Add(Me.Label31)
        Me.DefrostGroup.Controls.Add(Me.Label16)
        Me.DefrostGroup.Controls.Add(Me.DefrostTimerLabel)
        Me.DefrostGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostGroup.ForeColor = System.Drawing.Color.Black
        Me.DefrostGroup.Location = New System.Drawing.Point(352, 610)
        Me.DefrostGroup.Name = "DefrostGroup"
        Me.DefrostGroup.Size = New System.Drawing.Size(234, 112)
        Me.DefrostGroup.TabIndex = 389
        Me.DefrostGroup.TabStop = False
        Me.DefrostGroup.Text = "Defrost"
        '
        'DisableDefrostLed
        '
        Me.DisableDefrostLed.Image = CType(resources.GetObject("DisableDefrostLed.Image"), System.Drawing.Image)
        Me.DisableDefrostLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DisableDefrostLed.Location = New System.Drawing.Point(189, 38)
        Me.DisableDefrostLed.Name = "DisableDefrostLed"
        Me.DisableDefrostLed.Size = New System.Drawing.Size(25, 25)
        Me.DisableDefrostLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.DisableDefrostLed.TabIndex = 392
        Me.DisableDefrostLed.TabStop = False
        Me.DisableDefrostLed.Visible = False
        '
        'DefrostLed
        '
        Me.DefrostLed.Image = My.Resources.Resources.yellow_24
        Me.DefrostLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DefrostLed.Location = New System.Drawing.Point(189, 38)
        Me.DefrostLed.Name = "DefrostLed"
        Me.DefrostLed.Size = New System.Drawing.Size(25, 25)
        Me.DefrostLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.DefrostLed.TabIndex = 393
        Me.DefrostLed.TabStop = False
        Me.DefrostLed.Visible = False
        '
        'AuxOnlyDoneLabel
        '
        Me.AuxOnlyDoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxOnlyDoneLabel.ForeColor = System.Drawing.Color.Green
        Me.AuxOnlyDoneLabel.Location = New System.Drawing.Point(6, 12)
        Me.AuxOnlyDoneLabel.Name = "AuxOnlyDoneLabel"
        Me.AuxOnlyDoneLabel.Size = New System.Drawing.Size(222, 50)
        Me.AuxOnlyDoneLabel.TabIndex = 401
        Me.AuxOnlyDoneLabel.Text = "Aux Only Done"
        Me.AuxOnlyDoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuxOnlyDoneLabel.Visible = False
        '
        'DefrostHistoryButton
        '
        Me.DefrostHistoryButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostHistoryButton.ForeColor = System.Drawing.Color.Black
        Me.DefrostHistoryButton.Location = New System.Drawing.Point(118, 85)
        Me.DefrostHistoryButton.Name = "DefrostHistoryButton"
        Me.DefrostHistoryButton.Size = New System.Drawing.Size(110, 22)
        Me.DefrostHistoryButton.TabIndex = 372
        Me.DefrostHistoryButton.Text = "HISTORY"
        Me.DefrostHistoryButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DefrostHistoryButton.UseVisualStyleBackColor = True
        '
        'ForceDefrostButton
        '
        Me.ForceDefrostButton.BackColor = System.Drawing.SystemColors.Control
        Me.ForceDefrostButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceDefrostButton.ForeColor = System.Drawing.Color.Red
        Me.ForceDefrostButton.Location = New System.Drawing.Point(5, 63)
        Me.ForceDefrostButton.Name = "ForceDefrostButton"
        Me.ForceDefrostButton.Size = New System.Drawing.Size(110, 43)
        Me.ForceDefrostButton.TabIndex = 370
        Me.ForceDefrostButton.Text = "FORCE DEFROST"
        Me.ForceDefrostButton.UseVisualStyleBackColor = False
        '
        'DefrostTimer
        '
        Me.DefrostTimer.BackColor = System.Drawing.Color.White
        Me.DefrostTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefrostTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostTimer.ForeColor = System.Drawing.Color.Black
        Me.DefrostTimer.Location = New System.Drawing.Point(138, 38)
        Me.DefrostTimer.Name = "DefrostTimer"
        Me.DefrostTimer.Size = New System.Drawing.Size(46, 22)
        Me.DefrostTimer.TabIndex = 383
        Me.DefrostTimer.Text = "0:00"
        Me.DefrostTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OverrideDefrostButton
        '
        Me.OverrideDefrostButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverrideDefrostButton.ForeColor = System.Drawing.Color.Black
        Me.OverrideDefrostButton.Location = New System.Drawing.Point(118, 63)
        Me.OverrideDefrostButton.Name = "OverrideDefrostButton"
        Me.OverrideDefrostButton.Size = New System.Drawing.Size(110, 21)
        Me.OverrideDefrostButton.TabIndex = 371
        Me.OverrideDefrostButton.Text = "Timer Override"
        Me.OverrideDefrostButton.UseVisualStyleBackColor = True
        '
        'DefrostStartPressure
        '
        Me.DefrostStartPressure.BackColor = System.Drawing.Color.White
        Me.DefrostStartPressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefrostStartPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostStartPressure.ForeColor = System.Drawing.Color.Black
        Me.DefrostStartPressure.Location = New System.Drawing.Point(138, 12)
        Me.DefrostStartPressure.Name = "DefrostStartPressure"
        Me.DefrostStartPressure.Size = New System.Drawing.Size(46, 22)
        Me.DefrostStartPressure.TabIndex = 382
        Me.DefrostStartPressure.Text = "0.0"
        Me.DefrostStartPressure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(36, 15)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(98, 15)
        Me.Label31.TabIndex = 364
        Me.Label31.Text = "Start Pressure"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(187, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 16)
        Me.Label16.TabIndex = 365
        Me.Label16.Text = "PSIG"
        '
        'DefrostTimerLabel
        '
        Me.DefrostTimerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostTimerLabel.Location = New System.Drawing.Point(3, 41)
        Me.DefrostTimerLabel.Name = "DefrostTimerLabel"
        Me.DefrostTimerLabel.Size = New System.Drawing.Size(134, 19)
        Me.DefrostTimerLabel.TabIndex = 351
        Me.DefrostTimerLabel.Text = "Defrost Timer"
        Me.DefrostTimerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
