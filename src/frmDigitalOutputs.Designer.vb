<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDigitalOutputs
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
        Me.StagesGroup = New System.Windows.Forms.GroupBox()
        Me.A_Stage1 = New System.Windows.Forms.CheckBox()
        Me.Stage1 = New System.Windows.Forms.CheckBox()
        Me.A_Stage2 = New System.Windows.Forms.CheckBox()
        Me.Stage2 = New System.Windows.Forms.CheckBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.RV1 = New System.Windows.Forms.CheckBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.RV2 = New System.Windows.Forms.CheckBox()
        Me.A_SOL1 = New System.Windows.Forms.CheckBox()
        Me.SOL1 = New System.Windows.Forms.CheckBox()
        Me.A_SOL2 = New System.Windows.Forms.CheckBox()
        Me.SOL2 = New System.Windows.Forms.CheckBox()
        Me.A_PHS1 = New System.Windows.Forms.CheckBox()
        Me.PHS1 = New System.Windows.Forms.CheckBox()
        Me.A_PHS2 = New System.Windows.Forms.CheckBox()
        Me.PHS2 = New System.Windows.Forms.CheckBox()
        Me.A_SYSTEM_L = New System.Windows.Forms.CheckBox()
        Me.SYSTEM_L = New System.Windows.Forms.CheckBox()
        Me.A_ICR = New System.Windows.Forms.CheckBox()
        Me.ICR = New System.Windows.Forms.CheckBox()
        Me.ICRSamplingButton = New System.Windows.Forms.Button()
        Me.A_SH = New System.Windows.Forms.CheckBox()
        Me.SH = New System.Windows.Forms.CheckBox()
        Me.OutputsGroup = New System.Windows.Forms.GroupBox()
        Me.A_DO0 = New System.Windows.Forms.CheckBox()
        Me.DO0 = New System.Windows.Forms.CheckBox()
        Me.A_DO1 = New System.Windows.Forms.CheckBox()
        Me.DO1 = New System.Windows.Forms.CheckBox()
        Me.A_DO2 = New System.Windows.Forms.CheckBox()
        Me.DO2 = New System.Windows.Forms.CheckBox()
        Me.A_DO3 = New System.Windows.Forms.CheckBox()
        Me.DO3 = New System.Windows.Forms.CheckBox()
        Me.A_L1 = New System.Windows.Forms.CheckBox()
        Me.L1 = New System.Windows.Forms.CheckBox()
        Me.A_L2 = New System.Windows.Forms.CheckBox()
        Me.L2 = New System.Windows.Forms.CheckBox()
        Me.A_L3 = New System.Windows.Forms.CheckBox()
        Me.L3 = New System.Windows.Forms.CheckBox()
        Me.A_L4 = New System.Windows.Forms.CheckBox()
        Me.L4 = New System.Windows.Forms.CheckBox()
        Me.A_L5 = New System.Windows.Forms.CheckBox()
        Me.L5 = New System.Windows.Forms.CheckBox()
        Me.A_L6 = New System.Windows.Forms.CheckBox()
        Me.L6 = New System.Windows.Forms.CheckBox()
        Me.StagesGroup.SuspendLayout()
        Me.OutputsGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.StagesGroup.Controls.Add(Me.A_Stage1)
        Me.StagesGroup.Controls.Add(Me.Stage1)
        Me.StagesGroup.Controls.Add(Me.A_Stage2)
        Me.StagesGroup.Controls.Add(Me.Stage2)
        Me.StagesGroup.Controls.Add(Me.A_RV1)
        Me.StagesGroup.Controls.Add(Me.RV1)
        Me.StagesGroup.Controls.Add(Me.A_RV2)
        Me.StagesGroup.Controls.Add(Me.RV2)
        Me.StagesGroup.Controls.Add(Me.A_SOL1)
        Me.StagesGroup.Controls.Add(Me.SOL1)
        Me.StagesGroup.Controls.Add(Me.A_SOL2)
        Me.StagesGroup.Controls.Add(Me.SOL2)
        Me.StagesGroup.Controls.Add(Me.A_PHS1)
        Me.StagesGroup.Controls.Add(Me.PHS1)
        Me.StagesGroup.Controls.Add(Me.A_PHS2)
        Me.StagesGroup.Controls.Add(Me.PHS2)
        Me.StagesGroup.Controls.Add(Me.A_SYSTEM_L)
        Me.StagesGroup.Controls.Add(Me.SYSTEM_L)
        Me.StagesGroup.Controls.Add(Me.A_ICR)
        Me.StagesGroup.Controls.Add(Me.ICR)
        Me.StagesGroup.Controls.Add(Me.ICRSamplingButton)
        Me.StagesGroup.Controls.Add(Me.A_SH)
        Me.StagesGroup.Controls.Add(Me.SH)
        Me.StagesGroup.Location = New System.Drawing.Point(6, 6)
        Me.StagesGroup.Name = "StagesGroup"
        Me.StagesGroup.Size = New System.Drawing.Size(236, 332)
        Me.StagesGroup.TabIndex = 0
        Me.StagesGroup.Text = "Compressors and Valves"
        Me.A_Stage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Stage1.Checked = True
        Me.A_Stage1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Stage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Stage1.Tag = "STAGE1_ON"
        Me.A_Stage1.Enabled = False
        Me.A_Stage1.Location = New System.Drawing.Point(8, 20)
        Me.A_Stage1.Name = "A_Stage1"
        Me.A_Stage1.Size = New System.Drawing.Size(56, 24)
        Me.A_Stage1.TabIndex = 1
        Me.A_Stage1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Stage1.Text = "Auto"
        Me.Stage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Stage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stage1.Enabled = False
        Me.Stage1.Location = New System.Drawing.Point(68, 20)
        Me.Stage1.Name = "Stage1"
        Me.Stage1.Size = New System.Drawing.Size(160, 24)
        Me.Stage1.TabIndex = 2
        Me.Stage1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage1.Text = "Stage 1 Compressor"
        Me.A_Stage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Stage2.Checked = True
        Me.A_Stage2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_Stage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Stage2.Tag = "STAGE2_ON"
        Me.A_Stage2.Enabled = False
        Me.A_Stage2.Location = New System.Drawing.Point(8, 48)
        Me.A_Stage2.Name = "A_Stage2"
        Me.A_Stage2.Size = New System.Drawing.Size(56, 24)
        Me.A_Stage2.TabIndex = 3
        Me.A_Stage2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Stage2.Text = "Auto"
        Me.Stage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.Stage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stage2.Enabled = False
        Me.Stage2.Location = New System.Drawing.Point(68, 48)
        Me.Stage2.Name = "Stage2"
        Me.Stage2.Size = New System.Drawing.Size(160, 24)
        Me.Stage2.TabIndex = 4
        Me.Stage2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage2.Text = "Stage 2 Compressor"
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.Checked = True
        Me.A_RV1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV1.Tag = "RV_1"
        Me.A_RV1.Enabled = False
        Me.A_RV1.Location = New System.Drawing.Point(8, 76)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(56, 24)
        Me.A_RV1.TabIndex = 5
        Me.A_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV1.Text = "Auto"
        Me.RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RV1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RV1.Enabled = False
        Me.RV1.Location = New System.Drawing.Point(68, 76)
        Me.RV1.Name = "RV1"
        Me.RV1.Size = New System.Drawing.Size(160, 24)
        Me.RV1.TabIndex = 6
        Me.RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RV1.Text = "RV 1"
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.Checked = True
        Me.A_RV2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV2.Tag = "RV_2"
        Me.A_RV2.Enabled = False
        Me.A_RV2.Location = New System.Drawing.Point(8, 104)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(56, 24)
        Me.A_RV2.TabIndex = 7
        Me.A_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV2.Text = "Auto"
        Me.RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RV2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RV2.Enabled = False
        Me.RV2.Location = New System.Drawing.Point(68, 104)
        Me.RV2.Name = "RV2"
        Me.RV2.Size = New System.Drawing.Size(160, 24)
        Me.RV2.TabIndex = 8
        Me.RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RV2.Text = "RV 2"
        Me.A_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL1.Checked = True
        Me.A_SOL1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL1.Tag = "SOL_1"
        Me.A_SOL1.Enabled = False
        Me.A_SOL1.Location = New System.Drawing.Point(8, 132)
        Me.A_SOL1.Name = "A_SOL1"
        Me.A_SOL1.Size = New System.Drawing.Size(56, 24)
        Me.A_SOL1.TabIndex = 9
        Me.A_SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL1.Text = "Auto"
        Me.SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SOL1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SOL1.Enabled = False
        Me.SOL1.Location = New System.Drawing.Point(68, 132)
        Me.SOL1.Name = "SOL1"
        Me.SOL1.Size = New System.Drawing.Size(160, 24)
        Me.SOL1.TabIndex = 10
        Me.SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SOL1.Text = "SOL 1"
        Me.A_SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL2.Checked = True
        Me.A_SOL2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL2.Tag = "SOL_2"
        Me.A_SOL2.Enabled = False
        Me.A_SOL2.Location = New System.Drawing.Point(8, 160)
        Me.A_SOL2.Name = "A_SOL2"
        Me.A_SOL2.Size = New System.Drawing.Size(56, 24)
        Me.A_SOL2.TabIndex = 11
        Me.A_SOL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL2.Text = "Auto"
        Me.SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SOL2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SOL2.Enabled = False
        Me.SOL2.Location = New System.Drawing.Point(68, 160)
        Me.SOL2.Name = "SOL2"
        Me.SOL2.Size = New System.Drawing.Size(160, 24)
        Me.SOL2.TabIndex = 12
        Me.SOL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SOL2.Text = "SOL 2"
        Me.A_PHS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PHS1.Checked = True
        Me.A_PHS1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PHS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PHS1.Tag = "PHS1"
        Me.A_PHS1.Enabled = False
        Me.A_PHS1.Location = New System.Drawing.Point(8, 188)
        Me.A_PHS1.Name = "A_PHS1"
        Me.A_PHS1.Size = New System.Drawing.Size(56, 24)
        Me.A_PHS1.TabIndex = 13
        Me.A_PHS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PHS1.Text = "Auto"
        Me.PHS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PHS1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.PHS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PHS1.Enabled = False
        Me.PHS1.Location = New System.Drawing.Point(68, 188)
        Me.PHS1.Name = "PHS1"
        Me.PHS1.Size = New System.Drawing.Size(160, 24)
        Me.PHS1.TabIndex = 14
        Me.PHS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PHS1.Text = "PHS 1"
        Me.A_PHS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PHS2.Checked = True
        Me.A_PHS2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PHS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PHS2.Tag = "PHS2"
        Me.A_PHS2.Enabled = False
        Me.A_PHS2.Location = New System.Drawing.Point(8, 216)
        Me.A_PHS2.Name = "A_PHS2"
        Me.A_PHS2.Size = New System.Drawing.Size(56, 24)
        Me.A_PHS2.TabIndex = 15
        Me.A_PHS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PHS2.Text = "Auto"
        Me.PHS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.PHS2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.PHS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PHS2.Enabled = False
        Me.PHS2.Location = New System.Drawing.Point(68, 216)
        Me.PHS2.Name = "PHS2"
        Me.PHS2.Size = New System.Drawing.Size(160, 24)
        Me.PHS2.TabIndex = 16
        Me.PHS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PHS2.Text = "PHS 2"
        Me.A_SYSTEM_L.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SYSTEM_L.Checked = True
        Me.A_SYSTEM_L.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SYSTEM_L.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SYSTEM_L.Tag = "SYSTEM_L"
        Me.A_SYSTEM_L.Enabled = False
        Me.A_SYSTEM_L.Location = New System.Drawing.Point(8, 244)
        Me.A_SYSTEM_L.Name = "A_SYSTEM_L"
        Me.A_SYSTEM_L.Size = New System.Drawing.Size(56, 24)
        Me.A_SYSTEM_L.TabIndex = 17
        Me.A_SYSTEM_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SYSTEM_L.Text = "Auto"
        Me.SYSTEM_L.Appearance = System.Windows.Forms.Appearance.Button
        Me.SYSTEM_L.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.SYSTEM_L.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SYSTEM_L.Enabled = False
        Me.SYSTEM_L.Location = New System.Drawing.Point(68, 244)
        Me.SYSTEM_L.Name = "SYSTEM_L"
        Me.SYSTEM_L.Size = New System.Drawing.Size(160, 24)
        Me.SYSTEM_L.TabIndex = 18
        Me.SYSTEM_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SYSTEM_L.Text = "L"
        Me.A_ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ICR.Checked = True
        Me.A_ICR.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ICR.Tag = "ICR"
        Me.A_ICR.Enabled = False
        Me.A_ICR.Location = New System.Drawing.Point(8, 272)
        Me.A_ICR.Name = "A_ICR"
        Me.A_ICR.Size = New System.Drawing.Size(56, 24)
        Me.A_ICR.TabIndex = 19
        Me.A_ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ICR.Text = "Auto"
        Me.ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.ICR.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ICR.Enabled = False
        Me.ICR.Location = New System.Drawing.Point(68, 272)
        Me.ICR.Name = "ICR"
        Me.ICR.Size = New System.Drawing.Size(96, 24)
        Me.ICR.TabIndex = 20
        Me.ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ICR.Text = "ICR"
        Me.ICRSamplingButton.Location = New System.Drawing.Point(168, 272)
        Me.ICRSamplingButton.Name = "ICRSamplingButton"
        Me.ICRSamplingButton.Size = New System.Drawing.Size(60, 24)
        Me.ICRSamplingButton.TabIndex = 20
        Me.ICRSamplingButton.Text = "Sampling"
        Me.A_SH.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SH.Checked = True
        Me.A_SH.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SH.Tag = "SH"
        Me.A_SH.Enabled = False
        Me.A_SH.Location = New System.Drawing.Point(8, 300)
        Me.A_SH.Name = "A_SH"
        Me.A_SH.Size = New System.Drawing.Size(56, 24)
        Me.A_SH.TabIndex = 21
        Me.A_SH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SH.Text = "Auto"
        Me.SH.Appearance = System.Windows.Forms.Appearance.Button
        Me.SH.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.SH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SH.Enabled = False
        Me.SH.Location = New System.Drawing.Point(68, 300)
        Me.SH.Name = "SH"
        Me.SH.Size = New System.Drawing.Size(160, 24)
        Me.SH.TabIndex = 22
        Me.SH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SH.Text = "SH"
        Me.OutputsGroup.Controls.Add(Me.A_DO0)
        Me.OutputsGroup.Controls.Add(Me.DO0)
        Me.OutputsGroup.Controls.Add(Me.A_DO1)
        Me.OutputsGroup.Controls.Add(Me.DO1)
        Me.OutputsGroup.Controls.Add(Me.A_DO2)
        Me.OutputsGroup.Controls.Add(Me.DO2)
        Me.OutputsGroup.Controls.Add(Me.A_DO3)
        Me.OutputsGroup.Controls.Add(Me.DO3)
        Me.OutputsGroup.Controls.Add(Me.A_L1)
        Me.OutputsGroup.Controls.Add(Me.L1)
        Me.OutputsGroup.Controls.Add(Me.A_L2)
        Me.OutputsGroup.Controls.Add(Me.L2)
        Me.OutputsGroup.Controls.Add(Me.A_L3)
        Me.OutputsGroup.Controls.Add(Me.L3)
        Me.OutputsGroup.Controls.Add(Me.A_L4)
        Me.OutputsGroup.Controls.Add(Me.L4)
        Me.OutputsGroup.Controls.Add(Me.A_L5)
        Me.OutputsGroup.Controls.Add(Me.L5)
        Me.OutputsGroup.Controls.Add(Me.A_L6)
        Me.OutputsGroup.Controls.Add(Me.L6)
        Me.OutputsGroup.Location = New System.Drawing.Point(248, 6)
        Me.OutputsGroup.Name = "OutputsGroup"
        Me.OutputsGroup.Size = New System.Drawing.Size(236, 304)
        Me.OutputsGroup.TabIndex = 23
        Me.OutputsGroup.Text = "Outputs"
        Me.A_DO0.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO0.Checked = True
        Me.A_DO0.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DO0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO0.Tag = "DO_0"
        Me.A_DO0.Enabled = False
        Me.A_DO0.Location = New System.Drawing.Point(8, 20)
        Me.A_DO0.Name = "A_DO0"
        Me.A_DO0.Size = New System.Drawing.Size(56, 24)
        Me.A_DO0.TabIndex = 24
        Me.A_DO0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO0.Text = "Auto"
        Me.DO0.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO0.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DO0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DO0.Enabled = False
        Me.DO0.Location = New System.Drawing.Point(68, 20)
        Me.DO0.Name = "DO0"
        Me.DO0.Size = New System.Drawing.Size(160, 24)
        Me.DO0.TabIndex = 25
        Me.DO0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO0.Text = "DO 0"
        Me.A_DO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO1.Checked = True
        Me.A_DO1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DO1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO1.Tag = "DO_1"
        Me.A_DO1.Enabled = False
        Me.A_DO1.Location = New System.Drawing.Point(8, 48)
        Me.A_DO1.Name = "A_DO1"
        Me.A_DO1.Size = New System.Drawing.Size(56, 24)
        Me.A_DO1.TabIndex = 26
        Me.A_DO1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO1.Text = "Auto"
        Me.DO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DO1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DO1.Enabled = False
        Me.DO1.Location = New System.Drawing.Point(68, 48)
        Me.DO1.Name = "DO1"
        Me.DO1.Size = New System.Drawing.Size(160, 24)
        Me.DO1.TabIndex = 27
        Me.DO1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO1.Text = "DO 1"
        Me.A_DO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO2.Checked = True
        Me.A_DO2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DO2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO2.Tag = "DO_2"
        Me.A_DO2.Enabled = False
        Me.A_DO2.Location = New System.Drawing.Point(8, 76)
        Me.A_DO2.Name = "A_DO2"
        Me.A_DO2.Size = New System.Drawing.Size(56, 24)
        Me.A_DO2.TabIndex = 28
        Me.A_DO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO2.Text = "Auto"
        Me.DO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DO2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DO2.Enabled = False
        Me.DO2.Location = New System.Drawing.Point(68, 76)
        Me.DO2.Name = "DO2"
        Me.DO2.Size = New System.Drawing.Size(160, 24)
        Me.DO2.TabIndex = 29
        Me.DO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO2.Text = "DO 2"
        Me.A_DO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO3.Checked = True
        Me.A_DO3.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_DO3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO3.Tag = "DO_3"
        Me.A_DO3.Enabled = False
        Me.A_DO3.Location = New System.Drawing.Point(8, 104)
        Me.A_DO3.Name = "A_DO3"
        Me.A_DO3.Size = New System.Drawing.Size(56, 24)
        Me.A_DO3.TabIndex = 30
        Me.A_DO3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO3.Text = "Auto"
        Me.DO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO3.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.DO3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DO3.Enabled = False
        Me.DO3.Location = New System.Drawing.Point(68, 104)
        Me.DO3.Name = "DO3"
        Me.DO3.Size = New System.Drawing.Size(160, 24)
        Me.DO3.TabIndex = 31
        Me.DO3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO3.Text = "DO 3"
        Me.A_L1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L1.Checked = True
        Me.A_L1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L1.Tag = "L1"
        Me.A_L1.Enabled = False
        Me.A_L1.Location = New System.Drawing.Point(8, 132)
        Me.A_L1.Name = "A_L1"
        Me.A_L1.Size = New System.Drawing.Size(56, 24)
        Me.A_L1.TabIndex = 32
        Me.A_L1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L1.Text = "Auto"
        Me.L1.Appearance = System.Windows.Forms.Appearance.Button
        Me.L1.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L1.Enabled = False
        Me.L1.Location = New System.Drawing.Point(68, 132)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(160, 24)
        Me.L1.TabIndex = 33
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L1.Text = "L1"
        Me.A_L2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L2.Checked = True
        Me.A_L2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L2.Tag = "L2"
        Me.A_L2.Enabled = False
        Me.A_L2.Location = New System.Drawing.Point(8, 160)
        Me.A_L2.Name = "A_L2"
        Me.A_L2.Size = New System.Drawing.Size(56, 24)
        Me.A_L2.TabIndex = 34
        Me.A_L2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L2.Text = "Auto"
        Me.L2.Appearance = System.Windows.Forms.Appearance.Button
        Me.L2.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L2.Enabled = False
        Me.L2.Location = New System.Drawing.Point(68, 160)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(160, 24)
        Me.L2.TabIndex = 35
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L2.Text = "L2"
        Me.A_L3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L3.Checked = True
        Me.A_L3.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L3.Tag = "L3"
        Me.A_L3.Enabled = False
        Me.A_L3.Location = New System.Drawing.Point(8, 188)
        Me.A_L3.Name = "A_L3"
        Me.A_L3.Size = New System.Drawing.Size(56, 24)
        Me.A_L3.TabIndex = 36
        Me.A_L3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L3.Text = "Auto"
        Me.L3.Appearance = System.Windows.Forms.Appearance.Button
        Me.L3.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L3.Enabled = False
        Me.L3.Location = New System.Drawing.Point(68, 188)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(160, 24)
        Me.L3.TabIndex = 37
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L3.Text = "L3"
        Me.A_L4.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L4.Checked = True
        Me.A_L4.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L4.Tag = "L4"
        Me.A_L4.Enabled = False
        Me.A_L4.Location = New System.Drawing.Point(8, 216)
        Me.A_L4.Name = "A_L4"
        Me.A_L4.Size = New System.Drawing.Size(56, 24)
        Me.A_L4.TabIndex = 38
        Me.A_L4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L4.Text = "Auto"
        Me.L4.Appearance = System.Windows.Forms.Appearance.Button
        Me.L4.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L4.Enabled = False
        Me.L4.Location = New System.Drawing.Point(68, 216)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(160, 24)
        Me.L4.TabIndex = 39
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L4.Text = "L4"
        Me.A_L5.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L5.Checked = True
        Me.A_L5.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L5.Tag = "L5"
        Me.A_L5.Enabled = False
        Me.A_L5.Location = New System.Drawing.Point(8, 244)
        Me.A_L5.Name = "A_L5"
        Me.A_L5.Size = New System.Drawing.Size(56, 24)
        Me.A_L5.TabIndex = 40
        Me.A_L5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L5.Text = "Auto"
        Me.L5.Appearance = System.Windows.Forms.Appearance.Button
        Me.L5.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L5.Enabled = False
        Me.L5.Location = New System.Drawing.Point(68, 244)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(160, 24)
        Me.L5.TabIndex = 41
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L5.Text = "L5"
        Me.A_L6.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L6.Checked = True
        Me.A_L6.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_L6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L6.Tag = "L6"
        Me.A_L6.Enabled = False
        Me.A_L6.Location = New System.Drawing.Point(8, 272)
        Me.A_L6.Name = "A_L6"
        Me.A_L6.Size = New System.Drawing.Size(56, 24)
        Me.A_L6.TabIndex = 42
        Me.A_L6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L6.Text = "Auto"
        Me.L6.Appearance = System.Windows.Forms.Appearance.Button
        Me.L6.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.L6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6.Enabled = False
        Me.L6.Location = New System.Drawing.Point(68, 272)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(160, 24)
        Me.L6.TabIndex = 43
        Me.L6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L6.Text = "L6"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 346)
        Me.Controls.Add(Me.StagesGroup)
        Me.Controls.Add(Me.OutputsGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmDigitalOutputs"
        Me.Text = "Digital Outputs"
        Me.StagesGroup.ResumeLayout(False)
        Me.StagesGroup.PerformLayout()
        Me.OutputsGroup.ResumeLayout(False)
        Me.OutputsGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StagesGroup As GroupBox
    Friend WithEvents A_Stage1 As CheckBox
    Friend WithEvents Stage1 As CheckBox
    Friend WithEvents A_Stage2 As CheckBox
    Friend WithEvents Stage2 As CheckBox
    Friend WithEvents A_RV1 As CheckBox
    Friend WithEvents RV1 As CheckBox
    Friend WithEvents A_RV2 As CheckBox
    Friend WithEvents RV2 As CheckBox
    Friend WithEvents A_SOL1 As CheckBox
    Friend WithEvents SOL1 As CheckBox
    Friend WithEvents A_SOL2 As CheckBox
    Friend WithEvents SOL2 As CheckBox
    Friend WithEvents A_PHS1 As CheckBox
    Friend WithEvents PHS1 As CheckBox
    Friend WithEvents A_PHS2 As CheckBox
    Friend WithEvents PHS2 As CheckBox
    Friend WithEvents A_SYSTEM_L As CheckBox
    Friend WithEvents SYSTEM_L As CheckBox
    Friend WithEvents A_ICR As CheckBox
    Friend WithEvents ICR As CheckBox
    Friend WithEvents ICRSamplingButton As Button
    Friend WithEvents A_SH As CheckBox
    Friend WithEvents SH As CheckBox
    Friend WithEvents OutputsGroup As GroupBox
    Friend WithEvents A_DO0 As CheckBox
    Friend WithEvents DO0 As CheckBox
    Friend WithEvents A_DO1 As CheckBox
    Friend WithEvents DO1 As CheckBox
    Friend WithEvents A_DO2 As CheckBox
    Friend WithEvents DO2 As CheckBox
    Friend WithEvents A_DO3 As CheckBox
    Friend WithEvents DO3 As CheckBox
    Friend WithEvents A_L1 As CheckBox
    Friend WithEvents L1 As CheckBox
    Friend WithEvents A_L2 As CheckBox
    Friend WithEvents L2 As CheckBox
    Friend WithEvents A_L3 As CheckBox
    Friend WithEvents L3 As CheckBox
    Friend WithEvents A_L4 As CheckBox
    Friend WithEvents L4 As CheckBox
    Friend WithEvents A_L5 As CheckBox
    Friend WithEvents L5 As CheckBox
    Friend WithEvents A_L6 As CheckBox
    Friend WithEvents L6 As CheckBox
End Class
