Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 15)
        Me.Label76.TabIndex = 162
        Me.Label76.Text = "°F"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(6, 93)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(90, 15)
        Me.Label85.TabIndex = 161
        Me.Label85.Text = "Derivative Error"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(42, 68)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(54, 15)
        Me.Label87.TabIndex = 159
        Me.Label87.Text = "SH Error"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(100, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(46, 21)
        Me.TextBox2.TabIndex = 158
        Me.TextBox2.Text = "99.9"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(32, 43)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(64, 15)
        Me.Label88.TabIndex = 157
        Me.Label88.Text = "Superheat"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(150, 43)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(19, 15)
        Me.Label89.TabIndex = 156
        Me.Label89.Text = "°F"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(100, 40)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(46, 21)
        Me.TextBox3.TabIndex = 153
        Me.TextBox3.Text = "99.9"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(30, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(66, 15)
        Me.Label90.TabIndex = 155
        Me.Label90.Text = "Vapor Line"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(150, 19)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(19, 15)
        Me.Label91.TabIndex = 154
        Me.Label91.Text = "°F"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(100, 15)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(46, 21)
        Me.TextBox4.TabIndex = 152
        Me.TextBox4.Text = "99.9"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ESX1PositionGroup
        '
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox5)
        Me.ESX1PositionGroup.Controls.Add(Me.Label92)
        Me.ESX1PositionGroup.Controls.Add(Me.Label93)
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox6)
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox7)
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox8)
        Me.ESX1PositionGroup.Controls.Add(Me.Label94)
        Me.ESX1PositionGroup.Controls.Add(Me.Label95)
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox9)
        Me.ESX1PositionGroup.Controls.Add(Me.TextBox10)
        Me.ESX1PositionGroup.Controls.Add(Me.Label96)
        Me.ESX1PositionGroup.Controls.Add(Me.Label97)
        Me.ESX1PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.ESX1PositionGroup.Name = "ESX1PositionGroup"
        Me.ESX1PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.ESX1PositionGroup.TabIndex = 119
        Me.ESX1PositionGroup.TabStop = False
        Me.ESX1PositionGroup.Text = "Valve Position"
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(100, 65)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(46, 21)
        Me.TextBox5.TabIndex = 125
        Me.TextBox5.Text = "99.9"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(33, 68)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 15)
        Me.Label92.TabIndex = 124
        Me.Label92.Text = "Difference"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(202, 69)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(18, 15)
        Me.Label93.TabIndex = 123
        Me.Label93.Text = "%"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(152, 65)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(46, 21)
        Me.TextBox6.TabIndex = 122
        Me.TextBox6.Text = "99.9"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(100, 40)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(46, 21)
        Me.TextBox7.TabIndex = 121
        Me.TextBox7.Text = "99.9"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(152, 15)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(46, 21)
        Me.TextBox8.TabIndex = 120
        Me.TextBox8.Text = "99.9"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(49, 43)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(47, 15)
        Me.Label94.TabIndex = 119
        Me.Label94.Text = "Current"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(202, 44)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 15)
        Me.Label95.TabIndex = 118
        Me.Label95.Text = "%"
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(100, 15)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(46, 21)
        Me.TextBox9.TabIndex = 3
        Me.TextBox9.Text = "99.9"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(152, 40)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(46, 21)
        Me.TextBox10.TabIndex = 4
        Me.TextBox10.Text = "99.9"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(202, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(18, 15)
        Me.Label96.TabIndex = 115
        Me.Label96.Text = "%"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(32, 18)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(64, 15)
        Me.Label97.TabIndex = 116
        Me.Label97.Text = "Reference"
        '
        'ESX1TimingGroup
        '
        Me.ESX1TimingGroup.Controls.Add(Me.ESX1_D)
        Me.ESX1TimingGroup.Controls.Add(Me.ESX1_P)
        Me.ESX1TimingGroup.Controls.Add(Me.Label98)
        Me.ESX1TimingGroup.Controls.Add(Me.Label99)
        Me.ESX1TimingGroup.Controls.Add(Me.ESX1_I)
        Me.ESX1TimingGroup.Controls.Add(Me.Label100)
        Me.ESX1TimingGroup.Controls.Add(Me.Label101)
        Me.ESX1TimingGroup.Controls.Add(Me.Label102)
        Me.ESX1TimingGroup.Controls.Add(Me.Label103)
        Me.ESX1TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.ESX1TimingGroup.Name = "ESX1TimingGroup"
        Me.ESX1TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.ESX1TimingGroup.TabIndex = 120
        Me.ESX1TimingGroup.TabStop = False
        Me.ESX1TimingGroup.Text = "Timing Parameters"
        '
        'ESX1_D
        '
        Me.ESX1_D.Location = New System.Drawing.Point(70, 71)
        Me.ESX1_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX1_D.Name = "ESX1_D"
        Me.ESX1_D.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_D.TabIndex = 144
        Me.ESX1_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ESX1_P
        '
        Me.ESX1_P.Location = New System.Drawing.Point(70, 21)
        Me.ESX1_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ESX1_P.Name = "ESX1_P"
        Me.ESX1_P.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_P.TabIndex = 138
        Me.ESX1_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(51, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 15)
        Me.Label98.TabIndex = 139
        Me.Label98.Text = "P"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(128, 24)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(37, 15)
        Me.Label99.TabIndex = 140
        Me.Label99.Text = "Secs "
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_I
        '
        Me.ESX1_I.Location = New System.Drawing.Point(70, 45)
        Me.ESX1_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.ESX1_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ESX1_I.Name = "ESX1_I"
        Me.ESX1_I.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_I.TabIndex = 141
        Me.ESX1_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(54, 47)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(10, 15)
        Me.Label100.TabIndex = 142
        Me.Label100.Text = "I"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(128, 48)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(34, 15)
        Me.Label101.TabIndex = 143
        Me.Label101.Text = "Secs"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(50, 74)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 15)
        Me.Label102.TabIndex = 145
        Me.Label102.Text = "D"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(128, 74)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(108, 15)
        Me.Label103.TabIndex = 146
        Me.Label103.Text = "Secs (0 to disable)"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1MovementGroup
        '
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_Pexp_pos)
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_D_pos)
        Me.ESX1MovementGroup.Controls.Add(Me.Label104)
        Me.ESX1MovementGroup.Controls.Add(Me.Label105)
        Me.ESX1MovementGroup.Controls.Add(Me.Label106)
        Me.ESX1MovementGroup.Controls.Add(Me.Label107)
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_P_pos)
        Me.ESX1MovementGroup.Controls.Add(Me.Label108)
        Me.ESX1MovementGroup.Controls.Add(Me.Label109)
        Me.ESX1MovementGroup.Controls.Add(Me.Label110)
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_P_neg)
        Me.ESX1MovementGroup.Controls.Add(Me.Label111)
        Me.ESX1MovementGroup.Controls.Add(Me.Label112)
        Me.ESX1MovementGroup.Controls.Add(Me.Label113)
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_Pexp_neg)
        Me.ESX1MovementGroup.Controls.Add(Me.Label114)
        Me.ESX1MovementGroup.Controls.Add(Me.Label115)
        Me.ESX1MovementGroup.Controls.Add(Me.ESX1_D_neg)
        Me.ESX1MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX1MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.ESX1MovementGroup.Name = "ESX1MovementGroup"
        Me.ESX1MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.ESX1MovementGroup.TabIndex = 121
        Me.ESX1MovementGroup.TabStop = False
        Me.ESX1MovementGroup.Text = "Movement Parameters"
        '
        'ESX1_Pexp_pos
        '
        Me.ESX1_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX1_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX1_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.ESX1_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX1_Pexp_pos.Name = "ESX1_Pexp_pos"
        Me.ESX1_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_Pexp_pos.TabIndex = 126
        Me.ESX1_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX1_D_pos
        '
        Me.ESX1_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.ESX1_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.ESX1_D_pos.Name = "ESX1_D_pos"
        Me.ESX1_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_D_pos.TabIndex = 124
        Me.ESX1_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(23, 76)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(43, 15)
        Me.Label104.TabIndex = 125
        Me.Label104.Text = "D_pos"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(129, 129)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(101, 15)
        Me.Label105.TabIndex = 150
        Me.Label105.Text = "Exponential *100"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(4, 50)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(62, 15)
        Me.Label106.TabIndex = 127
        Me.Label106.Text = "Pexp_pos"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(129, 50)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(101, 15)
        Me.Label107.TabIndex = 149
        Me.Label107.Text = "Exponential *100"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_P_pos
        '
        Me.ESX1_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX1_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.ESX1_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX1_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX1_P_pos.Name = "ESX1_P_pos"
        Me.ESX1_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_P_pos.TabIndex = 128
        Me.ESX1_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(129, 103)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(90, 15)
        Me.Label108.TabIndex = 148
        Me.Label108.Text = "Steps per -0.2F"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(24, 24)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(42, 15)
        Me.Label109.TabIndex = 129
        Me.Label109.Text = "P_pos"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(129, 76)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(86, 15)
        Me.Label110.TabIndex = 147
        Me.Label110.Text = "Steps per 0.2F"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_P_neg
        '
        Me.ESX1_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX1_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.ESX1_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX1_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX1_P_neg.Name = "ESX1_P_neg"
        Me.ESX1_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_P_neg.TabIndex = 130
        Me.ESX1_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(129, 156)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(90, 15)
        Me.Label111.TabIndex = 137
        Me.Label111.Text = "Steps per -0.2F"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(23, 103)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(43, 15)
        Me.Label112.TabIndex = 131
        Me.Label112.Text = "P_neg"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(129, 25)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(86, 15)
        Me.Label113.TabIndex = 136
        Me.Label113.Text = "Steps per 0.2F"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_Pexp_neg
        '
        Me.ESX1_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX1_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX1_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.ESX1_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX1_Pexp_neg.Name = "ESX1_Pexp_neg"
        Me.ESX1_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_Pexp_neg.TabIndex = 132
        Me.ESX1_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(22, 155)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(44, 15)
        Me.Label114.TabIndex = 135
        Me.Label114.Text = "D_neg"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(3, 128)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(63, 15)
        Me.Label115.TabIndex = 133
        Me.Label115.Text = "Pexp_neg"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX1_D_neg
        '
        Me.ESX1_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.ESX1_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.ESX1_D_neg.Name = "ESX1_D_neg"
        Me.ESX1_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX1_D_neg.TabIndex = 134
        Me.ESX1_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX1_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX2Group
        '
        Me.ESX2Group.Controls.Add(Me.ESX2TempGroup)
        Me.ESX2Group.Controls.Add(Me.ESX2PositionGroup)
        Me.ESX2Group.Controls.Add(Me.ESX2TimingGroup)
        Me.ESX2Group.Controls.Add(Me.ESX2MovementGroup)
        Me.ESX2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2Group.Location = New System.Drawing.Point(844, 20)
        Me.ESX2Group.Name = "ESX2Group"
        Me.ESX2Group.Size = New System.Drawing.Size(261, 548)
        Me.ESX2Group.TabIndex = 159
        Me.ESX2Group.TabStop = False
        Me.ESX2Group.Text = "ESX2 (EEV2 LOCAL)"
        '
        'ESX2TempGroup
        '
        Me.ESX2TempGroup.Controls.Add(Me.TextBox11)
        Me.ESX2TempGroup.Controls.Add(Me.Label116)
        Me.ESX2TempGroup.Controls.Add(Me.Label117)
        Me.ESX2TempGroup.Controls.Add(Me.Label118)
        Me.ESX2TempGroup.Controls.Add(Me.Label119)
        Me.ESX2TempGroup.Controls.Add(Me.TextBox12)
        Me.ESX2TempGroup.Controls.Add(Me.Label120)
        Me.ESX2TempGroup.Controls.Add(Me.Label121)
        Me.ESX2TempGroup.Controls.Add(Me.TextBox13)
        Me.ESX2TempGroup.Controls.Add(Me.Label122)
        Me.ESX2TempGroup.Controls.Add(Me.Label123)
        Me.ESX2TempGroup.Controls.Add(Me.TextBox14)
        Me.ESX2TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2TempGroup.Location = New System.Drawing.Point(10, 15)
        Me.ESX2TempGroup.Name = "ESX2TempGroup"
        Me.ESX2TempGroup.Size = New System.Drawing.Size(240, 134)
        Me.ESX2TempGroup.TabIndex = 155
        Me.ESX2TempGroup.TabStop = False
        Me.ESX2TempGroup.Text = "Temperatures"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(100, 90)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(46, 21)
        Me.TextBox11.TabIndex = 160
        Me.TextBox11.Text = "99.9"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(150, 93)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(19, 15)
        Me.Label116.TabIndex = 163
        Me.Label116.Text = "°F"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(150, 69)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(19, 15)
        Me.Label117.TabIndex = 162
        Me.Label117.Text = "°F"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(6, 93)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(90, 15)
        Me.Label118.TabIndex = 161
        Me.Label118.Text = "Derivative Error"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(42, 68)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(54, 15)
        Me.Label119.TabIndex = 159
        Me.Label119.Text = "SH Error"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(100, 65)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(46, 21)
        Me.TextBox12.TabIndex = 158
        Me.TextBox12.Text = "99.9"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(32, 43)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(64, 15)
        Me.Label120.TabIndex = 157
        Me.Label120.Text = "Superheat"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(150, 43)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(19, 15)
        Me.Label121.TabIndex = 156
        Me.Label121.Text = "°F"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(100, 40)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(46, 21)
        Me.TextBox13.TabIndex = 153
        Me.TextBox13.Text = "99.9"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(30, 18)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(66, 15)
        Me.Label122.TabIndex = 155
        Me.Label122.Text = "Vapor Line"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(150, 19)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(19, 15)
        Me.Label123.TabIndex = 154
        Me.Label123.Text = "°F"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(100, 15)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(46, 21)
        Me.TextBox14.TabIndex = 152
        Me.TextBox14.Text = "99.9"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ESX2PositionGroup
        '
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox15)
        Me.ESX2PositionGroup.Controls.Add(Me.Label124)
        Me.ESX2PositionGroup.Controls.Add(Me.Label125)
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox16)
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox17)
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox18)
        Me.ESX2PositionGroup.Controls.Add(Me.Label126)
        Me.ESX2PositionGroup.Controls.Add(Me.Label127)
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox19)
        Me.ESX2PositionGroup.Controls.Add(Me.TextBox20)
        Me.ESX2PositionGroup.Controls.Add(Me.Label128)
        Me.ESX2PositionGroup.Controls.Add(Me.Label129)
        Me.ESX2PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.ESX2PositionGroup.Name = "ESX2PositionGroup"
        Me.ESX2PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.ESX2PositionGroup.TabIndex = 119
        Me.ESX2PositionGroup.TabStop = False
        Me.ESX2PositionGroup.Text = "Valve Position"
        '
        'TextBox15
        '
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(100, 65)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(46, 21)
        Me.TextBox15.TabIndex = 125
        Me.TextBox15.Text = "99.9"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(33, 68)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(63, 15)
        Me.Label124.TabIndex = 124
        Me.Label124.Text = "Difference"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(202, 69)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(18, 15)
        Me.Label125.TabIndex = 123
        Me.Label125.Text = "%"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(152, 65)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(46, 21)
        Me.TextBox16.TabIndex = 122
        Me.TextBox16.Text = "99.9"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(100, 40)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(46, 21)
        Me.TextBox17.TabIndex = 121
        Me.TextBox17.Text = "99.9"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(152, 15)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(46, 21)
        Me.TextBox18.TabIndex = 120
        Me.TextBox18.Text = "99.9"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(49, 43)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(47, 15)
        Me.Label126.TabIndex = 119
        Me.Label126.Text = "Current"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(202, 44)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(18, 15)
        Me.Label127.TabIndex = 118
        Me.Label127.Text = "%"
        '
        'TextBox19
        '
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(100, 15)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(46, 21)
        Me.TextBox19.TabIndex = 3
        Me.TextBox19.Text = "99.9"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(152, 40)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(46, 21)
        Me.TextBox20.TabIndex = 4
        Me.TextBox20.Text = "99.9"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(202, 18)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(18, 15)
        Me.Label128.TabIndex = 115
        Me.Label128.Text = "%"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(32, 18)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(64, 15)
        Me.Label129.TabIndex = 116
        Me.Label129.Text = "Reference"
        '
        'ESX2TimingGroup
        '
        Me.ESX2TimingGroup.Controls.Add(Me.ESX2_D)
        Me.ESX2TimingGroup.Controls.Add(Me.ESX2_P)
        Me.ESX2TimingGroup.Controls.Add(Me.Label130)
        Me.ESX2TimingGroup.Controls.Add(Me.Label131)
        Me.ESX2TimingGroup.Controls.Add(Me.ESX2_I)
        Me.ESX2TimingGroup.Controls.Add(Me.Label132)
        Me.ESX2TimingGroup.Controls.Add(Me.Label133)
        Me.ESX2TimingGroup.Controls.Add(Me.Label134)
        Me.ESX2TimingGroup.Controls.Add(Me.Label135)
        Me.ESX2TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.ESX2TimingGroup.Name = "ESX2TimingGroup"
        Me.ESX2TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.ESX2TimingGroup.TabIndex = 120
        Me.ESX2TimingGroup.TabStop = False
        Me.ESX2TimingGroup.Text = "Timing Parameters"
        '
        'ESX2_D
        '
        Me.ESX2_D.Location = New System.Drawing.Point(70, 71)
        Me.ESX2_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX2_D.Name = "ESX2_D"
        Me.ESX2_D.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_D.TabIndex = 144
        Me.ESX2_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ESX2_P
        '
        Me.ESX2_P.Location = New System.Drawing.Point(70, 21)
        Me.ESX2_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ESX2_P.Name = "ESX2_P"
        Me.ESX2_P.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_P.TabIndex = 138
        Me.ESX2_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(51, 23)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(15, 15)
        Me.Label130.TabIndex = 139
        Me.Label130.Text = "P"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(128, 24)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(37, 15)
        Me.Label131.TabIndex = 140
        Me.Label131.Text = "Secs "
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_I
        '
        Me.ESX2_I.Location = New System.Drawing.Point(70, 45)
        Me.ESX2_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.ESX2_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ESX2_I.Name = "ESX2_I"
        Me.ESX2_I.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_I.TabIndex = 141
        Me.ESX2_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(54, 47)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(10, 15)
        Me.Label132.TabIndex = 142
        Me.Label132.Text = "I"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(128, 48)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(34, 15)
        Me.Label133.TabIndex = 143
        Me.Label133.Text = "Secs"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(50, 74)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 15)
        Me.Label134.TabIndex = 145
        Me.Label134.Text = "D"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(128, 74)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(108, 15)
        Me.Label135.TabIndex = 146
        Me.Label135.Text = "Secs (0 to disable)"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2MovementGroup
        '
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_Pexp_pos)
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_D_pos)
        Me.ESX2MovementGroup.Controls.Add(Me.Label136)
        Me.ESX2MovementGroup.Controls.Add(Me.Label137)
        Me.ESX2MovementGroup.Controls.Add(Me.Label138)
        Me.ESX2MovementGroup.Controls.Add(Me.Label139)
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_P_pos)
        Me.ESX2MovementGroup.Controls.Add(Me.Label140)
        Me.ESX2MovementGroup.Controls.Add(Me.Label141)
        Me.ESX2MovementGroup.Controls.Add(Me.Label142)
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_P_neg)
        Me.ESX2MovementGroup.Controls.Add(Me.Label143)
        Me.ESX2MovementGroup.Controls.Add(Me.Label144)
        Me.ESX2MovementGroup.Controls.Add(Me.Label145)
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_Pexp_neg)
        Me.ESX2MovementGroup.Controls.Add(Me.Label146)
        Me.ESX2MovementGroup.Controls.Add(Me.Label147)
        Me.ESX2MovementGroup.Controls.Add(Me.ESX2_D_neg)
        Me.ESX2MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESX2MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.ESX2MovementGroup.Name = "ESX2MovementGroup"
        Me.ESX2MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.ESX2MovementGroup.TabIndex = 121
        Me.ESX2MovementGroup.TabStop = False
        Me.ESX2MovementGroup.Text = "Movement Parameters"
        '
        'ESX2_Pexp_pos
        '
        Me.ESX2_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX2_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX2_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.ESX2_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX2_Pexp_pos.Name = "ESX2_Pexp_pos"
        Me.ESX2_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_Pexp_pos.TabIndex = 126
        Me.ESX2_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX2_D_pos
        '
        Me.ESX2_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.ESX2_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.ESX2_D_pos.Name = "ESX2_D_pos"
        Me.ESX2_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_D_pos.TabIndex = 124
        Me.ESX2_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(23, 76)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(43, 15)
        Me.Label136.TabIndex = 125
        Me.Label136.Text = "D_pos"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(129, 129)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(101, 15)
        Me.Label137.TabIndex = 150
        Me.Label137.Text = "Exponential *100"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(4, 50)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(62, 15)
        Me.Label138.TabIndex = 127
        Me.Label138.Text = "Pexp_pos"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(129, 50)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(101, 15)
        Me.Label139.TabIndex = 149
        Me.Label139.Text = "Exponential *100"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_P_pos
        '
        Me.ESX2_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX2_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.ESX2_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX2_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX2_P_pos.Name = "ESX2_P_pos"
        Me.ESX2_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_P_pos.TabIndex = 128
        Me.ESX2_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(129, 103)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(90, 15)
        Me.Label140.TabIndex = 148
        Me.Label140.Text = "Steps per -0.2F"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(24, 24)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(42, 15)
        Me.Label141.TabIndex = 129
        Me.Label141.Text = "P_pos"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(129, 76)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(86, 15)
        Me.Label142.TabIndex = 147
        Me.Label142.Text = "Steps per 0.2F"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX2_P_neg
        '
        Me.ESX2_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX2_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.ESX2_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX2_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX2_P_neg.Name = "ESX2_P_neg"
        Me.ESX2_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX2_P_neg.TabIndex = 130
        Me.ESX2_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX2_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(129, 156)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(90, 15)
        Me.Label143.TabIndex = 137
        Me.Label143.Text = "Steps per -0.2F"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label144
        '
        Me.Label144.AutoSize = True
    End Sub

End Class
