Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(23, 103)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(43, 15)
        Me.Label144.TabIndex = 131
        Me.Label144.Text = "P_neg"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(129, 25)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(86, 15)
        Me.Label145.TabIndex = 136
        Me.Label145.Text = "Steps per 0.2F"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_Pexp_neg
        '
        Me.ESX2_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX2_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX2_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.ESX2_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX2_Pexp_neg.Name = "ESX2_Pexp_neg"
        Me.ESX2_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_Pexp_neg.TabIndex = 132
        Me.ESX2_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(22, 155)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(44, 15)
        Me.Label146.TabIndex = 135
        Me.Label146.Text = "D_neg"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(3, 128)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(63, 15)
        Me.Label147.TabIndex = 133
        Me.Label147.Text = "Pexp_neg"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_D_neg
        '
        Me.ESX2_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.ESX2_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.ESX2_D_neg.Name = "ESX2_D_neg"
        Me.ESX2_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_D_neg.TabIndex = 134
        Me.ESX2_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX3Group
        '
        Me.ESX3Group.Controls.Add(Me.ESX3TempGroup)
        Me.ESX3Group.Controls.Add(Me.ESX3PositionGroup)
        Me.ESX3Group.Controls.Add(Me.ESX3TimingGroup)
        Me.ESX3Group.Controls.Add(Me.ESX3MovementGroup)
        Me.ESX3Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3Group.Location = New System.Drawing.Point(1117, 20)
        Me.ESX3Group.Name = "ESX3Group"
        Me.ESX3Group.Size = New System.Drawing.Size(261, 548)
        Me.ESX3Group.TabIndex = 160
        Me.ESX3Group.TabStop = False
        Me.ESX3Group.Text = "ESX3 (EEV1 REMOTE)"
        '
        'ESX3TempGroup
        '
        Me.ESX3TempGroup.Controls.Add(Me.TextBox21)
        Me.ESX3TempGroup.Controls.Add(Me.Label148)
        Me.ESX3TempGroup.Controls.Add(Me.Label149)
        Me.ESX3TempGroup.Controls.Add(Me.Label150)
        Me.ESX3TempGroup.Controls.Add(Me.Label151)
        Me.ESX3TempGroup.Controls.Add(Me.TextBox22)
        Me.ESX3TempGroup.Controls.Add(Me.Label152)
        Me.ESX3TempGroup.Controls.Add(Me.Label153)
        Me.ESX3TempGroup.Controls.Add(Me.TextBox23)
        Me.ESX3TempGroup.Controls.Add(Me.Label154)
        Me.ESX3TempGroup.Controls.Add(Me.Label155)
        Me.ESX3TempGroup.Controls.Add(Me.TextBox24)
        Me.ESX3TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3TempGroup.Location = New System.Drawing.Point(10, 15)
        Me.ESX3TempGroup.Name = "ESX3TempGroup"
        Me.ESX3TempGroup.Size = New System.Drawing.Size(240, 134)
        Me.ESX3TempGroup.TabIndex = 155
        Me.ESX3TempGroup.TabStop = False
        Me.ESX3TempGroup.Text = "Temperatures"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(100, 90)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(46, 21)
        Me.TextBox21.TabIndex = 160
        Me.TextBox21.Text = "99.9"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(150, 93)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(19, 15)
        Me.Label148.TabIndex = 163
        Me.Label148.Text = "°F"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(150, 69)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(19, 15)
        Me.Label149.TabIndex = 162
        Me.Label149.Text = "°F"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(6, 93)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(90, 15)
        Me.Label150.TabIndex = 161
        Me.Label150.Text = "Derivative Error"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(42, 68)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(54, 15)
        Me.Label151.TabIndex = 159
        Me.Label151.Text = "SH Error"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(100, 65)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(46, 21)
        Me.TextBox22.TabIndex = 158
        Me.TextBox22.Text = "99.9"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(32, 43)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(64, 15)
        Me.Label152.TabIndex = 157
        Me.Label152.Text = "Superheat"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(150, 43)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(19, 15)
        Me.Label153.TabIndex = 156
        Me.Label153.Text = "°F"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(100, 40)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(46, 21)
        Me.TextBox23.TabIndex = 153
        Me.TextBox23.Text = "99.9"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(30, 18)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(66, 15)
        Me.Label154.TabIndex = 155
        Me.Label154.Text = "Vapor Line"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(150, 19)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(19, 15)
        Me.Label155.TabIndex = 154
        Me.Label155.Text = "°F"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(100, 15)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(46, 21)
        Me.TextBox24.TabIndex = 152
        Me.TextBox24.Text = "99.9"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ESX3PositionGroup
        '
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox25)
        Me.ESX3PositionGroup.Controls.Add(Me.Label156)
        Me.ESX3PositionGroup.Controls.Add(Me.Label157)
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox26)
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox27)
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox28)
        Me.ESX3PositionGroup.Controls.Add(Me.Label158)
        Me.ESX3PositionGroup.Controls.Add(Me.Label159)
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox29)
        Me.ESX3PositionGroup.Controls.Add(Me.TextBox30)
        Me.ESX3PositionGroup.Controls.Add(Me.Label160)
        Me.ESX3PositionGroup.Controls.Add(Me.Label161)
        Me.ESX3PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.ESX3PositionGroup.Name = "ESX3PositionGroup"
        Me.ESX3PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.ESX3PositionGroup.TabIndex = 119
        Me.ESX3PositionGroup.TabStop = False
        Me.ESX3PositionGroup.Text = "Valve Position"
        '
        'TextBox25
        '
        Me.TextBox25.AcceptsReturn = True
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(100, 65)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(46, 21)
        Me.TextBox25.TabIndex = 125
        Me.TextBox25.Text = "99.9"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(33, 68)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(63, 15)
        Me.Label156.TabIndex = 124
        Me.Label156.Text = "Difference"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(202, 69)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(18, 15)
        Me.Label157.TabIndex = 123
        Me.Label157.Text = "%"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(152, 65)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(46, 21)
        Me.TextBox26.TabIndex = 122
        Me.TextBox26.Text = "99.9"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        Me.TextBox27.AcceptsReturn = True
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(100, 40)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(46, 21)
        Me.TextBox27.TabIndex = 121
        Me.TextBox27.Text = "99.9"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.AcceptsReturn = True
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(152, 15)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(46, 21)
        Me.TextBox28.TabIndex = 120
        Me.TextBox28.Text = "99.9"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(49, 43)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(47, 15)
        Me.Label158.TabIndex = 119
        Me.Label158.Text = "Current"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(202, 44)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(18, 15)
        Me.Label159.TabIndex = 118
        Me.Label159.Text = "%"
        '
        'TextBox29
        '
        Me.TextBox29.AcceptsReturn = True
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(100, 15)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(46, 21)
        Me.TextBox29.TabIndex = 3
        Me.TextBox29.Text = "99.9"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(152, 40)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(46, 21)
        Me.TextBox30.TabIndex = 4
        Me.TextBox30.Text = "99.9"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(202, 18)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(18, 15)
        Me.Label160.TabIndex = 115
        Me.Label160.Text = "%"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(32, 18)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 15)
        Me.Label161.TabIndex = 116
        Me.Label161.Text = "Reference"
        '
        'ESX3TimingGroup
        '
        Me.ESX3TimingGroup.Controls.Add(Me.ESX3_D)
        Me.ESX3TimingGroup.Controls.Add(Me.ESX3_P)
        Me.ESX3TimingGroup.Controls.Add(Me.Label162)
        Me.ESX3TimingGroup.Controls.Add(Me.Label163)
        Me.ESX3TimingGroup.Controls.Add(Me.ESX3_I)
        Me.ESX3TimingGroup.Controls.Add(Me.Label164)
        Me.ESX3TimingGroup.Controls.Add(Me.Label165)
        Me.ESX3TimingGroup.Controls.Add(Me.Label166)
        Me.ESX3TimingGroup.Controls.Add(Me.Label167)
        Me.ESX3TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.ESX3TimingGroup.Name = "ESX3TimingGroup"
        Me.ESX3TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.ESX3TimingGroup.TabIndex = 120
        Me.ESX3TimingGroup.TabStop = False
        Me.ESX3TimingGroup.Text = "Timing Parameters"
        '
        'ESX3_D
        '
        Me.ESX3_D.Location = New System.Drawing.Point(70, 71)
        Me.ESX3_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX3_D.Name = "ESX3_D"
        Me.ESX3_D.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_D.TabIndex = 144
        Me.ESX3_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ESX3_P
        '
        Me.ESX3_P.Location = New System.Drawing.Point(70, 21)
        Me.ESX3_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ESX3_P.Name = "ESX3_P"
        Me.ESX3_P.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_P.TabIndex = 138
        Me.ESX3_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(51, 23)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(15, 15)
        Me.Label162.TabIndex = 139
        Me.Label162.Text = "P"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(128, 24)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(37, 15)
        Me.Label163.TabIndex = 140
        Me.Label163.Text = "Secs "
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_I
        '
        Me.ESX3_I.Location = New System.Drawing.Point(70, 45)
        Me.ESX3_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.ESX3_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ESX3_I.Name = "ESX3_I"
        Me.ESX3_I.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_I.TabIndex = 141
        Me.ESX3_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(54, 47)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(10, 15)
        Me.Label164.TabIndex = 142
        Me.Label164.Text = "I"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(128, 48)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(34, 15)
        Me.Label165.TabIndex = 143
        Me.Label165.Text = "Secs"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(50, 74)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(16, 15)
        Me.Label166.TabIndex = 145
        Me.Label166.Text = "D"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(128, 74)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(108, 15)
        Me.Label167.TabIndex = 146
        Me.Label167.Text = "Secs (0 to disable)"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3MovementGroup
        '
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_Pexp_pos)
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_D_pos)
        Me.ESX3MovementGroup.Controls.Add(Me.Label168)
        Me.ESX3MovementGroup.Controls.Add(Me.Label169)
        Me.ESX3MovementGroup.Controls.Add(Me.Label170)
        Me.ESX3MovementGroup.Controls.Add(Me.Label171)
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_P_pos)
        Me.ESX3MovementGroup.Controls.Add(Me.Label172)
        Me.ESX3MovementGroup.Controls.Add(Me.Label173)
        Me.ESX3MovementGroup.Controls.Add(Me.Label174)
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_P_neg)
        Me.ESX3MovementGroup.Controls.Add(Me.Label175)
        Me.ESX3MovementGroup.Controls.Add(Me.Label176)
        Me.ESX3MovementGroup.Controls.Add(Me.Label177)
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_Pexp_neg)
        Me.ESX3MovementGroup.Controls.Add(Me.Label178)
        Me.ESX3MovementGroup.Controls.Add(Me.Label179)
        Me.ESX3MovementGroup.Controls.Add(Me.ESX3_D_neg)
        Me.ESX3MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX3MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.ESX3MovementGroup.Name = "ESX3MovementGroup"
        Me.ESX3MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.ESX3MovementGroup.TabIndex = 121
        Me.ESX3MovementGroup.TabStop = False
        Me.ESX3MovementGroup.Text = "Movement Parameters"
        '
        'ESX3_Pexp_pos
        '
        Me.ESX3_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX3_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX3_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.ESX3_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX3_Pexp_pos.Name = "ESX3_Pexp_pos"
        Me.ESX3_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_Pexp_pos.TabIndex = 126
        Me.ESX3_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX3_D_pos
        '
        Me.ESX3_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.ESX3_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.ESX3_D_pos.Name = "ESX3_D_pos"
        Me.ESX3_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_D_pos.TabIndex = 124
        Me.ESX3_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(23, 76)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(43, 15)
        Me.Label168.TabIndex = 125
        Me.Label168.Text = "D_pos"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(129, 129)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(101, 15)
        Me.Label169.TabIndex = 150
        Me.Label169.Text = "Exponential *100"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(4, 50)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(62, 15)
        Me.Label170.TabIndex = 127
        Me.Label170.Text = "Pexp_pos"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(129, 50)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(101, 15)
        Me.Label171.TabIndex = 149
        Me.Label171.Text = "Exponential *100"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_P_pos
        '
        Me.ESX3_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX3_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.ESX3_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX3_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX3_P_pos.Name = "ESX3_P_pos"
        Me.ESX3_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_P_pos.TabIndex = 128
        Me.ESX3_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(129, 103)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(90, 15)
        Me.Label172.TabIndex = 148
        Me.Label172.Text = "Steps per -0.2F"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(24, 24)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(42, 15)
        Me.Label173.TabIndex = 129
        Me.Label173.Text = "P_pos"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(129, 76)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(86, 15)
        Me.Label174.TabIndex = 147
        Me.Label174.Text = "Steps per 0.2F"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_P_neg
        '
        Me.ESX3_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX3_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.ESX3_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX3_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX3_P_neg.Name = "ESX3_P_neg"
        Me.ESX3_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_P_neg.TabIndex = 130
        Me.ESX3_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(129, 156)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(90, 15)
        Me.Label175.TabIndex = 137
        Me.Label175.Text = "Steps per -0.2F"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(23, 103)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(43, 15)
        Me.Label176.TabIndex = 131
        Me.Label176.Text = "P_neg"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(129, 25)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(86, 15)
        Me.Label177.TabIndex = 136
        Me.Label177.Text = "Steps per 0.2F"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_Pexp_neg
        '
        Me.ESX3_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX3_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX3_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.ESX3_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX3_Pexp_neg.Name = "ESX3_Pexp_neg"
        Me.ESX3_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_Pexp_neg.TabIndex = 132
        Me.ESX3_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(22, 155)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(44, 15)
        Me.Label178.TabIndex = 135
        Me.Label178.Text = "D_neg"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(3, 128)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(63, 15)
        Me.Label179.TabIndex = 133
        Me.Label179.Text = "Pexp_neg"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX3_D_neg
        '
        Me.ESX3_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.ESX3_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.ESX3_D_neg.Name = "ESX3_D_neg"
        Me.ESX3_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX3_D_neg.TabIndex = 134
        Me.ESX3_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX3_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX4Group
        '
        Me.ESX4Group.Controls.Add(Me.ESX4TempGroup)
        Me.ESX4Group.Controls.Add(Me.ESX4PositionGroup)
        Me.ESX4Group.Controls.Add(Me.ESX4TimingGroup)
        Me.ESX4Group.Controls.Add(Me.ESX4MovementGroup)
        Me.ESX4Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4Group.Location = New System.Drawing.Point(1393, 20)
        Me.ESX4Group.Name = "ESX4Group"
        Me.ESX4Group.Size = New System.Drawing.Size(261, 548)
        Me.ESX4Group.TabIndex = 161
        Me.ESX4Group.TabStop = False
        Me.ESX4Group.Text = "ESX4 (EEV2 REMOTE)"
        '
        'ESX4TempGroup
        '
        Me.ESX4TempGroup.Controls.Add(Me.TextBox31)
        Me.ESX4TempGroup.Controls.Add(Me.Label180)
        Me.ESX4TempGroup.Controls.Add(Me.Label181)
        Me.ESX4TempGroup.Controls.Add(Me.Label182)
        Me.ESX4TempGroup.Controls.Add(Me.Label183)
        Me.ESX4TempGroup.Controls.Add(Me.TextBox32)
        Me.ESX4TempGroup.Controls.Add(Me.Label184)
        Me.ESX4TempGroup.Controls.Add(Me.Label185)
        Me.ESX4TempGroup.Controls.Add(Me.TextBox33)
        Me.ESX4TempGroup.Controls.Add(Me.Label186)
        Me.ESX4TempGroup.Controls.Add(Me.Label187)
        Me.ESX4TempGroup.Controls.Add(Me.TextBox34)
        Me.ESX4TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4TempGroup.Location = New System.Drawing.Point(10, 15)
        Me.ESX4TempGroup.Name = "ESX4TempGroup"
        Me.ESX4TempGroup.Size = New System.Drawing.Size(240, 134)
        Me.ESX4TempGroup.TabIndex = 155
        Me.ESX4TempGroup.TabStop = False
        Me.ESX4TempGroup.Text = "Temperatures"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(100, 90)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(46, 21)
        Me.TextBox31.TabIndex = 160
        Me.TextBox31.Text = "99.9"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(150, 93)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(19, 15)
        Me.Label180.TabIndex = 163
        Me.Label180.Text = "°F"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(150, 69)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(19, 15)
        Me.Label181.TabIndex = 162
        Me.Label181.Text = "°F"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(6, 93)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(90, 15)
        Me.Label182.TabIndex = 161
        Me.Label182.Text = "Derivative Error"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(42, 68)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(54, 15)
        Me.Label183.TabIndex = 159
        Me.Label183.Text = "SH Error"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(100, 65)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(46, 21)
        Me.TextBox32.TabIndex = 158
        Me.TextBox32.Text = "99.9"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(32, 43)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(64, 15)
        Me.Label184.TabIndex = 157
        Me.Label184.Text = "Superheat"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(150, 43)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(19, 15)
        Me.Label185.TabIndex = 156
        Me.Label185.Text = "°F"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(100, 40)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(46, 21)
        Me.TextBox33.TabIndex = 153
        Me.TextBox33.Text = "99.9"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(30, 18)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(66, 15)
        Me.Label186.TabIndex = 155
        Me.Label186.Text = "Vapor Line"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(150, 19)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(19, 15)
        Me.Label187.TabIndex = 154
        Me.Label187.Text = "°F"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(100, 15)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(46, 21)
        Me.TextBox34.TabIndex = 152
        Me.TextBox34.Text = "99.9"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ESX4PositionGroup
        '
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox35)
        Me.ESX4PositionGroup.Controls.Add(Me.Label188)
        Me.ESX4PositionGroup.Controls.Add(Me.Label189)
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox36)
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox37)
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox38)
        Me.ESX4PositionGroup.Controls.Add(Me.Label190)
        Me.ESX4PositionGroup.Controls.Add(Me.Label191)
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox39)
        Me.ESX4PositionGroup.Controls.Add(Me.TextBox40)
        Me.ESX4PositionGroup.Controls.Add(Me.Label192)
        Me.ESX4PositionGroup.Controls.Add(Me.Label193)
        Me.ESX4PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.ESX4PositionGroup.Name = "ESX4PositionGroup"
        Me.ESX4PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.ESX4PositionGroup.TabIndex = 119
        Me.ESX4PositionGroup.TabStop = False
        Me.ESX4PositionGroup.Text = "Valve Position"
        '
        'TextBox35
        '
        Me.TextBox35.AcceptsReturn = True
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(100, 65)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(46, 21)
        Me.TextBox35.TabIndex = 125
        Me.TextBox35.Text = "99.9"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(33, 68)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(63, 15)
        Me.Label188.TabIndex = 124
        Me.Label188.Text = "Difference"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(202, 69)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(18, 15)
        Me.Label189.TabIndex = 123
        Me.Label189.Text = "%"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(152, 65)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(46, 21)
        Me.TextBox36.TabIndex = 122
        Me.TextBox36.Text = "99.9"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox37
        '
        Me.TextBox37.AcceptsReturn = True
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(100, 40)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(46, 21)
        Me.TextBox37.TabIndex = 121
        Me.TextBox37.Text = "99.9"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox38
        '
        Me.TextBox38.AcceptsReturn = True
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(152, 15)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(46, 21)
        Me.TextBox38.TabIndex = 120
        Me.TextBox38.Text = "99.9"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(49, 43)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(47, 15)
        Me.Label190.TabIndex = 119
        Me.Label190.Text = "Current"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(202, 44)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(18, 15)
        Me.Label191.TabIndex = 118
        Me.Label191.Text = "%"
        '
        'TextBox39
        '
        Me.TextBox39.AcceptsReturn = True
        Me.TextBox39.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(100, 15)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(46, 21)
        Me.TextBox39.TabIndex = 3
        Me.TextBox39.Text = "99.9"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(152, 40)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(46, 21)
        Me.TextBox40.TabIndex = 4
        Me.TextBox40.Text = "99.9"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(202, 18)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(18, 15)
        Me.Label192.TabIndex = 115
        Me.Label192.Text = "%"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(32, 18)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(64, 15)
        Me.Label193.TabIndex = 116
        Me.Label193.Text = "Reference"
        '
        'ESX4TimingGroup
        '
        Me.ESX4TimingGroup.Controls.Add(Me.ESX4_D)
        Me.ESX4TimingGroup.Controls.Add(Me.ESX4_P)
        Me.ESX4TimingGroup.Controls.Add(Me.Label194)
        Me.ESX4TimingGroup.Controls.Add(Me.Label195)
        Me.ESX4TimingGroup.Controls.Add(Me.ESX4_I)
        Me.ESX4TimingGroup.Controls.Add(Me.Label196)
        Me.ESX4TimingGroup.Controls.Add(Me.Label197)
        Me.ESX4TimingGroup.Controls.Add(Me.Label198)
        Me.ESX4TimingGroup.Controls.Add(Me.Label199)
        Me.ESX4TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX4TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.ESX4TimingGroup.Name = "ESX4TimingGroup"
        Me.ESX4TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.ESX4TimingGroup.TabIndex = 120
        Me.ESX4TimingGroup.TabStop = False
        Me.ESX4TimingGroup.Text = "Timing Parameters"
        '
        'ESX4_D
        '
        Me.ESX4_D.Location = New System.Drawing.Point(70, 71)
        Me.ESX4_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX4_D.Name = "ESX4_D"
        Me.ESX4_D.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_D.TabIndex = 144
        Me.ESX4_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ESX4_P
        '
        Me.ESX4_P.Location = New System.Drawing.Point(70, 21)
        Me.ESX4_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ESX4_P.Name = "ESX4_P"
        Me.ESX4_P.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_P.TabIndex = 138
        Me.ESX4_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(51, 23)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(15, 15)
        Me.Label194.TabIndex = 139
        Me.Label194.Text = "P"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(128, 24)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(37, 15)
        Me.Label195.TabIndex = 140
        Me.Label195.Text = "Secs "
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_I
        '
        Me.ESX4_I.Location = New System.Drawing.Point(70, 45)
        Me.ESX4_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.ESX4_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ESX4_I.Name = "ESX4_I"
        Me.ESX4_I.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_I.TabIndex = 141
        Me.ESX4_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(54, 47)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(10, 15)
        Me.Label196.TabIndex = 142
        Me.Label196.Text = "I"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(128, 48)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(34, 15)
        Me.Label197.TabIndex = 143
        Me.Label197.Text = "Secs"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(50, 74)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(16, 15)
        Me.Label198.TabIndex = 145
        Me.Label198.Text = "D"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(128, 74)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(108, 15)
        Me.Label199.TabIndex = 146
        Me.Label199.Text = "Secs (0 to disable)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4MovementGroup
        '
        Me.ESX4MovementGroup.AccessibleDescription = ""
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_Pexp_pos)
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_D_pos)
        Me.ESX4MovementGroup.Controls.Add(Me.Label200)
        Me.ESX4MovementGroup.Controls.Add(Me.Label201)
        Me.ESX4MovementGroup.Controls.Add(Me.Label202)
        Me.ESX4MovementGroup.Controls.Add(Me.Label203)
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_P_pos)
        Me.ESX4MovementGroup.Controls.Add(Me.Label204)
        Me.ESX4MovementGroup.Controls.Add(Me.Label205)
        Me.ESX4MovementGroup.Controls.Add(Me.Label206)
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_P_neg)
        Me.ESX4MovementGroup.Controls.Add(Me.Label207)
        Me.ESX4MovementGroup.Controls.Add(Me.Label208)
        Me.ESX4MovementGroup.Controls.Add(Me.Label209)
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_Pexp_neg)
        Me.ESX4MovementGroup.Controls.Add(Me.Label210)
        Me.ESX4MovementGroup.Controls.Add(Me.Label211)
        Me.ESX4MovementGroup.Controls.Add(Me.ESX4_D_neg)
        Me.ESX4MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
