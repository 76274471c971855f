<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalogInputs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalogInputs))
        Me.AI_Group = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AI2_10K_SELbox = New System.Windows.Forms.ComboBox()
        Me.AI3_10K_SELbox = New System.Windows.Forms.ComboBox()
        Me.AI4_10K_SELbox = New System.Windows.Forms.ComboBox()
        Me.AI5_10K_SELbox = New System.Windows.Forms.ComboBox()
        Me.InstructionLabel = New System.Windows.Forms.Label()
        Me.AI0_Value = New System.Windows.Forms.Label()
        Me.AI5_Value = New System.Windows.Forms.Label()
        Me.AI4_Value = New System.Windows.Forms.Label()
        Me.AI3_Value = New System.Windows.Forms.Label()
        Me.AI2_Value = New System.Windows.Forms.Label()
        Me.AI1_Value = New System.Windows.Forms.Label()
        Me.AI5_Raw = New System.Windows.Forms.Label()
        Me.AI4_Raw = New System.Windows.Forms.Label()
        Me.AI3_Raw = New System.Windows.Forms.Label()
        Me.AI2_Raw = New System.Windows.Forms.Label()
        Me.AI1_Raw = New System.Windows.Forms.Label()
        Me.AI0_Raw = New System.Windows.Forms.Label()
        Me.AI5_Units = New System.Windows.Forms.ComboBox()
        Me.AI4_Units = New System.Windows.Forms.ComboBox()
        Me.AI3_Units = New System.Windows.Forms.ComboBox()
        Me.AI2_Units = New System.Windows.Forms.ComboBox()
        Me.AI1_Units = New System.Windows.Forms.ComboBox()
        Me.AI0_Units = New System.Windows.Forms.ComboBox()
        Me.AI_Edit = New System.Windows.Forms.CheckBox()
        Me.AI5_Name = New System.Windows.Forms.TextBox()
        Me.AI5_Offset = New System.Windows.Forms.TextBox()
        Me.AI4_Name = New System.Windows.Forms.TextBox()
        Me.AI4_Offset = New System.Windows.Forms.TextBox()
        Me.AI3_Name = New System.Windows.Forms.TextBox()
        Me.AI3_Offset = New System.Windows.Forms.TextBox()
        Me.AI2_Name = New System.Windows.Forms.TextBox()
        Me.AI2_Offset = New System.Windows.Forms.TextBox()
        Me.AI1_Name = New System.Windows.Forms.TextBox()
        Me.AI1_Offset = New System.Windows.Forms.TextBox()
        Me.AI5_Mult = New System.Windows.Forms.TextBox()
        Me.AI4_Mult = New System.Windows.Forms.TextBox()
        Me.AI3_Mult = New System.Windows.Forms.TextBox()
        Me.AI2_Mult = New System.Windows.Forms.TextBox()
        Me.AI1_Mult = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AI0_Name = New System.Windows.Forms.TextBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.AI0_Offset = New System.Windows.Forms.TextBox()
        Me.AI0_Mult = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AI_0 = New System.Windows.Forms.TextBox()
        Me.SkipUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AI_Group.SuspendLayout()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AI_Group
        '
        Me.AI_Group.Controls.Add(Me.Label1)
        Me.AI_Group.Controls.Add(Me.AI2_10K_SELbox)
        Me.AI_Group.Controls.Add(Me.AI3_10K_SELbox)
        Me.AI_Group.Controls.Add(Me.AI4_10K_SELbox)
        Me.AI_Group.Controls.Add(Me.AI5_10K_SELbox)
        Me.AI_Group.Controls.Add(Me.InstructionLabel)
        Me.AI_Group.Controls.Add(Me.AI0_Value)
        Me.AI_Group.Controls.Add(Me.AI5_Value)
        Me.AI_Group.Controls.Add(Me.AI4_Value)
        Me.AI_Group.Controls.Add(Me.AI3_Value)
        Me.AI_Group.Controls.Add(Me.AI2_Value)
        Me.AI_Group.Controls.Add(Me.AI1_Value)
        Me.AI_Group.Controls.Add(Me.AI5_Raw)
        Me.AI_Group.Controls.Add(Me.AI4_Raw)
        Me.AI_Group.Controls.Add(Me.AI3_Raw)
        Me.AI_Group.Controls.Add(Me.AI2_Raw)
        Me.AI_Group.Controls.Add(Me.AI1_Raw)
        Me.AI_Group.Controls.Add(Me.AI0_Raw)
        Me.AI_Group.Controls.Add(Me.AI5_Units)
        Me.AI_Group.Controls.Add(Me.AI4_Units)
        Me.AI_Group.Controls.Add(Me.AI3_Units)
        Me.AI_Group.Controls.Add(Me.AI2_Units)
        Me.AI_Group.Controls.Add(Me.AI1_Units)
        Me.AI_Group.Controls.Add(Me.AI0_Units)
        Me.AI_Group.Controls.Add(Me.AI_Edit)
        Me.AI_Group.Controls.Add(Me.AI5_Name)
        Me.AI_Group.Controls.Add(Me.AI5_Offset)
        Me.AI_Group.Controls.Add(Me.AI4_Name)
        Me.AI_Group.Controls.Add(Me.AI4_Offset)
        Me.AI_Group.Controls.Add(Me.AI3_Name)
        Me.AI_Group.Controls.Add(Me.AI3_Offset)
        Me.AI_Group.Controls.Add(Me.AI2_Name)
        Me.AI_Group.Controls.Add(Me.AI2_Offset)
        Me.AI_Group.Controls.Add(Me.AI1_Name)
        Me.AI_Group.Controls.Add(Me.AI1_Offset)
        Me.AI_Group.Controls.Add(Me.AI5_Mult)
        Me.AI_Group.Controls.Add(Me.AI4_Mult)
        Me.AI_Group.Controls.Add(Me.AI3_Mult)
        Me.AI_Group.Controls.Add(Me.AI2_Mult)
        Me.AI_Group.Controls.Add(Me.AI1_Mult)
        Me.AI_Group.Controls.Add(Me.Label28)
        Me.AI_Group.Controls.Add(Me.AI0_Name)
        Me.AI_Group.Controls.Add(Me.BlueOff16)
        Me.AI_Group.Controls.Add(Me.BlueOn16)
        Me.AI_Group.Controls.Add(Me.AI0_Offset)
        Me.AI_Group.Controls.Add(Me.AI0_Mult)
        Me.AI_Group.Controls.Add(Me.Label27)
        Me.AI_Group.Controls.Add(Me.Label26)
        Me.AI_Group.Controls.Add(Me.Label25)
        Me.AI_Group.Controls.Add(Me.Label24)
        Me.AI_Group.Controls.Add(Me.Label23)
        Me.AI_Group.Controls.Add(Me.Label17)
        Me.AI_Group.Controls.Add(Me.Label15)
        Me.AI_Group.Controls.Add(Me.Label13)
        Me.AI_Group.Controls.Add(Me.Label10)
        Me.AI_Group.Controls.Add(Me.Label9)
        Me.AI_Group.Controls.Add(Me.Label8)
        Me.AI_Group.Controls.Add(Me.Label2)
        Me.AI_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_Group.Location = New System.Drawing.Point(6, 6)
        Me.AI_Group.Name = "AI_Group"
        Me.AI_Group.Size = New System.Drawing.Size(666, 238)
        Me.AI_Group.TabIndex = 83
        Me.AI_Group.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(579, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 48)
        Me.Label1.TabIndex = 417
        Me.Label1.Text = "10K NTC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thermistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AI2_10K_SELbox
        '
        Me.AI2_10K_SELbox.BackColor = System.Drawing.Color.LightBlue
        Me.AI2_10K_SELbox.FormattingEnabled = True
        Me.AI2_10K_SELbox.Items.AddRange(New Object() {"Type 3", "Type Z-D"})
        Me.AI2_10K_SELbox.Location = New System.Drawing.Point(585, 94)
        Me.AI2_10K_SELbox.Name = "AI2_10K_SELbox"
        Me.AI2_10K_SELbox.Size = New System.Drawing.Size(75, 23)
        Me.AI2_10K_SELbox.TabIndex = 416
        '
        'AI3_10K_SELbox
        '
        Me.AI3_10K_SELbox.BackColor = System.Drawing.Color.LightBlue
        Me.AI3_10K_SELbox.FormattingEnabled = True
        Me.AI3_10K_SELbox.Items.AddRange(New Object() {"Type 3", "Type Z-D"})
        Me.AI3_10K_SELbox.Location = New System.Drawing.Point(585, 123)
        Me.AI3_10K_SELbox.Name = "AI3_10K_SELbox"
        Me.AI3_10K_SELbox.Size = New System.Drawing.Size(75, 23)
        Me.AI3_10K_SELbox.TabIndex = 415
        '
        'AI4_10K_SELbox
        '
        Me.AI4_10K_SELbox.BackColor = System.Drawing.Color.LightBlue
        Me.AI4_10K_SELbox.FormattingEnabled = True
        Me.AI4_10K_SELbox.Items.AddRange(New Object() {"Type 3", "Type Z-D"})
        Me.AI4_10K_SELbox.Location = New System.Drawing.Point(584, 151)
        Me.AI4_10K_SELbox.Name = "AI4_10K_SELbox"
        Me.AI4_10K_SELbox.Size = New System.Drawing.Size(75, 23)
        Me.AI4_10K_SELbox.TabIndex = 414
        '
        'AI5_10K_SELbox
        '
        Me.AI5_10K_SELbox.BackColor = System.Drawing.Color.LightBlue
        Me.AI5_10K_SELbox.FormattingEnabled = True
        Me.AI5_10K_SELbox.Items.AddRange(New Object() {"Type 3", "Type Z-D"})
        Me.AI5_10K_SELbox.Location = New System.Drawing.Point(584, 178)
        Me.AI5_10K_SELbox.Name = "AI5_10K_SELbox"
        Me.AI5_10K_SELbox.Size = New System.Drawing.Size(75, 23)
        Me.AI5_10K_SELbox.TabIndex = 413
        '
        'InstructionLabel
        '
        Me.InstructionLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InstructionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstructionLabel.ForeColor = System.Drawing.Color.Red
        Me.InstructionLabel.Location = New System.Drawing.Point(328, 211)
        Me.InstructionLabel.Name = "InstructionLabel"
        Me.InstructionLabel.Size = New System.Drawing.Size(250, 16)
        Me.InstructionLabel.TabIndex = 412
        Me.InstructionLabel.Text = "Click on EDIT to make changes."
        Me.InstructionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI0_Value
        '
        Me.AI0_Value.BackColor = System.Drawing.Color.White
        Me.AI0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI0_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI0_Value.ForeColor = System.Drawing.Color.Black
        Me.AI0_Value.Location = New System.Drawing.Point(432, 39)
        Me.AI0_Value.Name = "AI0_Value"
        Me.AI0_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI0_Value.TabIndex = 411
        Me.AI0_Value.Text = "1.0"
        Me.AI0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI5_Value
        '
        Me.AI5_Value.BackColor = System.Drawing.Color.White
        Me.AI5_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5_Value.ForeColor = System.Drawing.Color.Black
        Me.AI5_Value.Location = New System.Drawing.Point(432, 179)
        Me.AI5_Value.Name = "AI5_Value"
        Me.AI5_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI5_Value.TabIndex = 410
        Me.AI5_Value.Text = "1.0"
        Me.AI5_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI4_Value
        '
        Me.AI4_Value.BackColor = System.Drawing.Color.White
        Me.AI4_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI4_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4_Value.ForeColor = System.Drawing.Color.Black
        Me.AI4_Value.Location = New System.Drawing.Point(432, 152)
        Me.AI4_Value.Name = "AI4_Value"
        Me.AI4_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI4_Value.TabIndex = 409
        Me.AI4_Value.Text = "1.0"
        Me.AI4_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI3_Value
        '
        Me.AI3_Value.BackColor = System.Drawing.Color.White
        Me.AI3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI3_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI3_Value.ForeColor = System.Drawing.Color.Black
        Me.AI3_Value.Location = New System.Drawing.Point(432, 123)
        Me.AI3_Value.Name = "AI3_Value"
        Me.AI3_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI3_Value.TabIndex = 408
        Me.AI3_Value.Text = "1.0"
        Me.AI3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI2_Value
        '
        Me.AI2_Value.BackColor = System.Drawing.Color.White
        Me.AI2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI2_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI2_Value.ForeColor = System.Drawing.Color.Black
        Me.AI2_Value.Location = New System.Drawing.Point(432, 94)
        Me.AI2_Value.Name = "AI2_Value"
        Me.AI2_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI2_Value.TabIndex = 407
        Me.AI2_Value.Text = "1.0"
        Me.AI2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI1_Value
        '
        Me.AI1_Value.BackColor = System.Drawing.Color.White
        Me.AI1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI1_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI1_Value.ForeColor = System.Drawing.Color.Black
        Me.AI1_Value.Location = New System.Drawing.Point(432, 66)
        Me.AI1_Value.Name = "AI1_Value"
        Me.AI1_Value.Size = New System.Drawing.Size(65, 22)
        Me.AI1_Value.TabIndex = 406
        Me.AI1_Value.Text = "1.0"
        Me.AI1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI5_Raw
        '
        Me.AI5_Raw.BackColor = System.Drawing.Color.White
        Me.AI5_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI5_Raw.Location = New System.Drawing.Point(221, 179)
        Me.AI5_Raw.Name = "AI5_Raw"
        Me.AI5_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI5_Raw.TabIndex = 405
        Me.AI5_Raw.Text = "1.0"
        Me.AI5_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI4_Raw
        '
        Me.AI4_Raw.BackColor = System.Drawing.Color.White
        Me.AI4_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI4_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI4_Raw.Location = New System.Drawing.Point(221, 151)
        Me.AI4_Raw.Name = "AI4_Raw"
        Me.AI4_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI4_Raw.TabIndex = 404
        Me.AI4_Raw.Text = "1.0"
        Me.AI4_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI3_Raw
        '
        Me.AI3_Raw.BackColor = System.Drawing.Color.White
        Me.AI3_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI3_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI3_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI3_Raw.Location = New System.Drawing.Point(221, 123)
        Me.AI3_Raw.Name = "AI3_Raw"
        Me.AI3_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI3_Raw.TabIndex = 403
        Me.AI3_Raw.Text = "1.0"
        Me.AI3_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI2_Raw
        '
        Me.AI2_Raw.BackColor = System.Drawing.Color.White
        Me.AI2_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI2_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI2_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI2_Raw.Location = New System.Drawing.Point(221, 95)
        Me.AI2_Raw.Name = "AI2_Raw"
        Me.AI2_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI2_Raw.TabIndex = 402
        Me.AI2_Raw.Text = "1.0"
        Me.AI2_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI1_Raw
        '
        Me.AI1_Raw.BackColor = System.Drawing.Color.White
        Me.AI1_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI1_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI1_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI1_Raw.Location = New System.Drawing.Point(221, 67)
        Me.AI1_Raw.Name = "AI1_Raw"
        Me.AI1_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI1_Raw.TabIndex = 401
        Me.AI1_Raw.Text = "1.0"
        Me.AI1_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI0_Raw
        '
        Me.AI0_Raw.BackColor = System.Drawing.Color.White
        Me.AI0_Raw.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI0_Raw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI0_Raw.ForeColor = System.Drawing.Color.Black
        Me.AI0_Raw.Location = New System.Drawing.Point(221, 39)
        Me.AI0_Raw.Name = "AI0_Raw"
        Me.AI0_Raw.Size = New System.Drawing.Size(65, 22)
        Me.AI0_Raw.TabIndex = 400
        Me.AI0_Raw.Text = "1.0"
        Me.AI0_Raw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI5_Units
        '
        Me.AI5_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI5_Units.FormattingEnabled = True
        Me.AI5_Units.Location = New System.Drawing.Point(504, 178)
        Me.AI5_Units.Name = "AI5_Units"
        Me.AI5_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI5_Units.TabIndex = 156
        '
        'AI4_Units
        '
        Me.AI4_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI4_Units.FormattingEnabled = True
        Me.AI4_Units.Location = New System.Drawing.Point(504, 151)
        Me.AI4_Units.Name = "AI4_Units"
        Me.AI4_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI4_Units.TabIndex = 155
        '
        'AI3_Units
        '
        Me.AI3_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI3_Units.FormattingEnabled = True
        Me.AI3_Units.Location = New System.Drawing.Point(504, 123)
        Me.AI3_Units.Name = "AI3_Units"
        Me.AI3_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI3_Units.TabIndex = 154
        '
        'AI2_Units
        '
        Me.AI2_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI2_Units.FormattingEnabled = True
        Me.AI2_Units.Location = New System.Drawing.Point(504, 94)
        Me.AI2_Units.Name = "AI2_Units"
        Me.AI2_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI2_Units.TabIndex = 153
        '
        'AI1_Units
        '
        Me.AI1_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI1_Units.FormattingEnabled = True
        Me.AI1_Units.Location = New System.Drawing.Point(504, 66)
        Me.AI1_Units.Name = "AI1_Units"
        Me.AI1_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI1_Units.TabIndex = 152
        '
        'AI0_Units
        '
        Me.AI0_Units.BackColor = System.Drawing.Color.LightBlue
        Me.AI0_Units.ForeColor = System.Drawing.SystemColors.MenuText
        Me.AI0_Units.FormattingEnabled = True
        Me.AI0_Units.Location = New System.Drawing.Point(504, 38)
        Me.AI0_Units.Name = "AI0_Units"
        Me.AI0_Units.Size = New System.Drawing.Size(73, 23)
        Me.AI0_Units.TabIndex = 151
        '
        'AI_Edit
        '
        Me.AI_Edit.Appearance = System.Windows.Forms.Appearance.Button
        Me.AI_Edit.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AI_Edit.Checked = True
        Me.AI_Edit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AI_Edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_Edit.Image = CType(resources.GetObject("AI_Edit.Image"), System.Drawing.Image)
        Me.AI_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AI_Edit.Location = New System.Drawing.Point(584, 205)
        Me.AI_Edit.Name = "AI_Edit"
        Me.AI_Edit.Size = New System.Drawing.Size(65, 26)
        Me.AI_Edit.TabIndex = 102
        Me.AI_Edit.Text = "EDIT"
        Me.AI_Edit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AI_Edit.UseVisualStyleBackColor = True
        '
        'AI5_Name
        '
        Me.AI5_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI5_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5_Name.Location = New System.Drawing.Point(44, 179)
        Me.AI5_Name.Name = "AI5_Name"
        Me.AI5_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI5_Name.TabIndex = 140
        Me.AI5_Name.Text = "AI5 Name"
        '
        'AI5_Offset
        '
        Me.AI5_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI5_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5_Offset.Location = New System.Drawing.Point(362, 179)
        Me.AI5_Offset.Name = "AI5_Offset"
        Me.AI5_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI5_Offset.TabIndex = 142
        Me.AI5_Offset.Text = "1.0"
        Me.AI5_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI4_Name
        '
        Me.AI4_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI4_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4_Name.Location = New System.Drawing.Point(44, 151)
        Me.AI4_Name.Name = "AI4_Name"
        Me.AI4_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI4_Name.TabIndex = 136
        Me.AI4_Name.Text = "AI4 Name"
        '
        'AI4_Offset
        '
        Me.AI4_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI4_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4_Offset.Location = New System.Drawing.Point(362, 151)
        Me.AI4_Offset.Name = "AI4_Offset"
        Me.AI4_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI4_Offset.TabIndex = 138
        Me.AI4_Offset.Text = "1.0"
        Me.AI4_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI3_Name
        '
        Me.AI3_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI3_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI3_Name.Location = New System.Drawing.Point(44, 123)
        Me.AI3_Name.Name = "AI3_Name"
        Me.AI3_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI3_Name.TabIndex = 132
        Me.AI3_Name.Text = "AI3 Name"
        '
        'AI3_Offset
        '
        Me.AI3_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI3_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI3_Offset.Location = New System.Drawing.Point(362, 123)
        Me.AI3_Offset.Name = "AI3_Offset"
        Me.AI3_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI3_Offset.TabIndex = 134
        Me.AI3_Offset.Text = "1.0"
        Me.AI3_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI2_Name
        '
        Me.AI2_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI2_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI2_Name.Location = New System.Drawing.Point(44, 95)
        Me.AI2_Name.Name = "AI2_Name"
        Me.AI2_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI2_Name.TabIndex = 128
        Me.AI2_Name.Text = "AI2 Name"
        '
        'AI2_Offset
        '
        Me.AI2_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI2_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI2_Offset.Location = New System.Drawing.Point(362, 95)
        Me.AI2_Offset.Name = "AI2_Offset"
        Me.AI2_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI2_Offset.TabIndex = 130
        Me.AI2_Offset.Text = "1.0"
        Me.AI2_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI1_Name
        '
        Me.AI1_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI1_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI1_Name.Location = New System.Drawing.Point(44, 67)
        Me.AI1_Name.Name = "AI1_Name"
        Me.AI1_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI1_Name.TabIndex = 124
        Me.AI1_Name.Text = "Stage 2 Current"
        '
        'AI1_Offset
        '
        Me.AI1_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI1_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI1_Offset.Location = New System.Drawing.Point(362, 67)
        Me.AI1_Offset.Name = "AI1_Offset"
        Me.AI1_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI1_Offset.TabIndex = 126
        Me.AI1_Offset.Text = "1.0"
        Me.AI1_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI5_Mult
        '
        Me.AI5_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI5_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5_Mult.Location = New System.Drawing.Point(292, 179)
        Me.AI5_Mult.Name = "AI5_Mult"
        Me.AI5_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI5_Mult.TabIndex = 141
        Me.AI5_Mult.Text = "1.0"
        Me.AI5_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI4_Mult
        '
        Me.AI4_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI4_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI4_Mult.Location = New System.Drawing.Point(292, 151)
        Me.AI4_Mult.Name = "AI4_Mult"
        Me.AI4_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI4_Mult.TabIndex = 137
        Me.AI4_Mult.Text = "1.0"
        Me.AI4_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI3_Mult
        '
        Me.AI3_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI3_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI3_Mult.Location = New System.Drawing.Point(292, 123)
        Me.AI3_Mult.Name = "AI3_Mult"
        Me.AI3_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI3_Mult.TabIndex = 133
        Me.AI3_Mult.Text = "1.0"
        Me.AI3_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI2_Mult
        '
        Me.AI2_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI2_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI2_Mult.Location = New System.Drawing.Point(292, 95)
        Me.AI2_Mult.Name = "AI2_Mult"
        Me.AI2_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI2_Mult.TabIndex = 129
        Me.AI2_Mult.Text = "1.0"
        Me.AI2_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI1_Mult
        '
        Me.AI1_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI1_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI1_Mult.Location = New System.Drawing.Point(292, 67)
        Me.AI1_Mult.Name = "AI1_Mult"
        Me.AI1_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI1_Mult.TabIndex = 125
        Me.AI1_Mult.Text = "1.0"
        Me.AI1_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 16)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Ch."
        '
        'AI0_Name
        '
        Me.AI0_Name.BackColor = System.Drawing.Color.LightBlue
        Me.AI0_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI0_Name.Location = New System.Drawing.Point(44, 39)
        Me.AI0_Name.Name = "AI0_Name"
        Me.AI0_Name.Size = New System.Drawing.Size(171, 22)
        Me.AI0_Name.TabIndex = 120
        Me.AI0_Name.Text = "Stage 1 Current"
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(167, 10)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 101
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(167, 10)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 102
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'AI0_Offset
        '
        Me.AI0_Offset.BackColor = System.Drawing.Color.LightBlue
        Me.AI0_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI0_Offset.Location = New System.Drawing.Point(362, 39)
        Me.AI0_Offset.Name = "AI0_Offset"
        Me.AI0_Offset.Size = New System.Drawing.Size(65, 22)
        Me.AI0_Offset.TabIndex = 122
        Me.AI0_Offset.Text = "1.0"
        Me.AI0_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AI0_Mult
        '
        Me.AI0_Mult.BackColor = System.Drawing.Color.LightBlue
        Me.AI0_Mult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI0_Mult.Location = New System.Drawing.Point(292, 39)
        Me.AI0_Mult.Name = "AI0_Mult"
        Me.AI0_Mult.Size = New System.Drawing.Size(65, 22)
        Me.AI0_Mult.TabIndex = 121
        Me.AI0_Mult.Tag = "0"
        Me.AI0_Mult.Text = "1.0"
        Me.AI0_Mult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(513, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 16)
        Me.Label27.TabIndex = 116
        Me.Label27.Text = "Units"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(442, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 16)
        Me.Label26.TabIndex = 115
        Me.Label26.Text = "Value"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(370, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "Offset"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(290, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 16)
        Me.Label24.TabIndex = 113
        Me.Label24.Text = "Multiplier"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(103, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Name"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 16)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "AI 5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 154)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 16)
        Me.Label15.TabIndex = 108
        Me.Label15.Text = "AI 4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 16)
        Me.Label13.TabIndex = 105
        Me.Label13.Text = "AI 3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 16)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "AI 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 16)
        Me.Label9.TabIndex = 98
        Me.Label9.Text = "AI 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 16)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "AI 0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "VDC"
        '
        'AI_0
        '
        Me.AI_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AI_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_0.Location = New System.Drawing.Point(221, 39)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(65, 22)
        Me.AI_0.TabIndex = 87
        Me.AI_0.Text = "99.9"
        Me.AI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SkipUpdateTimer
        '
        Me.SkipUpdateTimer.Interval = 10000
        '
        'frmAnalogInputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 250)
        Me.Controls.Add(Me.AI_Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAnalogInputs"
        Me.Text = "Analog Inputs"
        Me.AI_Group.ResumeLayout(False)
        Me.AI_Group.PerformLayout()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AI_Group As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BlueOn16 As PictureBox
    Friend WithEvents BlueOff16 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents AI0_Offset As TextBox
    Friend WithEvents AI0_Mult As TextBox
    Friend WithEvents AI0_Name As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents AI_0 As TextBox
    Friend WithEvents AI1_Mult As TextBox
    Friend WithEvents AI2_Mult As TextBox
    Friend WithEvents AI3_Mult As TextBox
    Friend WithEvents AI4_Mult As TextBox
    Friend WithEvents AI5_Mult As TextBox
    Friend WithEvents AI5_Name As TextBox
    Friend WithEvents AI5_Offset As TextBox
    Friend WithEvents AI4_Name As TextBox
    Friend WithEvents AI4_Offset As TextBox
    Friend WithEvents AI3_Name As TextBox
    Friend WithEvents AI3_Offset As TextBox
    Friend WithEvents AI2_Name As TextBox
    Friend WithEvents AI2_Offset As TextBox
    Friend WithEvents AI1_Name As TextBox
    Friend WithEvents AI1_Offset As TextBox
    Friend WithEvents AI_Edit As CheckBox
    Friend WithEvents AI0_Units As ComboBox
    Friend WithEvents AI5_Units As ComboBox
    Friend WithEvents AI4_Units As ComboBox
    Friend WithEvents AI3_Units As ComboBox
    Friend WithEvents AI2_Units As ComboBox
    Friend WithEvents AI1_Units As ComboBox
    Friend WithEvents SkipUpdateTimer As Timer
    Friend WithEvents AI0_Value As Label
    Friend WithEvents AI5_Value As Label
    Friend WithEvents AI4_Value As Label
    Friend WithEvents AI3_Value As Label
    Friend WithEvents AI2_Value As Label
    Friend WithEvents AI1_Value As Label
    Friend WithEvents AI5_Raw As Label
    Friend WithEvents AI4_Raw As Label
    Friend WithEvents AI3_Raw As Label
    Friend WithEvents AI2_Raw As Label
    Friend WithEvents AI1_Raw As Label
    Friend WithEvents AI0_Raw As Label
    Friend WithEvents InstructionLabel As Label
    Friend WithEvents AI5_10K_SELbox As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents AI2_10K_SELbox As ComboBox
    Friend WithEvents AI3_10K_SELbox As ComboBox
    Friend WithEvents AI4_10K_SELbox As ComboBox
End Class
