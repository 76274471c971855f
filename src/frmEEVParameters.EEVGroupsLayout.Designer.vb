Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        EEV2_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        EEV2_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        EEV2_I.Name = "EEV2_I"
        EEV2_I.Size = New System.Drawing.Size(55, 21)
        EEV2_I.TabIndex = 141
        EEV2_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Black
        Label36.Location = New System.Drawing.Point(53, 46)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(10, 15)
        Label36.TabIndex = 142
        Label36.Text = "I"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.Black
        Label37.Location = New System.Drawing.Point(128, 48)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(34, 15)
        Label37.TabIndex = 143
        Label37.Text = "Secs"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.Black
        Label38.Location = New System.Drawing.Point(50, 73)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(16, 15)
        Label38.TabIndex = 145
        Label38.Text = "D"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Black
        Label39.Location = New System.Drawing.Point(128, 74)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(108, 15)
        Label39.TabIndex = 146
        Label39.Text = "Secs (0 to disable)"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.Color.Black
        Label43.Location = New System.Drawing.Point(32, 18)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(64, 15)
        Label43.TabIndex = 116
        Label43.Text = "Reference"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Black
        Label42.Location = New System.Drawing.Point(202, 18)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(18, 15)
        Label42.TabIndex = 115
        Label42.Text = "%"
        '
        'EEV2_PositionPCT
        '
        EEV2_PositionPCT.BackColor = System.Drawing.SystemColors.Window
        EEV2_PositionPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_PositionPCT.Location = New System.Drawing.Point(152, 40)
        EEV2_PositionPCT.Name = "EEV2_PositionPCT"
        EEV2_PositionPCT.Size = New System.Drawing.Size(46, 21)
        EEV2_PositionPCT.TabIndex = 4
        EEV2_PositionPCT.Text = "99.9"
        EEV2_PositionPCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2_Reference
        '
        EEV2_Reference.AcceptsReturn = True
        EEV2_Reference.BackColor = System.Drawing.SystemColors.Window
        EEV2_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_Reference.Location = New System.Drawing.Point(100, 15)
        EEV2_Reference.Name = "EEV2_Reference"
        EEV2_Reference.Size = New System.Drawing.Size(46, 21)
        EEV2_Reference.TabIndex = 3
        EEV2_Reference.Text = "99.9"
        EEV2_Reference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Black
        Label41.Location = New System.Drawing.Point(202, 44)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(18, 15)
        Label41.TabIndex = 118
        Label41.Text = "%"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.Black
        Label40.Location = New System.Drawing.Point(49, 43)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(47, 15)
        Label40.TabIndex = 119
        Label40.Text = "Current"
        '
        'EEV2_ReferencePCT
        '
        EEV2_ReferencePCT.AcceptsReturn = True
        EEV2_ReferencePCT.BackColor = System.Drawing.SystemColors.Window
        EEV2_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_ReferencePCT.Location = New System.Drawing.Point(152, 15)
        EEV2_ReferencePCT.Name = "EEV2_ReferencePCT"
        EEV2_ReferencePCT.Size = New System.Drawing.Size(46, 21)
        EEV2_ReferencePCT.TabIndex = 120
        EEV2_ReferencePCT.Text = "99.9"
        EEV2_ReferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2PositionGroup
        '
        EEV2PositionGroup.Controls.Add(EEV2_Difference)
        EEV2PositionGroup.Controls.Add(Label53)
        EEV2PositionGroup.Controls.Add(Label54)
        EEV2PositionGroup.Controls.Add(EEV2_DifferencePCT)
        EEV2PositionGroup.Controls.Add(EEV2_Position)
        EEV2PositionGroup.Controls.Add(EEV2_ReferencePCT)
        EEV2PositionGroup.Controls.Add(Label40)
        EEV2PositionGroup.Controls.Add(Label41)
        EEV2PositionGroup.Controls.Add(EEV2_Reference)
        EEV2PositionGroup.Controls.Add(EEV2_PositionPCT)
        EEV2PositionGroup.Controls.Add(Label42)
        EEV2PositionGroup.Controls.Add(Label43)
        EEV2PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2PositionGroup.Location = New System.Drawing.Point(10, 149)
        EEV2PositionGroup.Name = "EEV2PositionGroup"
        EEV2PositionGroup.Size = New System.Drawing.Size(240, 92)
        EEV2PositionGroup.TabIndex = 153
        EEV2PositionGroup.TabStop = False
        EEV2PositionGroup.Text = "Valve Position"
        '
        'EEV2_Difference
        '
        EEV2_Difference.AcceptsReturn = True
        EEV2_Difference.BackColor = System.Drawing.SystemColors.Window
        EEV2_Difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_Difference.Location = New System.Drawing.Point(100, 65)
        EEV2_Difference.Name = "EEV2_Difference"
        EEV2_Difference.Size = New System.Drawing.Size(46, 21)
        EEV2_Difference.TabIndex = 129
        EEV2_Difference.Text = "99.9"
        EEV2_Difference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.Color.Black
        Label53.Location = New System.Drawing.Point(33, 68)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(63, 15)
        Label53.TabIndex = 128
        Label53.Text = "Difference"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.Black
        Label54.Location = New System.Drawing.Point(202, 68)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(18, 15)
        Label54.TabIndex = 127
        Label54.Text = "%"
        '
        'EEV2_DifferencePCT
        '
        EEV2_DifferencePCT.BackColor = System.Drawing.SystemColors.Window
        EEV2_DifferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_DifferencePCT.Location = New System.Drawing.Point(152, 65)
        EEV2_DifferencePCT.Name = "EEV2_DifferencePCT"
        EEV2_DifferencePCT.Size = New System.Drawing.Size(46, 21)
        EEV2_DifferencePCT.TabIndex = 126
        EEV2_DifferencePCT.Text = "99.9"
        EEV2_DifferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2_Position
        '
        EEV2_Position.AcceptsReturn = True
        EEV2_Position.BackColor = System.Drawing.SystemColors.Window
        EEV2_Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_Position.Location = New System.Drawing.Point(100, 40)
        EEV2_Position.Name = "EEV2_Position"
        EEV2_Position.Size = New System.Drawing.Size(46, 21)
        EEV2_Position.TabIndex = 121
        EEV2_Position.Text = "99.9"
        EEV2_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1Group
        '
        EEV1Group.Controls.Add(EEV1TempGroup)
        EEV1Group.Controls.Add(EEV1PositionGroup)
        EEV1Group.Controls.Add(EEV1TimingGroup)
        EEV1Group.Controls.Add(EEV1MovementGroup)
        EEV1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV1Group.Location = New System.Drawing.Point(6, 20)
        EEV1Group.Name = "EEV1Group"
        EEV1Group.Size = New System.Drawing.Size(261, 548)
        EEV1Group.TabIndex = 154
        EEV1Group.TabStop = False
        EEV1Group.Text = "EEV1"
        '
        'EEV1TempGroup
        '
        EEV1TempGroup.Controls.Add(EEV1_SH_Derror)
        EEV1TempGroup.Controls.Add(Label81)
        EEV1TempGroup.Controls.Add(Label33)
        EEV1TempGroup.Controls.Add(Label9)
        EEV1TempGroup.Controls.Add(Label8)
        EEV1TempGroup.Controls.Add(EEV1_SHerror)
        EEV1TempGroup.Controls.Add(Label1)
        EEV1TempGroup.Controls.Add(Label2)
        EEV1TempGroup.Controls.Add(SH1)
        EEV1TempGroup.Controls.Add(Label11)
        EEV1TempGroup.Controls.Add(Label3)
        EEV1TempGroup.Controls.Add(VaporLine1Temp)
        EEV1TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV1TempGroup.Location = New System.Drawing.Point(10, 15)
        EEV1TempGroup.Name = "EEV1TempGroup"
        EEV1TempGroup.Size = New System.Drawing.Size(240, 134)
        EEV1TempGroup.TabIndex = 155
        EEV1TempGroup.TabStop = False
        EEV1TempGroup.Text = "Temperatures"
        '
        'EEV1_SH_Derror
        '
        EEV1_SH_Derror.BackColor = System.Drawing.SystemColors.Window
        EEV1_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV1_SH_Derror.Location = New System.Drawing.Point(100, 90)
        EEV1_SH_Derror.Name = "EEV1_SH_Derror"
        EEV1_SH_Derror.Size = New System.Drawing.Size(46, 21)
        EEV1_SH_Derror.TabIndex = 160
        EEV1_SH_Derror.Text = "99.9"
        EEV1_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.ForeColor = System.Drawing.Color.Black
        Label81.Location = New System.Drawing.Point(150, 93)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(19, 15)
        Label81.TabIndex = 163
        Label81.Text = "°F"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.Black
        Label33.Location = New System.Drawing.Point(150, 69)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(19, 15)
        Label33.TabIndex = 162
        Label33.Text = "°F"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(6, 93)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(90, 15)
        Label9.TabIndex = 161
        Label9.Text = "Derivative Error"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(42, 68)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(54, 15)
        Label8.TabIndex = 159
        Label8.Text = "SH Error"
        '
        'EEV1_SHerror
        '
        EEV1_SHerror.BackColor = System.Drawing.SystemColors.Window
        EEV1_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV1_SHerror.Location = New System.Drawing.Point(100, 65)
        EEV1_SHerror.Name = "EEV1_SHerror"
        EEV1_SHerror.Size = New System.Drawing.Size(46, 21)
        EEV1_SHerror.TabIndex = 158
        EEV1_SHerror.Text = "99.9"
        EEV1_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(32, 43)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(64, 15)
        Label1.TabIndex = 157
        Label1.Text = "Superheat"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(150, 43)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(19, 15)
        Label2.TabIndex = 156
        Label2.Text = "°F"
        '
        'SH1
        '
        SH1.BackColor = System.Drawing.SystemColors.Window
        SH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SH1.Location = New System.Drawing.Point(100, 40)
        SH1.Name = "SH1"
        SH1.Size = New System.Drawing.Size(46, 21)
        SH1.TabIndex = 153
        SH1.Text = "99.9"
        SH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(30, 18)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(66, 15)
        Label11.TabIndex = 155
        Label11.Text = "Vapor Line"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(150, 19)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(19, 15)
        Label3.TabIndex = 154
        Label3.Text = "°F"
        '
        'VaporLine1Temp
        '
        VaporLine1Temp.BackColor = System.Drawing.SystemColors.Window
        VaporLine1Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VaporLine1Temp.Location = New System.Drawing.Point(100, 15)
        VaporLine1Temp.Name = "VaporLine1Temp"
        VaporLine1Temp.Size = New System.Drawing.Size(46, 21)
        VaporLine1Temp.TabIndex = 152
        VaporLine1Temp.Text = "99.9"
        VaporLine1Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2Group
        '
        EEV2Group.Controls.Add(EEV2TempGroup)
        EEV2Group.Controls.Add(EEV2PositionGroup)
        EEV2Group.Controls.Add(EEV2TimingGroup)
        EEV2Group.Controls.Add(EEV2MovementGroup)
        EEV2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2Group.Location = New System.Drawing.Point(286, 20)
        EEV2Group.Name = "EEV2Group"
        EEV2Group.Size = New System.Drawing.Size(261, 548)
        EEV2Group.TabIndex = 156
        EEV2Group.TabStop = False
        EEV2Group.Text = "EEV2"
        '
        'EEV2TempGroup
        '
        EEV2TempGroup.Controls.Add(Label84)
        EEV2TempGroup.Controls.Add(EEV2_SH_Derror)
        EEV2TempGroup.Controls.Add(Label44)
        EEV2TempGroup.Controls.Add(Label45)
        EEV2TempGroup.Controls.Add(Label46)
        EEV2TempGroup.Controls.Add(EEV2_SHerror)
        EEV2TempGroup.Controls.Add(Label47)
        EEV2TempGroup.Controls.Add(Label48)
        EEV2TempGroup.Controls.Add(SH2)
        EEV2TempGroup.Controls.Add(Label49)
        EEV2TempGroup.Controls.Add(Label50)
        EEV2TempGroup.Controls.Add(VaporLine2Temp)
        EEV2TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2TempGroup.Location = New System.Drawing.Point(10, 15)
        EEV2TempGroup.Name = "EEV2TempGroup"
        EEV2TempGroup.Size = New System.Drawing.Size(240, 134)
        EEV2TempGroup.TabIndex = 155
        EEV2TempGroup.TabStop = False
        EEV2TempGroup.Text = "Temperatures"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = System.Drawing.Color.Black
        Label84.Location = New System.Drawing.Point(150, 93)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(19, 15)
        Label84.TabIndex = 163
        Label84.Text = "°F"
        '
        'EEV2_SH_Derror
        '
        EEV2_SH_Derror.BackColor = System.Drawing.SystemColors.Window
        EEV2_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_SH_Derror.Location = New System.Drawing.Point(100, 90)
        EEV2_SH_Derror.Name = "EEV2_SH_Derror"
        EEV2_SH_Derror.Size = New System.Drawing.Size(46, 21)
        EEV2_SH_Derror.TabIndex = 160
        EEV2_SH_Derror.Text = "99.9"
        EEV2_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.Black
        Label44.Location = New System.Drawing.Point(150, 68)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(19, 15)
        Label44.TabIndex = 162
        Label44.Text = "°F"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.Black
        Label45.Location = New System.Drawing.Point(6, 93)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(90, 15)
        Label45.TabIndex = 161
        Label45.Text = "Derivative Error"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(42, 68)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(54, 15)
        Label46.TabIndex = 159
        Label46.Text = "SH Error"
        '
        'EEV2_SHerror
        '
        EEV2_SHerror.BackColor = System.Drawing.SystemColors.Window
        EEV2_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2_SHerror.Location = New System.Drawing.Point(100, 65)
        EEV2_SHerror.Name = "EEV2_SHerror"
        EEV2_SHerror.Size = New System.Drawing.Size(46, 21)
        EEV2_SHerror.TabIndex = 158
        EEV2_SHerror.Text = "99.9"
        EEV2_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.Black
        Label47.Location = New System.Drawing.Point(32, 43)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(64, 15)
        Label47.TabIndex = 157
        Label47.Text = "Superheat"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.Black
        Label48.Location = New System.Drawing.Point(150, 44)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(19, 15)
        Label48.TabIndex = 156
        Label48.Text = "°F"
        '
        'SH2
        '
        SH2.BackColor = System.Drawing.SystemColors.Window
        SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SH2.Location = New System.Drawing.Point(100, 40)
        SH2.Name = "SH2"
        SH2.Size = New System.Drawing.Size(46, 21)
        SH2.TabIndex = 153
        SH2.Text = "99.9"
        SH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(30, 18)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(66, 15)
        Label49.TabIndex = 155
        Label49.Text = "Vapor Line"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.Color.Black
        Label50.Location = New System.Drawing.Point(150, 19)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(19, 15)
        Label50.TabIndex = 154
        Label50.Text = "°F"
        '
        'VaporLine2Temp
        '
        VaporLine2Temp.BackColor = System.Drawing.SystemColors.Window
        VaporLine2Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VaporLine2Temp.Location = New System.Drawing.Point(100, 15)
        VaporLine2Temp.Name = "VaporLine2Temp"
        VaporLine2Temp.Size = New System.Drawing.Size(46, 21)
        VaporLine2Temp.TabIndex = 152
        VaporLine2Temp.Text = "99.9"
        VaporLine2Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2MovementGroup
        '
        EEV2MovementGroup.Controls.Add(EEV2_Pexp_pos)
        EEV2MovementGroup.Controls.Add(EEV2_D_pos)
        EEV2MovementGroup.Controls.Add(Label61)
        EEV2MovementGroup.Controls.Add(Label62)
        EEV2MovementGroup.Controls.Add(Label63)
        EEV2MovementGroup.Controls.Add(Label64)
        EEV2MovementGroup.Controls.Add(EEV2_P_pos)
        EEV2MovementGroup.Controls.Add(Label65)
        EEV2MovementGroup.Controls.Add(Label66)
        EEV2MovementGroup.Controls.Add(Label67)
        EEV2MovementGroup.Controls.Add(EEV2_P_neg)
        EEV2MovementGroup.Controls.Add(Label68)
        EEV2MovementGroup.Controls.Add(Label69)
        EEV2MovementGroup.Controls.Add(Label70)
        EEV2MovementGroup.Controls.Add(EEV2_Pexp_neg)
        EEV2MovementGroup.Controls.Add(Label71)
        EEV2MovementGroup.Controls.Add(Label72)
        EEV2MovementGroup.Controls.Add(EEV2_D_neg)
        EEV2MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EEV2MovementGroup.Location = New System.Drawing.Point(10, 356)
        EEV2MovementGroup.Name = "EEV2MovementGroup"
        EEV2MovementGroup.Size = New System.Drawing.Size(240, 184)
        EEV2MovementGroup.TabIndex = 121
        EEV2MovementGroup.TabStop = False
        EEV2MovementGroup.Text = "Movement Parameters"
        '
        'EEV2_Pexp_pos
        '
        EEV2_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        EEV2_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        EEV2_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        EEV2_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        EEV2_Pexp_pos.Name = "EEV2_Pexp_pos"
        EEV2_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        EEV2_Pexp_pos.TabIndex = 126
        EEV2_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'EEV2_D_pos
        '
        EEV2_D_pos.BackColor = System.Drawing.Color.Thistle
        EEV2_D_pos.Location = New System.Drawing.Point(70, 74)
        EEV2_D_pos.Name = "EEV2_D_pos"
        EEV2_D_pos.Size = New System.Drawing.Size(55, 21)
        EEV2_D_pos.TabIndex = 124
        EEV2_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.Black
        Label61.Location = New System.Drawing.Point(23, 76)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(43, 15)
        Label61.TabIndex = 125
        Label61.Text = "D_pos"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.Black
        Label62.Location = New System.Drawing.Point(129, 129)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(101, 15)
        Label62.TabIndex = 150
        Label62.Text = "Exponential *100"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Black
        Label63.Location = New System.Drawing.Point(4, 50)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(62, 15)
        Label63.TabIndex = 127
        Label63.Text = "Pexp_pos"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.Black
        Label64.Location = New System.Drawing.Point(129, 50)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(101, 15)
        Label64.TabIndex = 149
        Label64.Text = "Exponential *100"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_P_pos
        '
        EEV2_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        EEV2_P_pos.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        EEV2_P_pos.Location = New System.Drawing.Point(70, 22)
        EEV2_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        EEV2_P_pos.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        EEV2_P_pos.Name = "EEV2_P_pos"
        EEV2_P_pos.Size = New System.Drawing.Size(55, 21)
        EEV2_P_pos.TabIndex = 128
        EEV2_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.Color.Black
        Label65.Location = New System.Drawing.Point(129, 103)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(90, 15)
        Label65.TabIndex = 148
        Label65.Text = "Steps per -0.2F"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.ForeColor = System.Drawing.Color.Black
        Label66.Location = New System.Drawing.Point(24, 24)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(42, 15)
        Label66.TabIndex = 129
        Label66.Text = "P_pos"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.ForeColor = System.Drawing.Color.Black
        Label67.Location = New System.Drawing.Point(129, 76)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(86, 15)
        Label67.TabIndex = 147
        Label67.Text = "Steps per 0.2F"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_P_neg
        '
        EEV2_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        EEV2_P_neg.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        EEV2_P_neg.Location = New System.Drawing.Point(70, 101)
        EEV2_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        EEV2_P_neg.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        EEV2_P_neg.Name = "EEV2_P_neg"
        EEV2_P_neg.Size = New System.Drawing.Size(55, 21)
        EEV2_P_neg.TabIndex = 130
        EEV2_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.ForeColor = System.Drawing.Color.Black
        Label68.Location = New System.Drawing.Point(129, 156)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(90, 15)
        Label68.TabIndex = 137
        Label68.Text = "Steps per -0.2F"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.ForeColor = System.Drawing.Color.Black
        Label69.Location = New System.Drawing.Point(23, 103)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(43, 15)
        Label69.TabIndex = 131
        Label69.Text = "P_neg"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.ForeColor = System.Drawing.Color.Black
        Label70.Location = New System.Drawing.Point(129, 25)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(86, 15)
        Label70.TabIndex = 136
        Label70.Text = "Steps per 0.2F"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_Pexp_neg
        '
        EEV2_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        EEV2_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        EEV2_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        EEV2_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        EEV2_Pexp_neg.Name = "EEV2_Pexp_neg"
        EEV2_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        EEV2_Pexp_neg.TabIndex = 132
        EEV2_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.ForeColor = System.Drawing.Color.Black
        Label71.Location = New System.Drawing.Point(22, 155)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(44, 15)
        Label71.TabIndex = 135
        Label71.Text = "D_neg"
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.ForeColor = System.Drawing.Color.Black
        Label72.Location = New System.Drawing.Point(3, 128)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(63, 15)
        Label72.TabIndex = 133
        Label72.Text = "Pexp_neg"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_D_neg
        '
        EEV2_D_neg.BackColor = System.Drawing.Color.Thistle
        EEV2_D_neg.Location = New System.Drawing.Point(70, 153)
        EEV2_D_neg.Name = "EEV2_D_neg"
        EEV2_D_neg.Size = New System.Drawing.Size(55, 21)
        EEV2_D_neg.TabIndex = 134
        EEV2_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEV2_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'StartDelaysGroup
        '
        StartDelaysGroup.Controls.Add(SH_Setpoint_Cool)
        StartDelaysGroup.Controls.Add(SH_Setpoint_Heat)
        StartDelaysGroup.Controls.Add(Label73)
        StartDelaysGroup.Controls.Add(Label74)
        StartDelaysGroup.Controls.Add(Label79)
        StartDelaysGroup.Controls.Add(Label60)
        StartDelaysGroup.Controls.Add(EEVShutdownPosition)
        StartDelaysGroup.Controls.Add(Label32)
        StartDelaysGroup.Controls.Add(Label77)
        StartDelaysGroup.Controls.Add(Label29)
        StartDelaysGroup.Controls.Add(Label31)
        StartDelaysGroup.Controls.Add(Label58)
        StartDelaysGroup.Controls.Add(Label30)
        StartDelaysGroup.Controls.Add(EEVMinPosition)
        StartDelaysGroup.Controls.Add(Label56)
        StartDelaysGroup.Controls.Add(CoolingLabel)
        StartDelaysGroup.Controls.Add(HeatingLabel)
        StartDelaysGroup.Controls.Add(EEVS2BoostCool)
        StartDelaysGroup.Controls.Add(Label86)
        StartDelaysGroup.Controls.Add(EEVS2BoostHeat)
        StartDelaysGroup.Controls.Add(Label83)
        StartDelaysGroup.Controls.Add(EEVStartPosCool)
        StartDelaysGroup.Controls.Add(CompDelayCool)
        StartDelaysGroup.Controls.Add(EEVStartDelayCool)
        StartDelaysGroup.Controls.Add(Label82)
        StartDelaysGroup.Controls.Add(EEVStartPosHeat)
        StartDelaysGroup.Controls.Add(CompDelayHeat)
        StartDelaysGroup.Controls.Add(Label55)
        StartDelaysGroup.Controls.Add(EEVStartDelayHeat)
        StartDelaysGroup.Controls.Add(Label57)
        StartDelaysGroup.Controls.Add(Label59)
        StartDelaysGroup.Controls.Add(Label78)
        StartDelaysGroup.Controls.Add(Label80)
        StartDelaysGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StartDelaysGroup.Location = New System.Drawing.Point(6, 570)
        StartDelaysGroup.Name = "StartDelaysGroup"
        StartDelaysGroup.Size = New System.Drawing.Size(541, 209)
        StartDelaysGroup.TabIndex = 157
        StartDelaysGroup.TabStop = False
        StartDelaysGroup.Text = "Start Parameters"
        '
        'SH_Setpoint_Cool
        '
        SH_Setpoint_Cool.Location = New System.Drawing.Point(170, 30)
        SH_Setpoint_Cool.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        SH_Setpoint_Cool.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        SH_Setpoint_Cool.Name = "SH_Setpoint_Cool"
        SH_Setpoint_Cool.Size = New System.Drawing.Size(55, 21)
        SH_Setpoint_Cool.TabIndex = 173
        SH_Setpoint_Cool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        SH_Setpoint_Cool.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'SH_Setpoint_Heat
        '
        SH_Setpoint_Heat.Location = New System.Drawing.Point(110, 30)
        SH_Setpoint_Heat.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        SH_Setpoint_Heat.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        SH_Setpoint_Heat.Name = "SH_Setpoint_Heat"
        SH_Setpoint_Heat.Size = New System.Drawing.Size(55, 21)
        SH_Setpoint_Heat.TabIndex = 171
        SH_Setpoint_Heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        SH_Setpoint_Heat.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(34, 33)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(72, 15)
        Label73.TabIndex = 172
        Label73.Text = "SH Setpoint"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New System.Drawing.Point(228, 33)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(14, 15)
        Label74.TabIndex = 174
        Label74.Text = "F"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(311, 36)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(207, 30)
        Label79.TabIndex = 170
        Label79.Text = vbCrLf & "Parameters for heat/cool EEV1/EEV2"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New System.Drawing.Point(227, 183)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(18, 15)
        Label60.TabIndex = 169
        Label60.Text = "%"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVShutdownPosition
        '
        EEVShutdownPosition.Location = New System.Drawing.Point(170, 180)
        EEVShutdownPosition.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        EEVShutdownPosition.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        EEVShutdownPosition.Name = "EEVShutdownPosition"
        EEVShutdownPosition.Size = New System.Drawing.Size(55, 21)
        EEVShutdownPosition.TabIndex = 167
        EEVShutdownPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVShutdownPosition.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(33, 183)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(135, 15)
        Label77.TabIndex = 168
        Label77.Text = "EEV Shutdown Position"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.Location = New System.Drawing.Point(227, 158)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(18, 15)
        Label58.TabIndex = 166
        Label58.Text = "%"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVMinPosition
        '
        EEVMinPosition.Location = New System.Drawing.Point(170, 155)
        EEVMinPosition.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        EEVMinPosition.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        EEVMinPosition.Name = "EEVMinPosition"
        EEVMinPosition.Size = New System.Drawing.Size(55, 21)
        EEVMinPosition.TabIndex = 164
        EEVMinPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVMinPosition.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New System.Drawing.Point(35, 158)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(133, 15)
        Label56.TabIndex = 165
        Label56.Text = "EEV Minimum Position"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CoolingLabel
        '
        CoolingLabel.AutoSize = True
        CoolingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoolingLabel.ForeColor = System.Drawing.Color.Blue
        CoolingLabel.Location = New System.Drawing.Point(170, 12)
        CoolingLabel.Name = "CoolingLabel"
        CoolingLabel.Size = New System.Drawing.Size(56, 15)
        CoolingLabel.TabIndex = 163
        CoolingLabel.Text = "Cooling"
        '
        'HeatingLabel
        '
        HeatingLabel.AutoSize = True
        HeatingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HeatingLabel.ForeColor = System.Drawing.Color.Red
        HeatingLabel.Location = New System.Drawing.Point(109, 12)
        HeatingLabel.Name = "HeatingLabel"
        HeatingLabel.Size = New System.Drawing.Size(57, 15)
        HeatingLabel.TabIndex = 162
        HeatingLabel.Text = "Heating"
        '
        'EEVS2BoostCool
        '
        EEVS2BoostCool.Location = New System.Drawing.Point(170, 130)
        EEVS2BoostCool.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        EEVS2BoostCool.Name = "EEVS2BoostCool"
        EEVS2BoostCool.Size = New System.Drawing.Size(55, 21)
        EEVS2BoostCool.TabIndex = 159
        EEVS2BoostCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVS2BoostCool.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(228, 133)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(18, 15)
        Label86.TabIndex = 161
        Label86.Text = "%"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVS2BoostHeat
        '
        EEVS2BoostHeat.Location = New System.Drawing.Point(110, 130)
        EEVS2BoostHeat.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        EEVS2BoostHeat.Name = "EEVS2BoostHeat"
        EEVS2BoostHeat.Size = New System.Drawing.Size(55, 21)
        EEVS2BoostHeat.TabIndex = 156
        EEVS2BoostHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVS2BoostHeat.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(25, 133)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(82, 15)
        Label83.TabIndex = 157
        Label83.Text = "S2 EEV Boost"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartPosCool
        '
        EEVStartPosCool.Location = New System.Drawing.Point(170, 105)
        EEVStartPosCool.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        EEVStartPosCool.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        EEVStartPosCool.Name = "EEVStartPosCool"
        EEVStartPosCool.Size = New System.Drawing.Size(55, 21)
        EEVStartPosCool.TabIndex = 153
        EEVStartPosCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVStartPosCool.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'CompDelayCool
        '
        CompDelayCool.Location = New System.Drawing.Point(170, 55)
        CompDelayCool.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        CompDelayCool.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        CompDelayCool.Name = "CompDelayCool"
        CompDelayCool.Size = New System.Drawing.Size(55, 21)
        CompDelayCool.TabIndex = 147
        CompDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        CompDelayCool.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'EEVStartDelayCool
        '
        EEVStartDelayCool.Location = New System.Drawing.Point(170, 80)
        EEVStartDelayCool.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        EEVStartDelayCool.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        EEVStartDelayCool.Name = "EEVStartDelayCool"
        EEVStartDelayCool.Size = New System.Drawing.Size(55, 21)
        EEVStartDelayCool.TabIndex = 150
        EEVStartDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVStartDelayCool.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(228, 109)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(18, 15)
        Label82.TabIndex = 155
        Label82.Text = "%"
        Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartPosHeat
        '
        EEVStartPosHeat.Location = New System.Drawing.Point(110, 105)
        EEVStartPosHeat.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        EEVStartPosHeat.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        EEVStartPosHeat.Name = "EEVStartPosHeat"
        EEVStartPosHeat.Size = New System.Drawing.Size(55, 21)
        EEVStartPosHeat.TabIndex = 144
        EEVStartPosHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVStartPosHeat.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'CompDelayHeat
        '
        CompDelayHeat.Location = New System.Drawing.Point(110, 55)
        CompDelayHeat.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        CompDelayHeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        CompDelayHeat.Name = "CompDelayHeat"
        CompDelayHeat.Size = New System.Drawing.Size(55, 21)
        CompDelayHeat.TabIndex = 138
        CompDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        CompDelayHeat.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.Location = New System.Drawing.Point(5, 58)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(102, 15)
        Label55.TabIndex = 139
        Label55.Text = "Comp Start Delay"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartDelayHeat
        '
        EEVStartDelayHeat.Location = New System.Drawing.Point(110, 80)
        EEVStartDelayHeat.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        EEVStartDelayHeat.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        EEVStartDelayHeat.Name = "EEVStartDelayHeat"
        EEVStartDelayHeat.Size = New System.Drawing.Size(55, 21)
        EEVStartDelayHeat.TabIndex = 141
        EEVStartDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EEVStartDelayHeat.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(15, 83)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(92, 15)
        Label57.TabIndex = 142
        Label57.Text = "EEV Start Delay"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.Location = New System.Drawing.Point(2, 108)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(105, 15)
        Label59.TabIndex = 145
        Label59.Text = "EEV Start Position"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(226, 59)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(34, 15)
        Label78.TabIndex = 149
        Label78.Text = "Secs"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(226, 83)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(34, 15)
        Label80.TabIndex = 152
        Label80.Text = "Secs"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1Group
        '
        ESX1Group.Controls.Add(ESX1TempGroup)
        ESX1Group.Controls.Add(ESX1PositionGroup)
        ESX1Group.Controls.Add(ESX1TimingGroup)
        ESX1Group.Controls.Add(ESX1MovementGroup)
        ESX1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESX1Group.Location = New System.Drawing.Point(565, 20)
        ESX1Group.Name = "ESX1Group"
        ESX1Group.Size = New System.Drawing.Size(261, 548)
        ESX1Group.TabIndex = 158
        ESX1Group.TabStop = False
        ESX1Group.Text = "ESX1 (EEV1 LOCAL)"
        '
        'ESX1TempGroup
        '
        ESX1TempGroup.Controls.Add(TextBox1)
        ESX1TempGroup.Controls.Add(Label75)
        ESX1TempGroup.Controls.Add(Label76)
        ESX1TempGroup.Controls.Add(Label85)
        ESX1TempGroup.Controls.Add(Label87)
        ESX1TempGroup.Controls.Add(TextBox2)
        ESX1TempGroup.Controls.Add(Label88)
        ESX1TempGroup.Controls.Add(Label89)
        ESX1TempGroup.Controls.Add(TextBox3)
        ESX1TempGroup.Controls.Add(Label90)
        ESX1TempGroup.Controls.Add(Label91)
        ESX1TempGroup.Controls.Add(TextBox4)
        ESX1TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESX1TempGroup.Location = New System.Drawing.Point(10, 15)
        ESX1TempGroup.Name = "ESX1TempGroup"
        ESX1TempGroup.Size = New System.Drawing.Size(240, 134)
        ESX1TempGroup.TabIndex = 155
        ESX1TempGroup.TabStop = False
        ESX1TempGroup.Text = "Temperatures"
        '
        'TextBox1
        '
        TextBox1.BackColor = System.Drawing.SystemColors.Window
        TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox1.Location = New System.Drawing.Point(100, 90)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(46, 21)
        TextBox1.TabIndex = 160
        TextBox1.Text = "99.9"
        TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.ForeColor = System.Drawing.Color.Black
        Label75.Location = New System.Drawing.Point(150, 93)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(19, 15)
        Label75.TabIndex = 163
        Label75.Text = "°F"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.ForeColor = System.Drawing.Color.Black
        Label76.Location = New System.Drawing.Point(150, 69)
    End Sub

End Class
