Partial Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_ComW))
        Me.AuxOnlyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxOnlyLabel.ForeColor = System.Drawing.Color.DarkOrange
        Me.AuxOnlyLabel.Location = New System.Drawing.Point(358, 723)
        Me.AuxOnlyLabel.Name = "AuxOnlyLabel"
        Me.AuxOnlyLabel.Size = New System.Drawing.Size(110, 19)
        Me.AuxOnlyLabel.TabIndex = 390
        Me.AuxOnlyLabel.Text = "AUX Only Temp"
        Me.AuxOnlyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_Position_Group
        '
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1Setpoint)
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1Led)
        Me.ESX1_Position_Group.Controls.Add(Me.A_ESX1)
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1ManualPosition)
        Me.ESX1_Position_Group.Controls.Add(Me.Label21)
        Me.ESX1_Position_Group.Controls.Add(Me.Label22)
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1ManualPositionPCTLabel)
        Me.ESX1_Position_Group.Controls.Add(Me.Label33)
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1CurrentPosition)
        Me.ESX1_Position_Group.Controls.Add(Me.ESX1CurrentSteps)
        Me.ESX1_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.ESX1_Position_Group.Location = New System.Drawing.Point(702, 138)
        Me.ESX1_Position_Group.Name = "ESX1_Position_Group"
        Me.ESX1_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.ESX1_Position_Group.TabIndex = 392
        Me.ESX1_Position_Group.TabStop = False
        Me.ESX1_Position_Group.Text = "     ESX1 Position"
        '
        'ESX1Setpoint
        '
        Me.ESX1Setpoint.BackColor = System.Drawing.Color.White
        Me.ESX1Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX1Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1Setpoint.ForeColor = System.Drawing.Color.Black
        Me.ESX1Setpoint.Location = New System.Drawing.Point(90, 27)
        Me.ESX1Setpoint.Name = "ESX1Setpoint"
        Me.ESX1Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.ESX1Setpoint.TabIndex = 398
        Me.ESX1Setpoint.Text = "0.0"
        Me.ESX1Setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1Led
        '
        Me.ESX1Led.Image = CType(resources.GetObject("ESX1Led.Image"), System.Drawing.Image)
        Me.ESX1Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ESX1Led.Location = New System.Drawing.Point(4, 0)
        Me.ESX1Led.Name = "ESX1Led"
        Me.ESX1Led.Size = New System.Drawing.Size(18, 18)
        Me.ESX1Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ESX1Led.TabIndex = 397
        Me.ESX1Led.TabStop = False
        '
        'A_ESX1
        '
        Me.A_ESX1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ESX1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ESX1.Checked = True
        Me.A_ESX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ESX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ESX1.ForeColor = System.Drawing.Color.Black
        Me.A_ESX1.Image = CType(resources.GetObject("A_ESX1.Image"), System.Drawing.Image)
        Me.A_ESX1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ESX1.Location = New System.Drawing.Point(187, 38)
        Me.A_ESX1.Name = "A_ESX1"
        Me.A_ESX1.Size = New System.Drawing.Size(54, 26)
        Me.A_ESX1.TabIndex = 175
        Me.A_ESX1.Text = "Auto"
        Me.A_ESX1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ESX1.UseVisualStyleBackColor = True
        '
        'ESX1ManualPosition
        '
        Me.ESX1ManualPosition.AcceptsReturn = True
        Me.ESX1ManualPosition.BackColor = System.Drawing.Color.White
        Me.ESX1ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX1ManualPosition.Location = New System.Drawing.Point(246, 42)
        Me.ESX1ManualPosition.Name = "ESX1ManualPosition"
        Me.ESX1ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX1ManualPosition.TabIndex = 174
        Me.ESX1ManualPosition.Text = "0"
        Me.ESX1ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(119, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 16)
        Me.Label21.TabIndex = 176
        Me.Label21.Text = "Override "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(126, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 16)
        Me.Label22.TabIndex = 119
        Me.Label22.Text = "Current"
        '
        'ESX1ManualPositionPCTLabel
        '
        Me.ESX1ManualPositionPCTLabel.AutoSize = True
        Me.ESX1ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ESX1ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.ESX1ManualPositionPCTLabel.Name = "ESX1ManualPositionPCTLabel"
        Me.ESX1ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.ESX1ManualPositionPCTLabel.TabIndex = 118
        Me.ESX1ManualPositionPCTLabel.Text = "%"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(300, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 16)
        Me.Label33.TabIndex = 115
        Me.Label33.Text = "%"
        '
        'ESX1CurrentPosition
        '
        Me.ESX1CurrentPosition.BackColor = System.Drawing.Color.White
        Me.ESX1CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX1CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX1CurrentPosition.Location = New System.Drawing.Point(246, 14)
        Me.ESX1CurrentPosition.Name = "ESX1CurrentPosition"
        Me.ESX1CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX1CurrentPosition.TabIndex = 394
        Me.ESX1CurrentPosition.Text = "0.0"
        Me.ESX1CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1CurrentSteps
        '
        Me.ESX1CurrentSteps.BackColor = System.Drawing.Color.White
        Me.ESX1CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX1CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.ESX1CurrentSteps.Location = New System.Drawing.Point(187, 14)
        Me.ESX1CurrentSteps.Name = "ESX1CurrentSteps"
        Me.ESX1CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.ESX1CurrentSteps.TabIndex = 396
        Me.ESX1CurrentSteps.Text = "0"
        Me.ESX1CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_Position_Group
        '
        Me.ESX2_Position_Group.Controls.Add(Me.MB_ACTUAL_POS)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2Setpoint)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2Led)
        Me.ESX2_Position_Group.Controls.Add(Me.A_ESX2)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2ManualPosition)
        Me.ESX2_Position_Group.Controls.Add(Me.Label40)
        Me.ESX2_Position_Group.Controls.Add(Me.Label41)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2ManualPositionPCTLabel)
        Me.ESX2_Position_Group.Controls.Add(Me.Label46)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2CurrentPosition)
        Me.ESX2_Position_Group.Controls.Add(Me.ESX2CurrentSteps)
        Me.ESX2_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.ESX2_Position_Group.Location = New System.Drawing.Point(702, 224)
        Me.ESX2_Position_Group.Name = "ESX2_Position_Group"
        Me.ESX2_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.ESX2_Position_Group.TabIndex = 393
        Me.ESX2_Position_Group.TabStop = False
        Me.ESX2_Position_Group.Text = "     ESX2 Position"
        '
        'MB_ACTUAL_POS
        '
        Me.MB_ACTUAL_POS.BackColor = System.Drawing.Color.White
        Me.MB_ACTUAL_POS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MB_ACTUAL_POS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MB_ACTUAL_POS.ForeColor = System.Drawing.Color.Black
        Me.MB_ACTUAL_POS.Location = New System.Drawing.Point(90, 48)
        Me.MB_ACTUAL_POS.Name = "MB_ACTUAL_POS"
        Me.MB_ACTUAL_POS.Size = New System.Drawing.Size(50, 22)
        Me.MB_ACTUAL_POS.TabIndex = 398
        Me.MB_ACTUAL_POS.Text = "0.0"
        Me.MB_ACTUAL_POS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2Setpoint
        '
        Me.ESX2Setpoint.BackColor = System.Drawing.Color.White
        Me.ESX2Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX2Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2Setpoint.ForeColor = System.Drawing.Color.Black
        Me.ESX2Setpoint.Location = New System.Drawing.Point(90, 26)
        Me.ESX2Setpoint.Name = "ESX2Setpoint"
        Me.ESX2Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.ESX2Setpoint.TabIndex = 397
        Me.ESX2Setpoint.Text = "0.0"
        Me.ESX2Setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2Led
        '
        Me.ESX2Led.Image = CType(resources.GetObject("ESX2Led.Image"), System.Drawing.Image)
        Me.ESX2Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ESX2Led.Location = New System.Drawing.Point(4, 0)
        Me.ESX2Led.Name = "ESX2Led"
        Me.ESX2Led.Size = New System.Drawing.Size(18, 18)
        Me.ESX2Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ESX2Led.TabIndex = 397
        Me.ESX2Led.TabStop = False
        '
        'A_ESX2
        '
        Me.A_ESX2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ESX2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ESX2.Checked = True
        Me.A_ESX2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ESX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ESX2.ForeColor = System.Drawing.Color.Black
        Me.A_ESX2.Image = CType(resources.GetObject("A_ESX2.Image"), System.Drawing.Image)
        Me.A_ESX2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ESX2.Location = New System.Drawing.Point(187, 38)
        Me.A_ESX2.Name = "A_ESX2"
        Me.A_ESX2.Size = New System.Drawing.Size(54, 26)
        Me.A_ESX2.TabIndex = 175
        Me.A_ESX2.Text = "Auto"
        Me.A_ESX2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ESX2.UseVisualStyleBackColor = True
        '
        'ESX2ManualPosition
        '
        Me.ESX2ManualPosition.AcceptsReturn = True
        Me.ESX2ManualPosition.BackColor = System.Drawing.Color.White
        Me.ESX2ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX2ManualPosition.Location = New System.Drawing.Point(246, 42)
        Me.ESX2ManualPosition.Name = "ESX2ManualPosition"
        Me.ESX2ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX2ManualPosition.TabIndex = 174
        Me.ESX2ManualPosition.Text = "0"
        Me.ESX2ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(119, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(71, 16)
        Me.Label40.TabIndex = 176
        Me.Label40.Text = "Override "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(126, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 16)
        Me.Label41.TabIndex = 119
        Me.Label41.Text = "Current"
        '
        'ESX2ManualPositionPCTLabel
        '
        Me.ESX2ManualPositionPCTLabel.AutoSize = True
        Me.ESX2ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ESX2ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.ESX2ManualPositionPCTLabel.Name = "ESX2ManualPositionPCTLabel"
        Me.ESX2ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.ESX2ManualPositionPCTLabel.TabIndex = 118
        Me.ESX2ManualPositionPCTLabel.Text = "%"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(300, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 16)
        Me.Label46.TabIndex = 115
        Me.Label46.Text = "%"
        '
        'ESX2CurrentPosition
        '
        Me.ESX2CurrentPosition.BackColor = System.Drawing.Color.White
        Me.ESX2CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX2CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX2CurrentPosition.Location = New System.Drawing.Point(246, 14)
        Me.ESX2CurrentPosition.Name = "ESX2CurrentPosition"
        Me.ESX2CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX2CurrentPosition.TabIndex = 394
        Me.ESX2CurrentPosition.Text = "0.0"
        Me.ESX2CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2CurrentSteps
        '
        Me.ESX2CurrentSteps.BackColor = System.Drawing.Color.White
        Me.ESX2CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX2CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.ESX2CurrentSteps.Location = New System.Drawing.Point(187, 14)
        Me.ESX2CurrentSteps.Name = "ESX2CurrentSteps"
        Me.ESX2CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.ESX2CurrentSteps.TabIndex = 396
        Me.ESX2CurrentSteps.Text = "0"
        Me.ESX2CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_Position_Group
        '
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3Setpoint)
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3Led)
        Me.ESX3_Position_Group.Controls.Add(Me.A_ESX3)
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3ManualPosition)
        Me.ESX3_Position_Group.Controls.Add(Me.Label47)
        Me.ESX3_Position_Group.Controls.Add(Me.Label51)
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3ManualPositionPCTLabel)
        Me.ESX3_Position_Group.Controls.Add(Me.Label54)
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3CurrentPosition)
        Me.ESX3_Position_Group.Controls.Add(Me.ESX3CurrentSteps)
        Me.ESX3_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.ESX3_Position_Group.Location = New System.Drawing.Point(702, 314)
        Me.ESX3_Position_Group.Name = "ESX3_Position_Group"
        Me.ESX3_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.ESX3_Position_Group.TabIndex = 394
        Me.ESX3_Position_Group.TabStop = False
        Me.ESX3_Position_Group.Text = "     ESX3 Position"
        '
        'ESX3Setpoint
        '
        Me.ESX3Setpoint.BackColor = System.Drawing.Color.White
        Me.ESX3Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX3Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3Setpoint.ForeColor = System.Drawing.Color.Black
        Me.ESX3Setpoint.Location = New System.Drawing.Point(90, 27)
        Me.ESX3Setpoint.Name = "ESX3Setpoint"
        Me.ESX3Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.ESX3Setpoint.TabIndex = 399
        Me.ESX3Setpoint.Text = "0.0"
        Me.ESX3Setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3Led
        '
        Me.ESX3Led.Image = CType(resources.GetObject("ESX3Led.Image"), System.Drawing.Image)
        Me.ESX3Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ESX3Led.Location = New System.Drawing.Point(4, 0)
        Me.ESX3Led.Name = "ESX3Led"
        Me.ESX3Led.Size = New System.Drawing.Size(18, 18)
        Me.ESX3Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ESX3Led.TabIndex = 397
        Me.ESX3Led.TabStop = False
        '
        'A_ESX3
        '
        Me.A_ESX3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ESX3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ESX3.Checked = True
        Me.A_ESX3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ESX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ESX3.ForeColor = System.Drawing.Color.Black
        Me.A_ESX3.Image = CType(resources.GetObject("A_ESX3.Image"), System.Drawing.Image)
        Me.A_ESX3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ESX3.Location = New System.Drawing.Point(187, 38)
        Me.A_ESX3.Name = "A_ESX3"
        Me.A_ESX3.Size = New System.Drawing.Size(54, 26)
        Me.A_ESX3.TabIndex = 175
        Me.A_ESX3.Text = "Auto"
        Me.A_ESX3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ESX3.UseVisualStyleBackColor = True
        '
        'ESX3ManualPosition
        '
        Me.ESX3ManualPosition.AcceptsReturn = True
        Me.ESX3ManualPosition.BackColor = System.Drawing.Color.White
        Me.ESX3ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX3ManualPosition.Location = New System.Drawing.Point(246, 42)
        Me.ESX3ManualPosition.Name = "ESX3ManualPosition"
        Me.ESX3ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX3ManualPosition.TabIndex = 174
        Me.ESX3ManualPosition.Text = "0"
        Me.ESX3ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(119, 43)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(71, 16)
        Me.Label47.TabIndex = 176
        Me.Label47.Text = "Override "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(126, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 16)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "Current"
        '
        'ESX3ManualPositionPCTLabel
        '
        Me.ESX3ManualPositionPCTLabel.AutoSize = True
        Me.ESX3ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ESX3ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.ESX3ManualPositionPCTLabel.Name = "ESX3ManualPositionPCTLabel"
        Me.ESX3ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.ESX3ManualPositionPCTLabel.TabIndex = 118
        Me.ESX3ManualPositionPCTLabel.Text = "%"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(300, 17)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 16)
        Me.Label54.TabIndex = 115
        Me.Label54.Text = "%"
        '
        'ESX3CurrentPosition
        '
        Me.ESX3CurrentPosition.BackColor = System.Drawing.Color.White
        Me.ESX3CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX3CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX3CurrentPosition.Location = New System.Drawing.Point(246, 14)
        Me.ESX3CurrentPosition.Name = "ESX3CurrentPosition"
        Me.ESX3CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX3CurrentPosition.TabIndex = 394
        Me.ESX3CurrentPosition.Text = "0.0"
        Me.ESX3CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3CurrentSteps
        '
        Me.ESX3CurrentSteps.BackColor = System.Drawing.Color.White
        Me.ESX3CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX3CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.ESX3CurrentSteps.Location = New System.Drawing.Point(187, 14)
        Me.ESX3CurrentSteps.Name = "ESX3CurrentSteps"
        Me.ESX3CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.ESX3CurrentSteps.TabIndex = 396
        Me.ESX3CurrentSteps.Text = "0"
        Me.ESX3CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_Position_Group
        '
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4Setpoint)
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4Led)
        Me.ESX4_Position_Group.Controls.Add(Me.A_ESX4)
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4ManualPosition)
        Me.ESX4_Position_Group.Controls.Add(Me.Label57)
        Me.ESX4_Position_Group.Controls.Add(Me.Label58)
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4ManualPositionPCTLabel)
        Me.ESX4_Position_Group.Controls.Add(Me.Label60)
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4CurrentPosition)
        Me.ESX4_Position_Group.Controls.Add(Me.ESX4CurrentSteps)
        Me.ESX4_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.ESX4_Position_Group.Location = New System.Drawing.Point(702, 408)
        Me.ESX4_Position_Group.Name = "ESX4_Position_Group"
        Me.ESX4_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.ESX4_Position_Group.TabIndex = 395
        Me.ESX4_Position_Group.TabStop = False
        Me.ESX4_Position_Group.Text = "     ESX4 Position"
        '
        'ESX4Setpoint
        '
        Me.ESX4Setpoint.BackColor = System.Drawing.Color.White
        Me.ESX4Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX4Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4Setpoint.ForeColor = System.Drawing.Color.Black
        Me.ESX4Setpoint.Location = New System.Drawing.Point(90, 28)
        Me.ESX4Setpoint.Name = "ESX4Setpoint"
        Me.ESX4Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.ESX4Setpoint.TabIndex = 400
        Me.ESX4Setpoint.Text = "0.0"
        Me.ESX4Setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4Led
        '
        Me.ESX4Led.Image = CType(resources.GetObject("ESX4Led.Image"), System.Drawing.Image)
        Me.ESX4Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ESX4Led.Location = New System.Drawing.Point(4, 0)
        Me.ESX4Led.Name = "ESX4Led"
        Me.ESX4Led.Size = New System.Drawing.Size(18, 18)
        Me.ESX4Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ESX4Led.TabIndex = 397
        Me.ESX4Led.TabStop = False
        '
        'A_ESX4
        '
        Me.A_ESX4.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ESX4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ESX4.Checked = True
        Me.A_ESX4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ESX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ESX4.ForeColor = System.Drawing.Color.Black
        Me.A_ESX4.Image = CType(resources.GetObject("A_ESX4.Image"), System.Drawing.Image)
        Me.A_ESX4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ESX4.Location = New System.Drawing.Point(187, 38)
        Me.A_ESX4.Name = "A_ESX4"
        Me.A_ESX4.Size = New System.Drawing.Size(54, 26)
        Me.A_ESX4.TabIndex = 175
        Me.A_ESX4.Text = "Auto"
        Me.A_ESX4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ESX4.UseVisualStyleBackColor = True
        '
        'ESX4ManualPosition
        '
        Me.ESX4ManualPosition.AcceptsReturn = True
        Me.ESX4ManualPosition.BackColor = System.Drawing.Color.White
        Me.ESX4ManualPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4ManualPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX4ManualPosition.Location = New System.Drawing.Point(246, 42)
        Me.ESX4ManualPosition.Name = "ESX4ManualPosition"
        Me.ESX4ManualPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX4ManualPosition.TabIndex = 174
        Me.ESX4ManualPosition.Text = "0"
        Me.ESX4ManualPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(119, 43)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(71, 16)
        Me.Label57.TabIndex = 176
        Me.Label57.Text = "Override "
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(126, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 16)
        Me.Label58.TabIndex = 119
        Me.Label58.Text = "Current"
        '
        'ESX4ManualPositionPCTLabel
        '
        Me.ESX4ManualPositionPCTLabel.AutoSize = True
        Me.ESX4ManualPositionPCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4ManualPositionPCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ESX4ManualPositionPCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.ESX4ManualPositionPCTLabel.Name = "ESX4ManualPositionPCTLabel"
        Me.ESX4ManualPositionPCTLabel.Size = New System.Drawing.Size(20, 16)
        Me.ESX4ManualPositionPCTLabel.TabIndex = 118
        Me.ESX4ManualPositionPCTLabel.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(300, 17)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 16)
        Me.Label60.TabIndex = 115
        Me.Label60.Text = "%"
        '
        'ESX4CurrentPosition
        '
        Me.ESX4CurrentPosition.BackColor = System.Drawing.Color.White
        Me.ESX4CurrentPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX4CurrentPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4CurrentPosition.ForeColor = System.Drawing.Color.Black
        Me.ESX4CurrentPosition.Location = New System.Drawing.Point(246, 14)
        Me.ESX4CurrentPosition.Name = "ESX4CurrentPosition"
        Me.ESX4CurrentPosition.Size = New System.Drawing.Size(55, 22)
        Me.ESX4CurrentPosition.TabIndex = 394
        Me.ESX4CurrentPosition.Text = "0.0"
        Me.ESX4CurrentPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4CurrentSteps
        '
        Me.ESX4CurrentSteps.BackColor = System.Drawing.Color.White
        Me.ESX4CurrentSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ESX4CurrentSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4CurrentSteps.ForeColor = System.Drawing.Color.Black
        Me.ESX4CurrentSteps.Location = New System.Drawing.Point(187, 14)
        Me.ESX4CurrentSteps.Name = "ESX4CurrentSteps"
        Me.ESX4CurrentSteps.Size = New System.Drawing.Size(55, 22)
        Me.ESX4CurrentSteps.TabIndex = 396
        Me.ESX4CurrentSteps.Text = "0"
        Me.ESX4CurrentSteps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SolenoidValve2Group
        '
        Me.SolenoidValve2Group.Controls.Add(Me.SOL2Led)
        Me.SolenoidValve2Group.Controls.Add(Me.A_SOL2)
        Me.SolenoidValve2Group.Controls.Add(Me.T_SOL2)
        Me.SolenoidValve2Group.Controls.Add(Me.Label28)
        Me.SolenoidValve2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolenoidValve2Group.ForeColor = System.Drawing.Color.Black
        Me.SolenoidValve2Group.Location = New System.Drawing.Point(702, 484)
        Me.SolenoidValve2Group.Name = "SolenoidValve2Group"
        Me.SolenoidValve2Group.Size = New System.Drawing.Size(325, 48)
        Me.SolenoidValve2Group.TabIndex = 396
        Me.SolenoidValve2Group.TabStop = False
        Me.SolenoidValve2Group.Text = "Solenoid Valve (SOL2)"
        Me.SolenoidValve2Group.Visible = False
        '
        'SOL2Led
        '
        Me.SOL2Led.Image = My.Resources.Resources.green_24
        Me.SOL2Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SOL2Led.Location = New System.Drawing.Point(284, 15)
        Me.SOL2Led.Name = "SOL2Led"
        Me.SOL2Led.Size = New System.Drawing.Size(25, 25)
        Me.SOL2Led.TabIndex = 204
        Me.SOL2Led.TabStop = False
        '
        'A_SOL2
        '
        Me.A_SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SOL2.Checked = True
        Me.A_SOL2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SOL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_SOL2.Image = CType(resources.GetObject("A_SOL2.Image"), System.Drawing.Image)
        Me.A_SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL2.Location = New System.Drawing.Point(174, 16)
        Me.A_SOL2.Name = "A_SOL2"
        Me.A_SOL2.Size = New System.Drawing.Size(54, 24)
        Me.A_SOL2.TabIndex = 192
        Me.A_SOL2.Text = "Auto"
        Me.A_SOL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL2.UseVisualStyleBackColor = True
        '
        'T_SOL2
        '
        Me.T_SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_SOL2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_SOL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_SOL2.Image = CType(resources.GetObject("T_SOL2.Image"), System.Drawing.Image)
        Me.T_SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_SOL2.Location = New System.Drawing.Point(8, 16)
        Me.T_SOL2.Name = "T_SOL2"
        Me.T_SOL2.Size = New System.Drawing.Size(82, 24)
        Me.T_SOL2.TabIndex = 203
        Me.T_SOL2.Text = "Manual"
        Me.T_SOL2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(250, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 16)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "ON"
        '
        'ESX1manTimer
        '
        Me.ESX1manTimer.Interval = 20000
        '
        'ESX2manTimer
        '
        Me.ESX2manTimer.Interval = 20000
        '
        'ESX3manTimer
        '
        Me.ESX3manTimer.Interval = 20000
        '
        'ESX4manTimer
        '
        Me.ESX4manTimer.Interval = 20000
        '
        'ModbusGroup
        '
        Me.ModbusGroup.Controls.Add(Me.ModbusCommsLabel)
        Me.ModbusGroup.Controls.Add(Me.RemoteEEVBoardLabel)
        Me.ModbusGroup.Controls.Add(Me.MODBUS_FaultLED)
        Me.ModbusGroup.Controls.Add(Me.LocalEEVBoard_FaultLED)
        Me.ModbusGroup.Controls.Add(Me.LocalEEVBoardLabel)
        Me.ModbusGroup.Controls.Add(Me.RemoteEEVBoard_FaultLED)
        Me.ModbusGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModbusGroup.Location = New System.Drawing.Point(705, 22)
        Me.ModbusGroup.Name = "ModbusGroup"
        Me.ModbusGroup.Size = New System.Drawing.Size(342, 54)
        Me.ModbusGroup.TabIndex = 397
        Me.ModbusGroup.TabStop = False
        Me.ModbusGroup.Text = "MODBUS"
        '
        'ModbusCommsLabel
        '
        Me.ModbusCommsLabel.AutoSize = True
        Me.ModbusCommsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModbusCommsLabel.ForeColor = System.Drawing.Color.Purple
        Me.ModbusCommsLabel.Location = New System.Drawing.Point(4, 24)
        Me.ModbusCommsLabel.Name = "ModbusCommsLabel"
        Me.ModbusCommsLabel.Size = New System.Drawing.Size(91, 15)
        Me.ModbusCommsLabel.TabIndex = 212
        Me.ModbusCommsLabel.Text = "Main Comms"
        Me.ModbusCommsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RemoteEEVBoardLabel
        '
        Me.RemoteEEVBoardLabel.AutoSize = True
        Me.RemoteEEVBoardLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteEEVBoardLabel.Location = New System.Drawing.Point(225, 23)
        Me.RemoteEEVBoardLabel.Name = "RemoteEEVBoardLabel"
        Me.RemoteEEVBoardLabel.Size = New System.Drawing.Size(87, 15)
        Me.RemoteEEVBoardLabel.TabIndex = 208
        Me.RemoteEEVBoardLabel.Text = "Remote EEV"
        Me.RemoteEEVBoardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MODBUS_FaultLED
        '
        Me.MODBUS_FaultLED.Image = My.Resources.Resources.red_16
        Me.MODBUS_FaultLED.Location = New System.Drawing.Point(99, 22)
        Me.MODBUS_FaultLED.Name = "MODBUS_FaultLED"
        Me.MODBUS_FaultLED.Size = New System.Drawing.Size(18, 18)
        Me.MODBUS_FaultLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.MODBUS_FaultLED.TabIndex = 211
        Me.MODBUS_FaultLED.TabStop = False
        '
        'LocalEEVBoard_FaultLED
        '
        Me.LocalEEVBoard_FaultLED.Image = My.Resources.Resources.red_16
        Me.LocalEEVBoard_FaultLED.Location = New System.Drawing.Point(201, 22)
        Me.LocalEEVBoard_FaultLED.Name = "LocalEEVBoard_FaultLED"
        Me.LocalEEVBoard_FaultLED.Size = New System.Drawing.Size(18, 18)
        Me.LocalEEVBoard_FaultLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LocalEEVBoard_FaultLED.TabIndex = 203
        Me.LocalEEVBoard_FaultLED.TabStop = False
        '
        'LocalEEVBoardLabel
        '
        Me.LocalEEVBoardLabel.AutoSize = True
        Me.LocalEEVBoardLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalEEVBoardLabel.Location = New System.Drawing.Point(125, 23)
        Me.LocalEEVBoardLabel.Name = "LocalEEVBoardLabel"
        Me.LocalEEVBoardLabel.Size = New System.Drawing.Size(72, 15)
        Me.LocalEEVBoardLabel.TabIndex = 204
        Me.LocalEEVBoardLabel.Text = "Local EEV"
        Me.LocalEEVBoardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RemoteEEVBoard_FaultLED
        '
        Me.RemoteEEVBoard_FaultLED.Image = My.Resources.Resources.red_16
        Me.RemoteEEVBoard_FaultLED.Location = New System.Drawing.Point(316, 22)
        Me.RemoteEEVBoard_FaultLED.Name = "RemoteEEVBoard_FaultLED"
        Me.RemoteEEVBoard_FaultLED.Size = New System.Drawing.Size(18, 18)
        Me.RemoteEEVBoard_FaultLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RemoteEEVBoard_FaultLED.TabIndex = 207
        Me.RemoteEEVBoard_FaultLED.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(743, 588)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 16)
        Me.Label2.TabIndex = 422
        Me.Label2.Text = "°F"
        '
        'LP_ToolTip
        '
        Me.LP_ToolTip.AutomaticDelay = 2000
        Me.LP_ToolTip.IsBalloon = True
        Me.LP_ToolTip.ToolTipTitle = "Limit"
        '
        'HP_ToolTip
        '
        Me.HP_ToolTip.AutomaticDelay = 2000
        '
        'S1ampsTimerFlash
        '
        Me.S1ampsTimerFlash.Interval = 2000
        '
        'S2ampsTimerFlash
        '
        Me.S2ampsTimerFlash.Interval = 2000
        '
        'frmSeries_ComW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 758)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ModbusGroup)
        Me.Controls.Add(Me.SolenoidValve2Group)
        Me.Controls.Add(Me.ESX4_Position_Group)
        Me.Controls.Add(Me.ESX3_Position_Group)
        Me.Controls.Add(Me.ESX2_Position_Group)
        Me.Controls.Add(Me.ESX1_Position_Group)
        Me.Controls.Add(Me.AuxOnlyTempDropBox)
        Me.Controls.Add(Me.DefrostGroup)
        Me.Controls.Add(Me.AuxOnlyLabel)
        Me.Controls.Add(Me.OutdoorFanGroup)
        Me.Controls.Add(Me.OutdoorTempGroup)
        Me.Controls.Add(Me.HydAuxGroup)
        Me.Controls.Add(Me.SystemModeGroup)
        Me.Controls.Add(Me.Stage2Group)
        Me.Controls.Add(Me.Stage1Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSeries_ComW"
        Me.Text = "Commercial W-Series"
        Me.Temperatures1_Group.ResumeLayout(False)
        Me.Temperatures1_Group.PerformLayout()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurpleOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1_Position_Group.ResumeLayout(False)
        Me.EEV1_Position_Group.PerformLayout()
        CType(Me.InServiceMode1LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pressures1_Group.ResumeLayout(False)
        Me.Pressures1_Group.PerformLayout()
        CType(Me.HPS1_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS1_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Compressor1Group.ResumeLayout(False)
        Me.Compressor1Group.PerformLayout()
        CType(Me.LEDY1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Compressor2Group.ResumeLayout(False)
        Me.Compressor2Group.PerformLayout()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDY2A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DHW1_Group.ResumeLayout(False)
        Me.DHW1_Group.PerformLayout()
        CType(Me.LedDHW1_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedDHW1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1Group.ResumeLayout(False)
        Me.ReversingValve1_Group.ResumeLayout(False)
        Me.ReversingValve1_Group.PerformLayout()
        CType(Me.RV1DisabledLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2Group.ResumeLayout(False)
        Me.ReversingValve2_Group.ResumeLayout(False)
        Me.ReversingValve2_Group.PerformLayout()
        CType(Me.RV2DisabledLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DHW2_Group.ResumeLayout(False)
        Me.DHW2_Group.PerformLayout()
        CType(Me.LedDHW2_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedDHW2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pressures2_Group.ResumeLayout(False)
        Me.Pressures2_Group.PerformLayout()
        CType(Me.HPS2_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS2_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Temperatures2_Group.ResumeLayout(False)
        Me.Temperatures2_Group.PerformLayout()
        Me.EEV2_Position_Group.ResumeLayout(False)
        Me.EEV2_Position_Group.PerformLayout()
        CType(Me.InServiceMode2LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemModeGroup.ResumeLayout(False)
        Me.SystemModeGroup.PerformLayout()
        CType(Me.OperatingModeLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HydAuxGroup.ResumeLayout(False)
        Me.HydAuxGroup.PerformLayout()
        CType(Me.HydAuxLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutdoorTempGroup.ResumeLayout(False)
        Me.OutdoorTempGroup.PerformLayout()
        Me.OutdoorFanGroup.ResumeLayout(False)
        Me.OutdoorFanGroup.PerformLayout()
        Me.DefrostGroup.ResumeLayout(False)
        Me.DefrostGroup.PerformLayout()
        CType(Me.DisableDefrostLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefrostLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX1_Position_Group.ResumeLayout(False)
        Me.ESX1_Position_Group.PerformLayout()
        CType(Me.ESX1Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX2_Position_Group.ResumeLayout(False)
        Me.ESX2_Position_Group.PerformLayout()
        CType(Me.ESX2Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX3_Position_Group.ResumeLayout(False)
        Me.ESX3_Position_Group.PerformLayout()
        CType(Me.ESX3Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX4_Position_Group.ResumeLayout(False)
        Me.ESX4_Position_Group.PerformLayout()
        CType(Me.ESX4Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SolenoidValve2Group.ResumeLayout(False)
        Me.SolenoidValve2Group.PerformLayout()
        CType(Me.SOL2Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModbusGroup.ResumeLayout(False)
        Me.ModbusGroup.PerformLayout()
        CType(Me.MODBUS_FaultLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalEEVBoard_FaultLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemoteEEVBoard_FaultLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
