<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDigitalInputs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SafetyGroup = New System.Windows.Forms.GroupBox()
        Me.A_PM1 = New System.Windows.Forms.CheckBox()
        Me.PM1 = New System.Windows.Forms.CheckBox()
        Me.A_PM2 = New System.Windows.Forms.CheckBox()
        Me.PM2 = New System.Windows.Forms.CheckBox()
        Me.A_IDFLO = New System.Windows.Forms.CheckBox()
        Me.IDFLO = New System.Windows.Forms.CheckBox()
        Me.A_ODFLO = New System.Windows.Forms.CheckBox()
        Me.ODFLO = New System.Windows.Forms.CheckBox()
        Me.A_DI0 = New System.Windows.Forms.CheckBox()
        Me.DI0 = New System.Windows.Forms.CheckBox()
        Me.A_DI1 = New System.Windows.Forms.CheckBox()
        Me.DI1 = New System.Windows.Forms.CheckBox()
        Me.A_DI2 = New System.Windows.Forms.CheckBox()
        Me.DI2 = New System.Windows.Forms.CheckBox()
        Me.ThermostatGroup = New System.Windows.Forms.GroupBox()
        Me.A_AR = New System.Windows.Forms.CheckBox()
        Me.AR = New System.Windows.Forms.CheckBox()
        Me.A_G = New System.Windows.Forms.CheckBox()
        Me.G = New System.Windows.Forms.CheckBox()
        Me.A_Y1 = New System.Windows.Forms.CheckBox()
        Me.Y1 = New System.Windows.Forms.CheckBox()
        Me.A_Y2 = New System.Windows.Forms.CheckBox()
        Me.Y2 = New System.Windows.Forms.CheckBox()
        Me.A_O = New System.Windows.Forms.CheckBox()
        Me.O = New System.Windows.Forms.CheckBox()
        Me.A_W2 = New System.Windows.Forms.CheckBox()
        Me.W2 = New System.Windows.Forms.CheckBox()
        Me.A_Y1A = New System.Windows.Forms.CheckBox()
        Me.Y1A = New System.Windows.Forms.CheckBox()
        Me.A_Y2A = New System.Windows.Forms.CheckBox()
        Me.Y2A = New System.Windows.Forms.CheckBox()
        Me.SafetyGroup.SuspendLayout()
        Me.ThermostatGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.SafetyGroup.Controls.Add(Me.A_PM1)
        Me.SafetyGroup.Controls.Add(Me.PM1)
        Me.SafetyGroup.Controls.Add(Me.A_PM2)
        Me.SafetyGroup.Controls.Add(Me.PM2)
        Me.SafetyGroup.Controls.Add(Me.A_IDFLO)
        Me.SafetyGroup.Controls.Add(Me.IDFLO)
        Me.SafetyGroup.Controls.Add(Me.A_ODFLO)
        Me.SafetyGroup.Controls.Add(Me.ODFLO)
        Me.SafetyGroup.Controls.Add(Me.A_DI0)
        Me.SafetyGroup.Controls.Add(Me.DI0)
        Me.SafetyGroup.Controls.Add(Me.A_DI1)
        Me.SafetyGroup.Controls.Add(Me.DI1)
        Me.SafetyGroup.Controls.Add(Me.A_DI2)
        Me.SafetyGroup.Controls.Add(Me.DI2)
        Me.SafetyGroup.Location = New System.Drawing.Point(6, 6)
        Me.SafetyGroup.Name = "SafetyGroup"
        Me.SafetyGroup.Size = New System.Drawing.Size(236, 220)
        Me.SafetyGroup.TabIndex = 0
        Me.SafetyGroup.Text = "Safety, Flow and DI"
        Me.A_PM1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PM1.Checked = True
        Me.A_PM1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PM1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PM1.Tag = "PM_1"
        Me.A_PM1.Enabled = False
        Me.A_PM1.Location = New System.Drawing.Point(8, 20)
        Me.A_PM1.Name = "A_PM1"
        Me.A_PM1.Size = New System.Drawing.Size(56, 24)
        Me.A_PM1.TabIndex = 1
        Me.A_PM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PM1.Text = "Auto"
        Me.PM1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PM1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.PM1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PM1.Enabled = False
        Me.PM1.Location = New System.Drawing.Point(68, 20)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(160, 24)
        Me.PM1.TabIndex = 2
        Me.PM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PM1.Text = "Phase Monitor 1"
        Me.A_PM2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PM2.Checked = True
        Me.A_PM2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PM2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PM2.Tag = "PM_2"
        Me.A_PM2.Enabled = False
        Me.A_PM2.Location = New System.Drawing.Point(8, 48)
        Me.A_PM2.Name = "A_PM2"
        Me.A_PM2.Size = New System.Drawing.Size(56, 24)
        Me.A_PM2.TabIndex = 3
        Me.A_PM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PM2.Text = "Auto"
        Me.PM2.Appearance = System.Windows.Forms.Appearance.Button
        Me.PM2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.PM2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PM2.Enabled = False
        Me.PM2.Location = New System.Drawing.Point(68, 48)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(160, 24)
        Me.PM2.TabIndex = 4
        Me.PM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PM2.Text = "Phase Monitor 2"
        Me.A_IDFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_IDFLO.Checked = True
        Me.A_IDFLO.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_IDFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_IDFLO.Tag = "ID_FLOW_SW"
        Me.A_IDFLO.Enabled = False
        Me.A_IDFLO.Location = New System.Drawing.Point(8, 76)
        Me.A_IDFLO.Name = "A_IDFLO"
        Me.A_IDFLO.Size = New System.Drawing.Size(56, 24)
        Me.A_IDFLO.TabIndex = 5
        Me.A_IDFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_IDFLO.Text = "Auto"
        Me.IDFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.IDFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.IDFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IDFLO.Enabled = False
        Me.IDFLO.Location = New System.Drawing.Point(68, 76)
        Me.IDFLO.Name = "IDFLO"
        Me.IDFLO.Size = New System.Drawing.Size(160, 24)
        Me.IDFLO.TabIndex = 6
        Me.IDFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IDFLO.Text = "Indoor Flow"
        Me.A_ODFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ODFLO.Checked = True
        Me.A_ODFLO.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_ODFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ODFLO.Tag = "OD_FLOW_SW"
        Me.A_ODFLO.Enabled = False
        Me.A_ODFLO.Location = New System.Drawing.Point(8, 104)
        Me.A_ODFLO.Name = "A_ODFLO"
        Me.A_ODFLO.Size = New System.Drawing.Size(56, 24)
        Me.A_ODFLO.TabIndex = 7
        Me.A_ODFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ODFLO.Text = "Auto"
        Me.ODFLO.Appearance = System.Windows.Forms.Appearance.Button
        Me.ODFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.ODFLO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ODFLO.Enabled = False
        Me.ODFLO.Location = New System.Drawing.Point(68, 104)
        Me.ODFLO.Name = "ODFLO"
        Me.ODFLO.Size = New System.Drawing.Size(160, 24)
        Me.ODFLO.TabIndex = 8
        Me.ODFLO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ODFLO.Text = "Outdoor Flow"
        Me.A_DI0.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI0.Checked = True
        Me.A_DI0.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DI0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI0.Tag = "DI_0"
        Me.A_DI0.Enabled = False
        Me.A_DI0.Location = New System.Drawing.Point(8, 132)
        Me.A_DI0.Name = "A_DI0"
        Me.A_DI0.Size = New System.Drawing.Size(56, 24)
        Me.A_DI0.TabIndex = 9
        Me.A_DI0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI0.Text = "Auto"
        Me.DI0.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI0.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DI0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DI0.Enabled = False
        Me.DI0.Location = New System.Drawing.Point(68, 132)
        Me.DI0.Name = "DI0"
        Me.DI0.Size = New System.Drawing.Size(160, 24)
        Me.DI0.TabIndex = 10
        Me.DI0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI0.Text = "DI 0"
        Me.A_DI1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI1.Checked = True
        Me.A_DI1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DI1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI1.Tag = "DI_1"
        Me.A_DI1.Enabled = False
        Me.A_DI1.Location = New System.Drawing.Point(8, 160)
        Me.A_DI1.Name = "A_DI1"
        Me.A_DI1.Size = New System.Drawing.Size(56, 24)
        Me.A_DI1.TabIndex = 11
        Me.A_DI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI1.Text = "Auto"
        Me.DI1.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DI1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DI1.Enabled = False
        Me.DI1.Location = New System.Drawing.Point(68, 160)
        Me.DI1.Name = "DI1"
        Me.DI1.Size = New System.Drawing.Size(160, 24)
        Me.DI1.TabIndex = 12
        Me.DI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI1.Text = "DI 1"
        Me.A_DI2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DI2.Checked = True
        Me.A_DI2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DI2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DI2.Tag = "DI_2"
        Me.A_DI2.Enabled = False
        Me.A_DI2.Location = New System.Drawing.Point(8, 188)
        Me.A_DI2.Name = "A_DI2"
        Me.A_DI2.Size = New System.Drawing.Size(56, 24)
        Me.A_DI2.TabIndex = 13
        Me.A_DI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DI2.Text = "Auto"
        Me.DI2.Appearance = System.Windows.Forms.Appearance.Button
        Me.DI2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DI2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DI2.Enabled = False
        Me.DI2.Location = New System.Drawing.Point(68, 188)
        Me.DI2.Name = "DI2"
        Me.DI2.Size = New System.Drawing.Size(160, 24)
        Me.DI2.TabIndex = 14
        Me.DI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DI2.Text = "DI 2"
        Me.ThermostatGroup.Controls.Add(Me.A_AR)
        Me.ThermostatGroup.Controls.Add(Me.AR)
        Me.ThermostatGroup.Controls.Add(Me.A_G)
        Me.ThermostatGroup.Controls.Add(Me.G)
        Me.ThermostatGroup.Controls.Add(Me.A_Y1)
        Me.ThermostatGroup.Controls.Add(Me.Y1)
        Me.ThermostatGroup.Controls.Add(Me.A_Y2)
        Me.ThermostatGroup.Controls.Add(Me.Y2)
        Me.ThermostatGroup.Controls.Add(Me.A_O)
        Me.ThermostatGroup.Controls.Add(Me.O)
        Me.ThermostatGroup.Controls.Add(Me.A_W2)
        Me.ThermostatGroup.Controls.Add(Me.W2)
        Me.ThermostatGroup.Controls.Add(Me.A_Y1A)
        Me.ThermostatGroup.Controls.Add(Me.Y1A)
        Me.ThermostatGroup.Controls.Add(Me.A_Y2A)
        Me.ThermostatGroup.Controls.Add(Me.Y2A)
        Me.ThermostatGroup.Location = New System.Drawing.Point(248, 6)
        Me.ThermostatGroup.Name = "ThermostatGroup"
        Me.ThermostatGroup.Size = New System.Drawing.Size(236, 248)
        Me.ThermostatGroup.TabIndex = 15
        Me.ThermostatGroup.Text = "Thermostat"
        Me.A_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_AR.Checked = True
        Me.A_AR.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_AR.Tag = "SYSTEM_AR"
        Me.A_AR.Enabled = False
        Me.A_AR.Location = New System.Drawing.Point(8, 20)
        Me.A_AR.Name = "A_AR"
        Me.A_AR.Size = New System.Drawing.Size(56, 24)
        Me.A_AR.TabIndex = 16
        Me.A_AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_AR.Text = "Auto"
        Me.AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.AR.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AR.Enabled = False
        Me.AR.Location = New System.Drawing.Point(68, 20)
        Me.AR.Name = "AR"
        Me.AR.Size = New System.Drawing.Size(160, 24)
        Me.AR.TabIndex = 17
        Me.AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AR.Text = "AR"
        Me.A_G.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_G.Checked = True
        Me.A_G.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_G.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_G.Tag = "SYSTEM_G"
        Me.A_G.Enabled = False
        Me.A_G.Location = New System.Drawing.Point(8, 48)
        Me.A_G.Name = "A_G"
        Me.A_G.Size = New System.Drawing.Size(56, 24)
        Me.A_G.TabIndex = 18
        Me.A_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_G.Text = "Auto"
        Me.G.Appearance = System.Windows.Forms.Appearance.Button
        Me.G.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.G.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.G.Enabled = False
        Me.G.Location = New System.Drawing.Point(68, 48)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(160, 24)
        Me.G.TabIndex = 19
        Me.G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.G.Text = "G (Fan)"
        Me.A_Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y1.Checked = True
        Me.A_Y1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Y1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y1.Tag = "SYSTEM_Y1"
        Me.A_Y1.Enabled = False
        Me.A_Y1.Location = New System.Drawing.Point(8, 76)
        Me.A_Y1.Name = "A_Y1"
        Me.A_Y1.Size = New System.Drawing.Size(56, 24)
        Me.A_Y1.TabIndex = 20
        Me.A_Y1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y1.Text = "Auto"
        Me.Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Y1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Y1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Y1.Enabled = False
        Me.Y1.Location = New System.Drawing.Point(68, 76)
        Me.Y1.Name = "Y1"
        Me.Y1.Size = New System.Drawing.Size(160, 24)
        Me.Y1.TabIndex = 21
        Me.Y1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Y1.Text = "Y1"
        Me.A_Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y2.Checked = True
        Me.A_Y2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Y2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y2.Tag = "SYSTEM_Y2"
        Me.A_Y2.Enabled = False
        Me.A_Y2.Location = New System.Drawing.Point(8, 104)
        Me.A_Y2.Name = "A_Y2"
        Me.A_Y2.Size = New System.Drawing.Size(56, 24)
        Me.A_Y2.TabIndex = 22
        Me.A_Y2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y2.Text = "Auto"
        Me.Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Y2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Y2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Y2.Enabled = False
        Me.Y2.Location = New System.Drawing.Point(68, 104)
        Me.Y2.Name = "Y2"
        Me.Y2.Size = New System.Drawing.Size(160, 24)
        Me.Y2.TabIndex = 23
        Me.Y2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Y2.Text = "Y2"
        Me.A_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_O.Checked = True
        Me.A_O.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_O.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_O.Tag = "SYSTEM_O"
        Me.A_O.Enabled = False
        Me.A_O.Location = New System.Drawing.Point(8, 132)
        Me.A_O.Name = "A_O"
        Me.A_O.Size = New System.Drawing.Size(56, 24)
        Me.A_O.TabIndex = 24
        Me.A_O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_O.Text = "Auto"
        Me.O.Appearance = System.Windows.Forms.Appearance.Button
        Me.O.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.O.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.O.Enabled = False
        Me.O.Location = New System.Drawing.Point(68, 132)
        Me.O.Name = "O"
        Me.O.Size = New System.Drawing.Size(160, 24)
        Me.O.TabIndex = 25
        Me.O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.O.Text = "O (Cool)"
        Me.A_W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_W2.Checked = True
        Me.A_W2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_W2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_W2.Tag = "SYSTEM_W2"
        Me.A_W2.Enabled = False
        Me.A_W2.Location = New System.Drawing.Point(8, 160)
        Me.A_W2.Name = "A_W2"
        Me.A_W2.Size = New System.Drawing.Size(56, 24)
        Me.A_W2.TabIndex = 26
        Me.A_W2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_W2.Text = "Auto"
        Me.W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.W2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.W2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.W2.Enabled = False
        Me.W2.Location = New System.Drawing.Point(68, 160)
        Me.W2.Name = "W2"
        Me.W2.Size = New System.Drawing.Size(160, 24)
        Me.W2.TabIndex = 27
        Me.W2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.W2.Text = "W2"
        Me.A_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y1A.Checked = True
        Me.A_Y1A.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y1A.Tag = "SYSTEM_Y1A"
        Me.A_Y1A.Enabled = False
        Me.A_Y1A.Location = New System.Drawing.Point(8, 188)
        Me.A_Y1A.Name = "A_Y1A"
        Me.A_Y1A.Size = New System.Drawing.Size(56, 24)
        Me.A_Y1A.TabIndex = 28
        Me.A_Y1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y1A.Text = "Auto"
        Me.Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.Y1A.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Y1A.Enabled = False
        Me.Y1A.Location = New System.Drawing.Point(68, 188)
        Me.Y1A.Name = "Y1A"
        Me.Y1A.Size = New System.Drawing.Size(160, 24)
        Me.Y1A.TabIndex = 29
        Me.Y1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Y1A.Text = "Y1A"
        Me.A_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Y2A.Checked = True
        Me.A_Y2A.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Y2A.Tag = "SYSTEM_Y2A"
        Me.A_Y2A.Enabled = False
        Me.A_Y2A.Location = New System.Drawing.Point(8, 216)
        Me.A_Y2A.Name = "A_Y2A"
        Me.A_Y2A.Size = New System.Drawing.Size(56, 24)
        Me.A_Y2A.TabIndex = 30
        Me.A_Y2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Y2A.Text = "Auto"
        Me.Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.Y2A.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Y2A.Enabled = False
        Me.Y2A.Location = New System.Drawing.Point(68, 216)
        Me.Y2A.Name = "Y2A"
        Me.Y2A.Size = New System.Drawing.Size(160, 24)
        Me.Y2A.TabIndex = 31
        Me.Y2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Y2A.Text = "Y2A"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 262)
        Me.Controls.Add(Me.SafetyGroup)
        Me.Controls.Add(Me.ThermostatGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmDigitalInputs"
        Me.Text = "Digital Inputs"
        Me.SafetyGroup.ResumeLayout(False)
        Me.SafetyGroup.PerformLayout()
        Me.ThermostatGroup.ResumeLayout(False)
        Me.ThermostatGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SafetyGroup As GroupBox
    Friend WithEvents A_PM1 As CheckBox
    Friend WithEvents PM1 As CheckBox
    Friend WithEvents A_PM2 As CheckBox
    Friend WithEvents PM2 As CheckBox
    Friend WithEvents A_IDFLO As CheckBox
    Friend WithEvents IDFLO As CheckBox
    Friend WithEvents A_ODFLO As CheckBox
    Friend WithEvents ODFLO As CheckBox
    Friend WithEvents A_DI0 As CheckBox
    Friend WithEvents DI0 As CheckBox
    Friend WithEvents A_DI1 As CheckBox
    Friend WithEvents DI1 As CheckBox
    Friend WithEvents A_DI2 As CheckBox
    Friend WithEvents DI2 As CheckBox
    Friend WithEvents ThermostatGroup As GroupBox
    Friend WithEvents A_AR As CheckBox
    Friend WithEvents AR As CheckBox
    Friend WithEvents A_G As CheckBox
    Friend WithEvents G As CheckBox
    Friend WithEvents A_Y1 As CheckBox
    Friend WithEvents Y1 As CheckBox
    Friend WithEvents A_Y2 As CheckBox
    Friend WithEvents Y2 As CheckBox
    Friend WithEvents A_O As CheckBox
    Friend WithEvents O As CheckBox
    Friend WithEvents A_W2 As CheckBox
    Friend WithEvents W2 As CheckBox
    Friend WithEvents A_Y1A As CheckBox
    Friend WithEvents Y1A As CheckBox
    Friend WithEvents A_Y2A As CheckBox
    Friend WithEvents Y2A As CheckBox
End Class
