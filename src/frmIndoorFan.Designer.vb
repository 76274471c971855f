<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmIndoorFan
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A_FAN = New System.Windows.Forms.CheckBox()
        Me.FanSpeed = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FanState = New System.Windows.Forms.Label()
        Me.A_SYSTEM_AR = New System.Windows.Forms.CheckBox()
        Me.AR = New System.Windows.Forms.CheckBox()
        Me.SpeedTableGroup = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FHS_MAX = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FHS_G = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FHS_Y1_HEAT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FHS_Y2_HEAT = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FHS_W2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FHS_Y1_COOL = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FHS_Y2_COOL = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FHS_AR_ADJUST = New System.Windows.Forms.TextBox()
        Me.SpeedTableGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fan Speed"
        Me.A_FAN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_FAN.Checked = True
        Me.A_FAN.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_FAN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_FAN.Tag = "PWM2"
        Me.A_FAN.Enabled = False
        Me.A_FAN.Location = New System.Drawing.Point(110, 10)
        Me.A_FAN.Name = "A_FAN"
        Me.A_FAN.Size = New System.Drawing.Size(56, 24)
        Me.A_FAN.TabIndex = 1
        Me.A_FAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_FAN.Text = "Auto"
        Me.FanSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FanSpeed.Location = New System.Drawing.Point(170, 12)
        Me.FanSpeed.Name = "FanSpeed"
        Me.FanSpeed.Size = New System.Drawing.Size(60, 20)
        Me.FanSpeed.TabIndex = 2
        Me.FanSpeed.Text = "0"
        Me.Label2.Location = New System.Drawing.Point(232, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "%"
        Me.Label3.Location = New System.Drawing.Point(8, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Fan State"
        Me.FanState.BackColor = System.Drawing.Color.White
        Me.FanState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FanState.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FanState.Location = New System.Drawing.Point(170, 40)
        Me.FanState.Name = "FanState"
        Me.FanState.Size = New System.Drawing.Size(60, 22)
        Me.FanState.TabIndex = 5
        Me.FanState.Text = "OFF"
        Me.A_SYSTEM_AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SYSTEM_AR.Checked = True
        Me.A_SYSTEM_AR.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_SYSTEM_AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SYSTEM_AR.Tag = "SYSTEM_AR"
        Me.A_SYSTEM_AR.Enabled = False
        Me.A_SYSTEM_AR.Location = New System.Drawing.Point(110, 70)
        Me.A_SYSTEM_AR.Name = "A_SYSTEM_AR"
        Me.A_SYSTEM_AR.Size = New System.Drawing.Size(56, 24)
        Me.A_SYSTEM_AR.TabIndex = 6
        Me.A_SYSTEM_AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SYSTEM_AR.Text = "Auto"
        Me.AR.Appearance = System.Windows.Forms.Appearance.Button
        Me.AR.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.AR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AR.Enabled = False
        Me.AR.Location = New System.Drawing.Point(170, 70)
        Me.AR.Name = "AR"
        Me.AR.Size = New System.Drawing.Size(120, 24)
        Me.AR.TabIndex = 7
        Me.AR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AR.Text = "AR"
        Me.SpeedTableGroup.Controls.Add(Me.Label4)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_MAX)
        Me.SpeedTableGroup.Controls.Add(Me.Label5)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_G)
        Me.SpeedTableGroup.Controls.Add(Me.Label6)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_Y1_HEAT)
        Me.SpeedTableGroup.Controls.Add(Me.Label7)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_Y2_HEAT)
        Me.SpeedTableGroup.Controls.Add(Me.Label8)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_W2)
        Me.SpeedTableGroup.Controls.Add(Me.Label9)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_Y1_COOL)
        Me.SpeedTableGroup.Controls.Add(Me.Label10)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_Y2_COOL)
        Me.SpeedTableGroup.Controls.Add(Me.Label11)
        Me.SpeedTableGroup.Controls.Add(Me.FHS_AR_ADJUST)
        Me.SpeedTableGroup.Location = New System.Drawing.Point(6, 104)
        Me.SpeedTableGroup.Name = "SpeedTableGroup"
        Me.SpeedTableGroup.Size = New System.Drawing.Size(288, 234)
        Me.SpeedTableGroup.TabIndex = 8
        Me.SpeedTableGroup.Text = "Fan Speed Table"
        Me.Label4.Location = New System.Drawing.Point(8, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Maximum"
        Me.FHS_MAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_MAX.Tag = "73"
        Me.FHS_MAX.Location = New System.Drawing.Point(164, 20)
        Me.FHS_MAX.Name = "FHS_MAX"
        Me.FHS_MAX.Size = New System.Drawing.Size(60, 20)
        Me.FHS_MAX.TabIndex = 10
        Me.FHS_MAX.Text = "0"
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "G (Fan Only)"
        Me.FHS_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_G.Tag = "74"
        Me.FHS_G.Location = New System.Drawing.Point(164, 46)
        Me.FHS_G.Name = "FHS_G"
        Me.FHS_G.Size = New System.Drawing.Size(60, 20)
        Me.FHS_G.TabIndex = 12
        Me.FHS_G.Text = "0"
        Me.Label6.Location = New System.Drawing.Point(8, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Y1 Heat"
        Me.FHS_Y1_HEAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_Y1_HEAT.Tag = "75"
        Me.FHS_Y1_HEAT.Location = New System.Drawing.Point(164, 72)
        Me.FHS_Y1_HEAT.Name = "FHS_Y1_HEAT"
        Me.FHS_Y1_HEAT.Size = New System.Drawing.Size(60, 20)
        Me.FHS_Y1_HEAT.TabIndex = 14
        Me.FHS_Y1_HEAT.Text = "0"
        Me.Label7.Location = New System.Drawing.Point(8, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Y2 Heat"
        Me.FHS_Y2_HEAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_Y2_HEAT.Tag = "76"
        Me.FHS_Y2_HEAT.Location = New System.Drawing.Point(164, 98)
        Me.FHS_Y2_HEAT.Name = "FHS_Y2_HEAT"
        Me.FHS_Y2_HEAT.Size = New System.Drawing.Size(60, 20)
        Me.FHS_Y2_HEAT.TabIndex = 16
        Me.FHS_Y2_HEAT.Text = "0"
        Me.Label8.Location = New System.Drawing.Point(8, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "W2"
        Me.FHS_W2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_W2.Tag = "77"
        Me.FHS_W2.Location = New System.Drawing.Point(164, 124)
        Me.FHS_W2.Name = "FHS_W2"
        Me.FHS_W2.Size = New System.Drawing.Size(60, 20)
        Me.FHS_W2.TabIndex = 18
        Me.FHS_W2.Text = "0"
        Me.Label9.Location = New System.Drawing.Point(8, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Y1 Cool"
        Me.FHS_Y1_COOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_Y1_COOL.Tag = "78"
        Me.FHS_Y1_COOL.Location = New System.Drawing.Point(164, 150)
        Me.FHS_Y1_COOL.Name = "FHS_Y1_COOL"
        Me.FHS_Y1_COOL.Size = New System.Drawing.Size(60, 20)
        Me.FHS_Y1_COOL.TabIndex = 20
        Me.FHS_Y1_COOL.Text = "0"
        Me.Label10.Location = New System.Drawing.Point(8, 178)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 20)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Y2 Cool"
        Me.FHS_Y2_COOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_Y2_COOL.Tag = "79"
        Me.FHS_Y2_COOL.Location = New System.Drawing.Point(164, 176)
        Me.FHS_Y2_COOL.Name = "FHS_Y2_COOL"
        Me.FHS_Y2_COOL.Size = New System.Drawing.Size(60, 20)
        Me.FHS_Y2_COOL.TabIndex = 22
        Me.FHS_Y2_COOL.Text = "0"
        Me.Label11.Location = New System.Drawing.Point(8, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "AR Adjust"
        Me.FHS_AR_ADJUST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHS_AR_ADJUST.Tag = "80"
        Me.FHS_AR_ADJUST.Location = New System.Drawing.Point(164, 202)
        Me.FHS_AR_ADJUST.Name = "FHS_AR_ADJUST"
        Me.FHS_AR_ADJUST.Size = New System.Drawing.Size(60, 20)
        Me.FHS_AR_ADJUST.TabIndex = 24
        Me.FHS_AR_ADJUST.Text = "0"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 348)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.A_FAN)
        Me.Controls.Add(Me.FanSpeed)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FanState)
        Me.Controls.Add(Me.A_SYSTEM_AR)
        Me.Controls.Add(Me.AR)
        Me.Controls.Add(Me.SpeedTableGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmIndoorFan"
        Me.Text = "Indoor Fan"
        Me.SpeedTableGroup.ResumeLayout(False)
        Me.SpeedTableGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents A_FAN As CheckBox
    Friend WithEvents FanSpeed As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents FanState As Label
    Friend WithEvents A_SYSTEM_AR As CheckBox
    Friend WithEvents AR As CheckBox
    Friend WithEvents SpeedTableGroup As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents FHS_MAX As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents FHS_G As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents FHS_Y1_HEAT As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents FHS_Y2_HEAT As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents FHS_W2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents FHS_Y1_COOL As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents FHS_Y2_COOL As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents FHS_AR_ADJUST As TextBox
End Class
