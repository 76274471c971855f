Imports System.Windows.Forms
Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ESX4MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.ESX4MovementGroup.Name = "ESX4MovementGroup"
        Me.ESX4MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.ESX4MovementGroup.TabIndex = 121
        Me.ESX4MovementGroup.TabStop = False
        Me.ESX4MovementGroup.Text = "Movement Parameters"
        '
        'ESX4_Pexp_pos
        '
        Me.ESX4_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX4_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX4_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.ESX4_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX4_Pexp_pos.Name = "ESX4_Pexp_pos"
        Me.ESX4_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_Pexp_pos.TabIndex = 126
        Me.ESX4_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ESX4_D_pos
        '
        Me.ESX4_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.ESX4_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.ESX4_D_pos.Name = "ESX4_D_pos"
        Me.ESX4_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_D_pos.TabIndex = 124
        Me.ESX4_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(23, 76)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(43, 15)
        Me.Label200.TabIndex = 125
        Me.Label200.Text = "D_pos"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(129, 129)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(101, 15)
        Me.Label201.TabIndex = 150
        Me.Label201.Text = "Exponential *100"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Location = New System.Drawing.Point(4, 50)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(62, 15)
        Me.Label202.TabIndex = 127
        Me.Label202.Text = "Pexp_pos"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(129, 50)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(101, 15)
        Me.Label203.TabIndex = 149
        Me.Label203.Text = "Exponential *100"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_P_pos
        '
        Me.ESX4_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX4_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.ESX4_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX4_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX4_P_pos.Name = "ESX4_P_pos"
        Me.ESX4_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_P_pos.TabIndex = 128
        Me.ESX4_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(129, 103)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(90, 15)
        Me.Label204.TabIndex = 148
        Me.Label204.Text = "Steps per -0.2F"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(24, 24)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(42, 15)
        Me.Label205.TabIndex = 129
        Me.Label205.Text = "P_pos"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(129, 76)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(86, 15)
        Me.Label206.TabIndex = 147
        Me.Label206.Text = "Steps per 0.2F"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_P_neg
        '
        Me.ESX4_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ESX4_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.ESX4_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ESX4_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ESX4_P_neg.Name = "ESX4_P_neg"
        Me.ESX4_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_P_neg.TabIndex = 130
        Me.ESX4_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(129, 156)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(90, 15)
        Me.Label207.TabIndex = 137
        Me.Label207.Text = "Steps per -0.2F"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(23, 103)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(43, 15)
        Me.Label208.TabIndex = 131
        Me.Label208.Text = "P_neg"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(129, 25)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(86, 15)
        Me.Label209.TabIndex = 136
        Me.Label209.Text = "Steps per 0.2F"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_Pexp_neg
        '
        Me.ESX4_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.ESX4_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ESX4_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.ESX4_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.ESX4_Pexp_neg.Name = "ESX4_Pexp_neg"
        Me.ESX4_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_Pexp_neg.TabIndex = 132
        Me.ESX4_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(22, 155)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(44, 15)
        Me.Label210.TabIndex = 135
        Me.Label210.Text = "D_neg"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(3, 128)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(63, 15)
        Me.Label211.TabIndex = 133
        Me.Label211.Text = "Pexp_neg"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ESX4_D_neg
        '
        Me.ESX4_D_neg.AccessibleDescription = ""
        Me.ESX4_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.ESX4_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.ESX4_D_neg.Name = "ESX4_D_neg"
        Me.ESX4_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.ESX4_D_neg.TabIndex = 134
        Me.ESX4_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ESX4_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkShowHide
        '
        Me.chkShowHide.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowHide.AutoSize = True
        Me.chkShowHide.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkShowHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowHide.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkShowHide.Location = New System.Drawing.Point(8, -5)
        Me.chkShowHide.Name = "chkShowHide"
        Me.chkShowHide.Size = New System.Drawing.Size(111, 25)
        Me.chkShowHide.TabIndex = 162
        Me.chkShowHide.Text = "Hide EEV Data"
        Me.chkShowHide.UseVisualStyleBackColor = True
        '
        'HP_ID
        '
        Me.HP_ID.BackColor = System.Drawing.SystemColors.Control
        Me.HP_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HP_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HP_ID.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.HP_ID.Location = New System.Drawing.Point(122, 2)
        Me.HP_ID.Multiline = True
        Me.HP_ID.Name = "HP_ID"
        Me.HP_ID.Size = New System.Drawing.Size(50, 18)
        Me.HP_ID.TabIndex = 804
        Me.HP_ID.TabStop = False
        Me.HP_ID.Text = "HP-1"
        '
        'frmEEVParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1660, 781)
        Me.Controls.Add(Me.HP_ID)
        Me.Controls.Add(Me.chkShowHide)
        Me.Controls.Add(Me.ESX4Group)
        Me.Controls.Add(Me.ESX3Group)
        Me.Controls.Add(Me.ESX2Group)
        Me.Controls.Add(Me.ESX1Group)
        Me.Controls.Add(Me.StartDelaysGroup)
        Me.Controls.Add(Me.EEV2Group)
        Me.Controls.Add(Me.EEV1Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmEEVParameters"
        Me.Text = "EEV Parameters"
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1PositionGroup.ResumeLayout(False)
        Me.EEV1PositionGroup.PerformLayout()
        CType(Me.EEV1_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1TimingGroup.ResumeLayout(False)
        Me.EEV1TimingGroup.PerformLayout()
        Me.EEV1MovementGroup.ResumeLayout(False)
        Me.EEV1MovementGroup.PerformLayout()
        Me.EEV2TimingGroup.ResumeLayout(False)
        Me.EEV2TimingGroup.PerformLayout()
        CType(Me.EEV2_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV2PositionGroup.ResumeLayout(False)
        Me.EEV2PositionGroup.PerformLayout()
        Me.EEV1Group.ResumeLayout(False)
        Me.EEV1TempGroup.ResumeLayout(False)
        Me.EEV1TempGroup.PerformLayout()
        Me.EEV2Group.ResumeLayout(False)
        Me.EEV2TempGroup.ResumeLayout(False)
        Me.EEV2TempGroup.PerformLayout()
        Me.EEV2MovementGroup.ResumeLayout(False)
        Me.EEV2MovementGroup.PerformLayout()
        CType(Me.EEV2_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartDelaysGroup.ResumeLayout(False)
        Me.StartDelaysGroup.PerformLayout()
        CType(Me.SH_Setpoint_Cool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SH_Setpoint_Heat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVShutdownPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVMinPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVS2BoostCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVS2BoostHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartPosCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartPosHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX1Group.ResumeLayout(False)
        Me.ESX1TempGroup.ResumeLayout(False)
        Me.ESX1TempGroup.PerformLayout()
        Me.ESX1PositionGroup.ResumeLayout(False)
        Me.ESX1PositionGroup.PerformLayout()
        Me.ESX1TimingGroup.ResumeLayout(False)
        Me.ESX1TimingGroup.PerformLayout()
        CType(Me.ESX1_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX1MovementGroup.ResumeLayout(False)
        Me.ESX1MovementGroup.PerformLayout()
        CType(Me.ESX1_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX1_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX2Group.ResumeLayout(False)
        Me.ESX2TempGroup.ResumeLayout(False)
        Me.ESX2TempGroup.PerformLayout()
        Me.ESX2PositionGroup.ResumeLayout(False)
        Me.ESX2PositionGroup.PerformLayout()
        Me.ESX2TimingGroup.ResumeLayout(False)
        Me.ESX2TimingGroup.PerformLayout()
        CType(Me.ESX2_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX2MovementGroup.ResumeLayout(False)
        Me.ESX2MovementGroup.PerformLayout()
        CType(Me.ESX2_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX2_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX3Group.ResumeLayout(False)
        Me.ESX3TempGroup.ResumeLayout(False)
        Me.ESX3TempGroup.PerformLayout()
        Me.ESX3PositionGroup.ResumeLayout(False)
        Me.ESX3PositionGroup.PerformLayout()
        Me.ESX3TimingGroup.ResumeLayout(False)
        Me.ESX3TimingGroup.PerformLayout()
        CType(Me.ESX3_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX3MovementGroup.ResumeLayout(False)
        Me.ESX3MovementGroup.PerformLayout()
        CType(Me.ESX3_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX3_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX4Group.ResumeLayout(False)
        Me.ESX4TempGroup.ResumeLayout(False)
        Me.ESX4TempGroup.PerformLayout()
        Me.ESX4PositionGroup.ResumeLayout(False)
        Me.ESX4PositionGroup.PerformLayout()
        Me.ESX4TimingGroup.ResumeLayout(False)
        Me.ESX4TimingGroup.PerformLayout()
        CType(Me.ESX4_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ESX4MovementGroup.ResumeLayout(False)
        Me.ESX4MovementGroup.PerformLayout()
        CType(Me.ESX4_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESX4_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
