<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSeries_Residential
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
        Me.ThermostatGroup = New System.Windows.Forms.GroupBox()
        Me.AirControlLabel = New System.Windows.Forms.Label()
        Me.T_G = New System.Windows.Forms.CheckBox()
        Me.T_Y1 = New System.Windows.Forms.CheckBox()
        Me.T_Y2 = New System.Windows.Forms.CheckBox()
        Me.T_W2 = New System.Windows.Forms.CheckBox()
        Me.T_O = New System.Windows.Forms.CheckBox()
        Me.T_DH = New System.Windows.Forms.CheckBox()
        Me.HydControlLabel = New System.Windows.Forms.Label()
        Me.T_Y1A = New System.Windows.Forms.CheckBox()
        Me.T_Y2A = New System.Windows.Forms.CheckBox()
        Me.T_Y3A = New System.Windows.Forms.CheckBox()
        Me.T_O_HYD = New System.Windows.Forms.CheckBox()
        Me.CompressorGroup = New System.Windows.Forms.GroupBox()
        Me.LedStage1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S1amps = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SC_Timer1 = New System.Windows.Forms.Label()
        Me.Service1Button = New System.Windows.Forms.CheckBox()
        Me.InServiceModeLED = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OperatingMode = New System.Windows.Forms.Label()
        Me.FansGroup = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.A_OutdoorTemp = New System.Windows.Forms.CheckBox()
        Me.OutdoorTemp = New System.Windows.Forms.TextBox()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.A_PWM_1 = New System.Windows.Forms.CheckBox()
        Me.OutdoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.A_FAN = New System.Windows.Forms.CheckBox()
        Me.IndoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.RefrigerationGroup = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.A_LPS1 = New System.Windows.Forms.CheckBox()
        Me.LPS1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.A_HPS1 = New System.Windows.Forms.CheckBox()
        Me.HPS1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP = New System.Windows.Forms.CheckBox()
        Me.VaporLineTemp1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.dPLabel = New System.Windows.Forms.Label()
        Me.dP = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SH_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.ValvesGroup = New System.Windows.Forms.GroupBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.T_RV1 = New System.Windows.Forms.CheckBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.T_RV2 = New System.Windows.Forms.CheckBox()
        Me.A_SOL1 = New System.Windows.Forms.CheckBox()
        Me.T_SOL1 = New System.Windows.Forms.CheckBox()
        Me.EEVGroup = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EEV1Position = New System.Windows.Forms.Label()
        Me.A_EEV1 = New System.Windows.Forms.CheckBox()
        Me.ManualPosition1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EEV2Position = New System.Windows.Forms.Label()
        Me.A_EEV2 = New System.Windows.Forms.CheckBox()
        Me.ManualPosition2 = New System.Windows.Forms.TextBox()
        Me.ThermostatGroup.SuspendLayout()
        Me.CompressorGroup.SuspendLayout()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InServiceModeLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FansGroup.SuspendLayout()
        Me.RefrigerationGroup.SuspendLayout()
        Me.ValvesGroup.SuspendLayout()
        Me.EEVGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.ThermostatGroup.Controls.Add(Me.AirControlLabel)
        Me.ThermostatGroup.Controls.Add(Me.T_G)
        Me.ThermostatGroup.Controls.Add(Me.T_Y1)
        Me.ThermostatGroup.Controls.Add(Me.T_Y2)
        Me.ThermostatGroup.Controls.Add(Me.T_W2)
        Me.ThermostatGroup.Controls.Add(Me.T_O)
        Me.ThermostatGroup.Controls.Add(Me.T_DH)
        Me.ThermostatGroup.Controls.Add(Me.HydControlLabel)
        Me.ThermostatGroup.Controls.Add(Me.T_Y1A)
        Me.ThermostatGroup.Controls.Add(Me.T_Y2A)
        Me.ThermostatGroup.Controls.Add(Me.T_Y3A)
        Me.ThermostatGroup.Controls.Add(Me.T_O_HYD)
        Me.ThermostatGroup.Location = New System.Drawing.Point(6, 6)
        Me.ThermostatGroup.Name = "ThermostatGroup"
        Me.ThermostatGroup.Size = New System.Drawing.Size(330, 162)
        Me.ThermostatGroup.TabIndex = 0
        Me.ThermostatGroup.Text = "Thermostat"
        Me.AirControlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AirControlLabel.Enabled = False
        Me.AirControlLabel.Location = New System.Drawing.Point(8, 16)
        Me.AirControlLabel.Name = "AirControlLabel"
        Me.AirControlLabel.Size = New System.Drawing.Size(150, 18)
        Me.AirControlLabel.TabIndex = 1
        Me.AirControlLabel.Text = "Air Control"
        Me.T_G.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_G.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_G.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_G.Tag = "SYSTEM_G"
        Me.T_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_G.Enabled = False
        Me.T_G.Location = New System.Drawing.Point(8, 36)
        Me.T_G.Name = "T_G"
        Me.T_G.Size = New System.Drawing.Size(76, 30)
        Me.T_G.TabIndex = 2
        Me.T_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_G.Text = "G"
        Me.T_Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_Y1.Tag = "SYSTEM_Y1"
        Me.T_Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y1.Enabled = False
        Me.T_Y1.Location = New System.Drawing.Point(88, 36)
        Me.T_Y1.Name = "T_Y1"
        Me.T_Y1.Size = New System.Drawing.Size(76, 30)
        Me.T_Y1.TabIndex = 3
        Me.T_Y1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1.Text = "Y1"
        Me.T_Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_Y2.Tag = "SYSTEM_Y2"
        Me.T_Y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y2.Enabled = False
        Me.T_Y2.Location = New System.Drawing.Point(168, 36)
        Me.T_Y2.Name = "T_Y2"
        Me.T_Y2.Size = New System.Drawing.Size(76, 30)
        Me.T_Y2.TabIndex = 4
        Me.T_Y2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2.Text = "Y2"
        Me.T_W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_W2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_W2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_W2.Tag = "SYSTEM_W2"
        Me.T_W2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_W2.Enabled = False
        Me.T_W2.Location = New System.Drawing.Point(248, 36)
        Me.T_W2.Name = "T_W2"
        Me.T_W2.Size = New System.Drawing.Size(76, 30)
        Me.T_W2.TabIndex = 5
        Me.T_W2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_W2.Text = "W2"
        Me.T_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_O.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_O.Tag = "SYSTEM_O"
        Me.T_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_O.Enabled = False
        Me.T_O.Location = New System.Drawing.Point(8, 70)
        Me.T_O.Name = "T_O"
        Me.T_O.Size = New System.Drawing.Size(76, 30)
        Me.T_O.TabIndex = 6
        Me.T_O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_O.Text = "O"
        Me.T_DH.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DH.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_DH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_DH.Tag = "DI_0"
        Me.T_DH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_DH.Enabled = False
        Me.T_DH.Location = New System.Drawing.Point(88, 70)
        Me.T_DH.Name = "T_DH"
        Me.T_DH.Size = New System.Drawing.Size(76, 30)
        Me.T_DH.TabIndex = 7
        Me.T_DH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_DH.Text = "DH"
        Me.HydControlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HydControlLabel.Enabled = False
        Me.HydControlLabel.Location = New System.Drawing.Point(8, 104)
        Me.HydControlLabel.Name = "HydControlLabel"
        Me.HydControlLabel.Size = New System.Drawing.Size(150, 18)
        Me.HydControlLabel.TabIndex = 8
        Me.HydControlLabel.Text = "Hydronic Control"
        Me.T_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_Y1A.Tag = "SYSTEM_Y1A"
        Me.T_Y1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y1A.Enabled = False
        Me.T_Y1A.Location = New System.Drawing.Point(8, 124)
        Me.T_Y1A.Name = "T_Y1A"
        Me.T_Y1A.Size = New System.Drawing.Size(76, 30)
        Me.T_Y1A.TabIndex = 9
        Me.T_Y1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1A.Text = "Y1A"
        Me.T_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_Y2A.Tag = "SYSTEM_Y2A"
        Me.T_Y2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y2A.Enabled = False
        Me.T_Y2A.Location = New System.Drawing.Point(88, 124)
        Me.T_Y2A.Name = "T_Y2A"
        Me.T_Y2A.Size = New System.Drawing.Size(76, 30)
        Me.T_Y2A.TabIndex = 10
        Me.T_Y2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2A.Text = "Y2A"
        Me.T_Y3A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y3A.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_Y3A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_Y3A.Tag = "DO_2"
        Me.T_Y3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y3A.Enabled = False
        Me.T_Y3A.Location = New System.Drawing.Point(168, 124)
        Me.T_Y3A.Name = "T_Y3A"
        Me.T_Y3A.Size = New System.Drawing.Size(76, 30)
        Me.T_Y3A.TabIndex = 11
        Me.T_Y3A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y3A.Text = "Y3A"
        Me.T_O_HYD.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O_HYD.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_O_HYD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_O_HYD.Tag = "DHW_1"
        Me.T_O_HYD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_O_HYD.Enabled = False
        Me.T_O_HYD.Location = New System.Drawing.Point(248, 124)
        Me.T_O_HYD.Name = "T_O_HYD"
        Me.T_O_HYD.Size = New System.Drawing.Size(76, 30)
        Me.T_O_HYD.TabIndex = 12
        Me.T_O_HYD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_O_HYD.Text = "O"
        Me.CompressorGroup.Controls.Add(Me.LedStage1)
        Me.CompressorGroup.Controls.Add(Me.Label1)
        Me.CompressorGroup.Controls.Add(Me.S1amps)
        Me.CompressorGroup.Controls.Add(Me.Label2)
        Me.CompressorGroup.Controls.Add(Me.Label3)
        Me.CompressorGroup.Controls.Add(Me.SC_Timer1)
        Me.CompressorGroup.Controls.Add(Me.Service1Button)
        Me.CompressorGroup.Controls.Add(Me.InServiceModeLED)
        Me.CompressorGroup.Controls.Add(Me.Label4)
        Me.CompressorGroup.Controls.Add(Me.OperatingMode)
        Me.CompressorGroup.Location = New System.Drawing.Point(6, 174)
        Me.CompressorGroup.Name = "CompressorGroup"
        Me.CompressorGroup.Size = New System.Drawing.Size(330, 88)
        Me.CompressorGroup.TabIndex = 13
        Me.CompressorGroup.Text = "Compressor"
        Me.LedStage1.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.LedStage1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedStage1.TabStop = False
        Me.LedStage1.Location = New System.Drawing.Point(8, 20)
        Me.LedStage1.Name = "LedStage1"
        Me.LedStage1.Size = New System.Drawing.Size(25, 25)
        Me.LedStage1.TabIndex = 14
        Me.Label1.Location = New System.Drawing.Point(36, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 18)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Stage 1"
        Me.S1amps.BackColor = System.Drawing.Color.White
        Me.S1amps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1amps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.S1amps.Location = New System.Drawing.Point(106, 22)
        Me.S1amps.Name = "S1amps"
        Me.S1amps.Size = New System.Drawing.Size(55, 22)
        Me.S1amps.TabIndex = 16
        Me.S1amps.Text = "0.0"
        Me.Label2.Location = New System.Drawing.Point(163, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 18)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "A"
        Me.Label3.Location = New System.Drawing.Point(186, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 18)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Short Cycle"
        Me.SC_Timer1.BackColor = System.Drawing.Color.White
        Me.SC_Timer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SC_Timer1.Location = New System.Drawing.Point(264, 22)
        Me.SC_Timer1.Name = "SC_Timer1"
        Me.SC_Timer1.Size = New System.Drawing.Size(58, 22)
        Me.SC_Timer1.TabIndex = 19
        Me.SC_Timer1.Text = "0:00"
        Me.Service1Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Service1Button.ForeColor = System.Drawing.Color.Red
        Me.Service1Button.Location = New System.Drawing.Point(8, 50)
        Me.Service1Button.Name = "Service1Button"
        Me.Service1Button.Size = New System.Drawing.Size(110, 30)
        Me.Service1Button.TabIndex = 20
        Me.Service1Button.Text = "SERVICE"
        Me.InServiceModeLED.Image = Global.ALLETO.My.Resources.Resources.red_24_on
        Me.InServiceModeLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InServiceModeLED.TabStop = False
        Me.InServiceModeLED.Visible = False
        Me.InServiceModeLED.Location = New System.Drawing.Point(122, 52)
        Me.InServiceModeLED.Name = "InServiceModeLED"
        Me.InServiceModeLED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceModeLED.TabIndex = 21
        Me.Label4.Location = New System.Drawing.Point(160, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 18)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Mode"
        Me.OperatingMode.BackColor = System.Drawing.Color.White
        Me.OperatingMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OperatingMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OperatingMode.Location = New System.Drawing.Point(206, 56)
        Me.OperatingMode.Name = "OperatingMode"
        Me.OperatingMode.Size = New System.Drawing.Size(116, 22)
        Me.OperatingMode.TabIndex = 23
        Me.OperatingMode.Text = "---"
        Me.FansGroup.Controls.Add(Me.Label5)
        Me.FansGroup.Controls.Add(Me.A_OutdoorTemp)
        Me.FansGroup.Controls.Add(Me.OutdoorTemp)
        Me.FansGroup.Controls.Add(Me.UnitsLabel5)
        Me.FansGroup.Controls.Add(Me.Label6)
        Me.FansGroup.Controls.Add(Me.A_PWM_1)
        Me.FansGroup.Controls.Add(Me.OutdoorFanSpeed)
        Me.FansGroup.Controls.Add(Me.UnitsLabel6)
        Me.FansGroup.Controls.Add(Me.Label7)
        Me.FansGroup.Controls.Add(Me.A_FAN)
        Me.FansGroup.Controls.Add(Me.IndoorFanSpeed)
        Me.FansGroup.Controls.Add(Me.UnitsLabel7)
        Me.FansGroup.Location = New System.Drawing.Point(6, 268)
        Me.FansGroup.Name = "FansGroup"
        Me.FansGroup.Size = New System.Drawing.Size(330, 114)
        Me.FansGroup.TabIndex = 24
        Me.FansGroup.Text = "Outdoor and Fans"
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 18)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Outdoor Temp"
        Me.A_OutdoorTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_OutdoorTemp.Checked = True
        Me.A_OutdoorTemp.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_OutdoorTemp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_OutdoorTemp.Tag = "HTS"
        Me.A_OutdoorTemp.Enabled = False
        Me.A_OutdoorTemp.Location = New System.Drawing.Point(110, 20)
        Me.A_OutdoorTemp.Name = "A_OutdoorTemp"
        Me.A_OutdoorTemp.Size = New System.Drawing.Size(56, 24)
        Me.A_OutdoorTemp.TabIndex = 26
        Me.A_OutdoorTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_OutdoorTemp.Text = "Auto"
        Me.OutdoorTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OutdoorTemp.Location = New System.Drawing.Point(170, 22)
        Me.OutdoorTemp.Name = "OutdoorTemp"
        Me.OutdoorTemp.Size = New System.Drawing.Size(60, 20)
        Me.OutdoorTemp.TabIndex = 27
        Me.OutdoorTemp.Text = "0"
        Me.UnitsLabel5.Location = New System.Drawing.Point(234, 24)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel5.TabIndex = 28
        Me.UnitsLabel5.Text = "°F"
        Me.Label6.Location = New System.Drawing.Point(8, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 18)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Outdoor Fan"
        Me.A_PWM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_1.Checked = True
        Me.A_PWM_1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_1.Tag = "PWM1"
        Me.A_PWM_1.Enabled = False
        Me.A_PWM_1.Location = New System.Drawing.Point(110, 50)
        Me.A_PWM_1.Name = "A_PWM_1"
        Me.A_PWM_1.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_1.TabIndex = 30
        Me.A_PWM_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_1.Text = "Auto"
        Me.OutdoorFanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OutdoorFanSpeed.Location = New System.Drawing.Point(170, 52)
        Me.OutdoorFanSpeed.Name = "OutdoorFanSpeed"
        Me.OutdoorFanSpeed.Size = New System.Drawing.Size(60, 20)
        Me.OutdoorFanSpeed.TabIndex = 31
        Me.OutdoorFanSpeed.Text = "0"
        Me.UnitsLabel6.Location = New System.Drawing.Point(234, 54)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel6.TabIndex = 32
        Me.UnitsLabel6.Text = "%"
        Me.Label7.Location = New System.Drawing.Point(8, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 18)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Indoor Fan"
        Me.A_FAN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_FAN.Checked = True
        Me.A_FAN.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_FAN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_FAN.Tag = "PWM2"
        Me.A_FAN.Enabled = False
        Me.A_FAN.Location = New System.Drawing.Point(110, 80)
        Me.A_FAN.Name = "A_FAN"
        Me.A_FAN.Size = New System.Drawing.Size(56, 24)
        Me.A_FAN.TabIndex = 34
        Me.A_FAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_FAN.Text = "Auto"
        Me.IndoorFanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.IndoorFanSpeed.Location = New System.Drawing.Point(170, 82)
        Me.IndoorFanSpeed.Name = "IndoorFanSpeed"
        Me.IndoorFanSpeed.Size = New System.Drawing.Size(60, 20)
        Me.IndoorFanSpeed.TabIndex = 35
        Me.IndoorFanSpeed.Text = "0"
        Me.UnitsLabel7.Location = New System.Drawing.Point(234, 84)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel7.TabIndex = 36
        Me.UnitsLabel7.Text = "%"
        Me.RefrigerationGroup.Controls.Add(Me.Label8)
        Me.RefrigerationGroup.Controls.Add(Me.A_LPS1)
        Me.RefrigerationGroup.Controls.Add(Me.LPS1)
        Me.RefrigerationGroup.Controls.Add(Me.UnitsLabel1)
        Me.RefrigerationGroup.Controls.Add(Me.Label9)
        Me.RefrigerationGroup.Controls.Add(Me.A_HPS1)
        Me.RefrigerationGroup.Controls.Add(Me.HPS1)
        Me.RefrigerationGroup.Controls.Add(Me.UnitsLabel2)
        Me.RefrigerationGroup.Controls.Add(Me.Label10)
        Me.RefrigerationGroup.Controls.Add(Me.A_LINE_TEMP)
        Me.RefrigerationGroup.Controls.Add(Me.VaporLineTemp1)
        Me.RefrigerationGroup.Controls.Add(Me.UnitsLabel3)
        Me.RefrigerationGroup.Controls.Add(Me.dPLabel)
        Me.RefrigerationGroup.Controls.Add(Me.dP)
        Me.RefrigerationGroup.Controls.Add(Me.Label11)
        Me.RefrigerationGroup.Controls.Add(Me.SH_Value)
        Me.RefrigerationGroup.Controls.Add(Me.UnitsLabel4)
        Me.RefrigerationGroup.Location = New System.Drawing.Point(342, 6)
        Me.RefrigerationGroup.Name = "RefrigerationGroup"
        Me.RefrigerationGroup.Size = New System.Drawing.Size(340, 140)
        Me.RefrigerationGroup.TabIndex = 37
        Me.RefrigerationGroup.Text = "Refrigeration"
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Suction"
        Me.A_LPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS1.Checked = True
        Me.A_LPS1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_LPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS1.Tag = "LPS1"
        Me.A_LPS1.Enabled = False
        Me.A_LPS1.Location = New System.Drawing.Point(90, 20)
        Me.A_LPS1.Name = "A_LPS1"
        Me.A_LPS1.Size = New System.Drawing.Size(56, 24)
        Me.A_LPS1.TabIndex = 39
        Me.A_LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LPS1.Text = "Auto"
        Me.LPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LPS1.Location = New System.Drawing.Point(150, 22)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(60, 20)
        Me.LPS1.TabIndex = 40
        Me.LPS1.Text = "0"
        Me.UnitsLabel1.Location = New System.Drawing.Point(214, 24)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel1.TabIndex = 41
        Me.UnitsLabel1.Text = "psig"
        Me.Label9.Location = New System.Drawing.Point(8, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Discharge"
        Me.A_HPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS1.Checked = True
        Me.A_HPS1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_HPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HPS1.Tag = "HPS1"
        Me.A_HPS1.Enabled = False
        Me.A_HPS1.Location = New System.Drawing.Point(90, 50)
        Me.A_HPS1.Name = "A_HPS1"
        Me.A_HPS1.Size = New System.Drawing.Size(56, 24)
        Me.A_HPS1.TabIndex = 43
        Me.A_HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HPS1.Text = "Auto"
        Me.HPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HPS1.Location = New System.Drawing.Point(150, 52)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(60, 20)
        Me.HPS1.TabIndex = 44
        Me.HPS1.Text = "0"
        Me.UnitsLabel2.Location = New System.Drawing.Point(214, 54)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel2.TabIndex = 45
        Me.UnitsLabel2.Text = "psig"
        Me.Label10.Location = New System.Drawing.Point(8, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Vapor Line"
        Me.A_LINE_TEMP.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP.Checked = True
        Me.A_LINE_TEMP.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_LINE_TEMP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LINE_TEMP.Tag = "TS1"
        Me.A_LINE_TEMP.Enabled = False
        Me.A_LINE_TEMP.Location = New System.Drawing.Point(90, 80)
        Me.A_LINE_TEMP.Name = "A_LINE_TEMP"
        Me.A_LINE_TEMP.Size = New System.Drawing.Size(56, 24)
        Me.A_LINE_TEMP.TabIndex = 47
        Me.A_LINE_TEMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LINE_TEMP.Text = "Auto"
        Me.VaporLineTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VaporLineTemp1.Location = New System.Drawing.Point(150, 82)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(60, 20)
        Me.VaporLineTemp1.TabIndex = 48
        Me.VaporLineTemp1.Text = "0"
        Me.UnitsLabel3.Location = New System.Drawing.Point(214, 84)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel3.TabIndex = 49
        Me.UnitsLabel3.Text = "°F"
        Me.dPLabel.Visible = False
        Me.dPLabel.Location = New System.Drawing.Point(258, 24)
        Me.dPLabel.Name = "dPLabel"
        Me.dPLabel.Size = New System.Drawing.Size(24, 18)
        Me.dPLabel.TabIndex = 50
        Me.dPLabel.Text = "dP"
        Me.dP.BackColor = System.Drawing.Color.White
        Me.dP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dP.Visible = False
        Me.dP.Location = New System.Drawing.Point(282, 22)
        Me.dP.Name = "dP"
        Me.dP.Size = New System.Drawing.Size(50, 22)
        Me.dP.TabIndex = 51
        Me.dP.Text = "0"
        Me.Label11.Location = New System.Drawing.Point(8, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Superheat"
        Me.SH_Value.BackColor = System.Drawing.Color.White
        Me.SH_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SH_Value.Location = New System.Drawing.Point(150, 110)
        Me.SH_Value.Name = "SH_Value"
        Me.SH_Value.Size = New System.Drawing.Size(60, 22)
        Me.SH_Value.TabIndex = 53
        Me.SH_Value.Text = "0.0"
        Me.UnitsLabel4.Location = New System.Drawing.Point(214, 114)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(40, 18)
        Me.UnitsLabel4.TabIndex = 54
        Me.UnitsLabel4.Text = "°F"
        Me.ValvesGroup.Controls.Add(Me.A_RV1)
        Me.ValvesGroup.Controls.Add(Me.T_RV1)
        Me.ValvesGroup.Controls.Add(Me.A_RV2)
        Me.ValvesGroup.Controls.Add(Me.T_RV2)
        Me.ValvesGroup.Controls.Add(Me.A_SOL1)
        Me.ValvesGroup.Controls.Add(Me.T_SOL1)
        Me.ValvesGroup.Location = New System.Drawing.Point(342, 152)
        Me.ValvesGroup.Name = "ValvesGroup"
        Me.ValvesGroup.Size = New System.Drawing.Size(340, 110)
        Me.ValvesGroup.TabIndex = 55
        Me.ValvesGroup.Text = "Valves"
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.Checked = True
        Me.A_RV1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV1.Tag = "RV_1"
        Me.A_RV1.Enabled = False
        Me.A_RV1.Location = New System.Drawing.Point(8, 20)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(56, 24)
        Me.A_RV1.TabIndex = 56
        Me.A_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV1.Text = "Auto"
        Me.T_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV1.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_RV1.Tag = "RV_1"
        Me.T_RV1.Enabled = False
        Me.T_RV1.Location = New System.Drawing.Point(68, 20)
        Me.T_RV1.Name = "T_RV1"
        Me.T_RV1.Size = New System.Drawing.Size(120, 26)
        Me.T_RV1.TabIndex = 57
        Me.T_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV1.Text = "RV 1"
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.Checked = True
        Me.A_RV2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV2.Tag = "RV_2"
        Me.A_RV2.Enabled = False
        Me.A_RV2.Location = New System.Drawing.Point(8, 50)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(56, 24)
        Me.A_RV2.TabIndex = 58
        Me.A_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV2.Text = "Auto"
        Me.T_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV2.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_RV2.Tag = "RV_2"
        Me.T_RV2.Enabled = False
        Me.T_RV2.Location = New System.Drawing.Point(68, 50)
        Me.T_RV2.Name = "T_RV2"
        Me.T_RV2.Size = New System.Drawing.Size(120, 26)
        Me.T_RV2.TabIndex = 59
        Me.T_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV2.Text = "RV 2"
        Me.A_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL1.Checked = True
        Me.A_SOL1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL1.Tag = "SOL_1"
        Me.A_SOL1.Enabled = False
        Me.A_SOL1.Location = New System.Drawing.Point(8, 80)
        Me.A_SOL1.Name = "A_SOL1"
        Me.A_SOL1.Size = New System.Drawing.Size(56, 24)
        Me.A_SOL1.TabIndex = 60
        Me.A_SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL1.Text = "Auto"
        Me.T_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_SOL1.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.T_SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_SOL1.Tag = "SOL_1"
        Me.T_SOL1.Enabled = False
        Me.T_SOL1.Location = New System.Drawing.Point(68, 80)
        Me.T_SOL1.Name = "T_SOL1"
        Me.T_SOL1.Size = New System.Drawing.Size(120, 26)
        Me.T_SOL1.TabIndex = 61
        Me.T_SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_SOL1.Text = "SOL 1"
        Me.EEVGroup.Controls.Add(Me.Label12)
        Me.EEVGroup.Controls.Add(Me.EEV1Position)
        Me.EEVGroup.Controls.Add(Me.A_EEV1)
        Me.EEVGroup.Controls.Add(Me.ManualPosition1)
        Me.EEVGroup.Controls.Add(Me.Label13)
        Me.EEVGroup.Controls.Add(Me.EEV2Position)
        Me.EEVGroup.Controls.Add(Me.A_EEV2)
        Me.EEVGroup.Controls.Add(Me.ManualPosition2)
        Me.EEVGroup.Location = New System.Drawing.Point(342, 268)
        Me.EEVGroup.Name = "EEVGroup"
        Me.EEVGroup.Size = New System.Drawing.Size(340, 84)
        Me.EEVGroup.TabIndex = 62
        Me.EEVGroup.Text = "EEV Position (%)"
        Me.Label12.Location = New System.Drawing.Point(8, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 18)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "EEV 1"
        Me.EEV1Position.BackColor = System.Drawing.Color.White
        Me.EEV1Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV1Position.Location = New System.Drawing.Point(60, 21)
        Me.EEV1Position.Name = "EEV1Position"
        Me.EEV1Position.Size = New System.Drawing.Size(55, 22)
        Me.EEV1Position.TabIndex = 64
        Me.EEV1Position.Text = "0.0"
        Me.A_EEV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV1.Checked = True
        Me.A_EEV1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_EEV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV1.Tag = "EEV1_POS"
        Me.A_EEV1.Enabled = False
        Me.A_EEV1.Location = New System.Drawing.Point(120, 20)
        Me.A_EEV1.Name = "A_EEV1"
        Me.A_EEV1.Size = New System.Drawing.Size(56, 24)
        Me.A_EEV1.TabIndex = 65
        Me.A_EEV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV1.Text = "Auto"
        Me.ManualPosition1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ManualPosition1.Location = New System.Drawing.Point(180, 22)
        Me.ManualPosition1.Name = "ManualPosition1"
        Me.ManualPosition1.Size = New System.Drawing.Size(55, 20)
        Me.ManualPosition1.TabIndex = 66
        Me.ManualPosition1.Text = "0"
        Me.Label13.Location = New System.Drawing.Point(8, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 18)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "EEV 2"
        Me.EEV2Position.BackColor = System.Drawing.Color.White
        Me.EEV2Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV2Position.Location = New System.Drawing.Point(60, 51)
        Me.EEV2Position.Name = "EEV2Position"
        Me.EEV2Position.Size = New System.Drawing.Size(55, 22)
        Me.EEV2Position.TabIndex = 68
        Me.EEV2Position.Text = "0.0"
        Me.A_EEV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV2.Checked = True
        Me.A_EEV2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_EEV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV2.Tag = "EEV2_POS"
        Me.A_EEV2.Enabled = False
        Me.A_EEV2.Location = New System.Drawing.Point(120, 50)
        Me.A_EEV2.Name = "A_EEV2"
        Me.A_EEV2.Size = New System.Drawing.Size(56, 24)
        Me.A_EEV2.TabIndex = 69
        Me.A_EEV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV2.Text = "Auto"
        Me.ManualPosition2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ManualPosition2.Location = New System.Drawing.Point(180, 52)
        Me.ManualPosition2.Name = "ManualPosition2"
        Me.ManualPosition2.Size = New System.Drawing.Size(55, 20)
        Me.ManualPosition2.TabIndex = 70
        Me.ManualPosition2.Text = "0"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 392)
        Me.Controls.Add(Me.ThermostatGroup)
        Me.Controls.Add(Me.CompressorGroup)
        Me.Controls.Add(Me.FansGroup)
        Me.Controls.Add(Me.RefrigerationGroup)
        Me.Controls.Add(Me.ValvesGroup)
        Me.Controls.Add(Me.EEVGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSeries_Residential"
        Me.Text = "Control Panel"
        Me.ThermostatGroup.ResumeLayout(False)
        Me.ThermostatGroup.PerformLayout()
        Me.CompressorGroup.ResumeLayout(False)
        Me.CompressorGroup.PerformLayout()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InServiceModeLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FansGroup.ResumeLayout(False)
        Me.FansGroup.PerformLayout()
        Me.RefrigerationGroup.ResumeLayout(False)
        Me.RefrigerationGroup.PerformLayout()
        Me.ValvesGroup.ResumeLayout(False)
        Me.ValvesGroup.PerformLayout()
        Me.EEVGroup.ResumeLayout(False)
        Me.EEVGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ThermostatGroup As GroupBox
    Friend WithEvents AirControlLabel As Label
    Friend WithEvents T_G As CheckBox
    Friend WithEvents T_Y1 As CheckBox
    Friend WithEvents T_Y2 As CheckBox
    Friend WithEvents T_W2 As CheckBox
    Friend WithEvents T_O As CheckBox
    Friend WithEvents T_DH As CheckBox
    Friend WithEvents HydControlLabel As Label
    Friend WithEvents T_Y1A As CheckBox
    Friend WithEvents T_Y2A As CheckBox
    Friend WithEvents T_Y3A As CheckBox
    Friend WithEvents T_O_HYD As CheckBox
    Friend WithEvents CompressorGroup As GroupBox
    Friend WithEvents LedStage1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents S1amps As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents SC_Timer1 As Label
    Friend WithEvents Service1Button As CheckBox
    Friend WithEvents InServiceModeLED As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents OperatingMode As Label
    Friend WithEvents FansGroup As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents A_OutdoorTemp As CheckBox
    Friend WithEvents OutdoorTemp As TextBox
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents A_PWM_1 As CheckBox
    Friend WithEvents OutdoorFanSpeed As TextBox
    Friend WithEvents UnitsLabel6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents A_FAN As CheckBox
    Friend WithEvents IndoorFanSpeed As TextBox
    Friend WithEvents UnitsLabel7 As Label
    Friend WithEvents RefrigerationGroup As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents A_LPS1 As CheckBox
    Friend WithEvents LPS1 As TextBox
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents A_HPS1 As CheckBox
    Friend WithEvents HPS1 As TextBox
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents A_LINE_TEMP As CheckBox
    Friend WithEvents VaporLineTemp1 As TextBox
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents dPLabel As Label
    Friend WithEvents dP As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents SH_Value As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents ValvesGroup As GroupBox
    Friend WithEvents A_RV1 As CheckBox
    Friend WithEvents T_RV1 As CheckBox
    Friend WithEvents A_RV2 As CheckBox
    Friend WithEvents T_RV2 As CheckBox
    Friend WithEvents A_SOL1 As CheckBox
    Friend WithEvents T_SOL1 As CheckBox
    Friend WithEvents EEVGroup As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents EEV1Position As Label
    Friend WithEvents A_EEV1 As CheckBox
    Friend WithEvents ManualPosition1 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents EEV2Position As Label
    Friend WithEvents A_EEV2 As CheckBox
    Friend WithEvents ManualPosition2 As TextBox
End Class
