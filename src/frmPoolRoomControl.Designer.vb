<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPoolRoomControl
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
        Me.components = New System.ComponentModel.Container()
        Me.RoomGroup = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A_RoomTemp = New System.Windows.Forms.CheckBox()
        Me.RoomTemp = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.A_RoomRH = New System.Windows.Forms.CheckBox()
        Me.RoomRH = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RoomTempSetpoint = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RoomTempDelta = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RoomAuxSetpoint = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RoomAuxDelta = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RoomRHSetpoint = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RoomRHDelta = New System.Windows.Forms.TextBox()
        Me.ConfigureBAPISTAT4Button = New System.Windows.Forms.Button()
        Me.BAPISTAT4ConfigText = New System.Windows.Forms.Label()
        Me.BAPISTAT4ConfigTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RoomGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.RoomGroup.Controls.Add(Me.Label1)
        Me.RoomGroup.Controls.Add(Me.A_RoomTemp)
        Me.RoomGroup.Controls.Add(Me.RoomTemp)
        Me.RoomGroup.Controls.Add(Me.Label2)
        Me.RoomGroup.Controls.Add(Me.A_RoomRH)
        Me.RoomGroup.Controls.Add(Me.RoomRH)
        Me.RoomGroup.Controls.Add(Me.Label3)
        Me.RoomGroup.Controls.Add(Me.RoomTempSetpoint)
        Me.RoomGroup.Controls.Add(Me.Label4)
        Me.RoomGroup.Controls.Add(Me.RoomTempDelta)
        Me.RoomGroup.Controls.Add(Me.Label5)
        Me.RoomGroup.Controls.Add(Me.RoomAuxSetpoint)
        Me.RoomGroup.Controls.Add(Me.Label6)
        Me.RoomGroup.Controls.Add(Me.RoomAuxDelta)
        Me.RoomGroup.Controls.Add(Me.Label7)
        Me.RoomGroup.Controls.Add(Me.RoomRHSetpoint)
        Me.RoomGroup.Controls.Add(Me.Label8)
        Me.RoomGroup.Controls.Add(Me.RoomRHDelta)
        Me.RoomGroup.Location = New System.Drawing.Point(6, 6)
        Me.RoomGroup.Name = "RoomGroup"
        Me.RoomGroup.Size = New System.Drawing.Size(250, 244)
        Me.RoomGroup.TabIndex = 0
        Me.RoomGroup.Text = "Room"
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Temperature (°F)"
        Me.A_RoomTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RoomTemp.Checked = True
        Me.A_RoomTemp.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RoomTemp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RoomTemp.Tag = "ROOM_TEMP"
        Me.A_RoomTemp.Enabled = False
        Me.A_RoomTemp.Location = New System.Drawing.Point(120, 20)
        Me.A_RoomTemp.Name = "A_RoomTemp"
        Me.A_RoomTemp.Size = New System.Drawing.Size(56, 24)
        Me.A_RoomTemp.TabIndex = 2
        Me.A_RoomTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RoomTemp.Text = "Auto"
        Me.RoomTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomTemp.Location = New System.Drawing.Point(180, 22)
        Me.RoomTemp.Name = "RoomTemp"
        Me.RoomTemp.Size = New System.Drawing.Size(60, 20)
        Me.RoomTemp.TabIndex = 3
        Me.RoomTemp.Text = "0"
        Me.Label2.Location = New System.Drawing.Point(8, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Humidity (%RH)"
        Me.A_RoomRH.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RoomRH.Checked = True
        Me.A_RoomRH.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_RoomRH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RoomRH.Tag = "ROOM_RH"
        Me.A_RoomRH.Enabled = False
        Me.A_RoomRH.Location = New System.Drawing.Point(120, 50)
        Me.A_RoomRH.Name = "A_RoomRH"
        Me.A_RoomRH.Size = New System.Drawing.Size(56, 24)
        Me.A_RoomRH.TabIndex = 5
        Me.A_RoomRH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RoomRH.Text = "Auto"
        Me.RoomRH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomRH.Location = New System.Drawing.Point(180, 52)
        Me.RoomRH.Name = "RoomRH"
        Me.RoomRH.Size = New System.Drawing.Size(60, 20)
        Me.RoomRH.TabIndex = 6
        Me.RoomRH.Text = "0"
        Me.Label3.Location = New System.Drawing.Point(8, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Temp Setpoint (°F)"
        Me.RoomTempSetpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomTempSetpoint.Tag = "205"
        Me.RoomTempSetpoint.Location = New System.Drawing.Point(180, 82)
        Me.RoomTempSetpoint.Name = "RoomTempSetpoint"
        Me.RoomTempSetpoint.Size = New System.Drawing.Size(60, 20)
        Me.RoomTempSetpoint.TabIndex = 8
        Me.RoomTempSetpoint.Text = "0"
        Me.Label4.Location = New System.Drawing.Point(8, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Temp Delta"
        Me.RoomTempDelta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomTempDelta.Tag = "206"
        Me.RoomTempDelta.Location = New System.Drawing.Point(180, 108)
        Me.RoomTempDelta.Name = "RoomTempDelta"
        Me.RoomTempDelta.Size = New System.Drawing.Size(60, 20)
        Me.RoomTempDelta.TabIndex = 10
        Me.RoomTempDelta.Text = "0"
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Aux Setpoint (°F)"
        Me.RoomAuxSetpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomAuxSetpoint.Tag = "207"
        Me.RoomAuxSetpoint.Location = New System.Drawing.Point(180, 134)
        Me.RoomAuxSetpoint.Name = "RoomAuxSetpoint"
        Me.RoomAuxSetpoint.Size = New System.Drawing.Size(60, 20)
        Me.RoomAuxSetpoint.TabIndex = 12
        Me.RoomAuxSetpoint.Text = "0"
        Me.Label6.Location = New System.Drawing.Point(8, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Aux Delta"
        Me.RoomAuxDelta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomAuxDelta.Tag = "208"
        Me.RoomAuxDelta.Location = New System.Drawing.Point(180, 160)
        Me.RoomAuxDelta.Name = "RoomAuxDelta"
        Me.RoomAuxDelta.Size = New System.Drawing.Size(60, 20)
        Me.RoomAuxDelta.TabIndex = 14
        Me.RoomAuxDelta.Text = "0"
        Me.Label7.Location = New System.Drawing.Point(8, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "RH Setpoint (%)"
        Me.RoomRHSetpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomRHSetpoint.Tag = "209"
        Me.RoomRHSetpoint.Location = New System.Drawing.Point(180, 186)
        Me.RoomRHSetpoint.Name = "RoomRHSetpoint"
        Me.RoomRHSetpoint.Size = New System.Drawing.Size(60, 20)
        Me.RoomRHSetpoint.TabIndex = 16
        Me.RoomRHSetpoint.Text = "0"
        Me.Label8.Location = New System.Drawing.Point(8, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(165, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "RH Delta"
        Me.RoomRHDelta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RoomRHDelta.Tag = "210"
        Me.RoomRHDelta.Location = New System.Drawing.Point(180, 212)
        Me.RoomRHDelta.Name = "RoomRHDelta"
        Me.RoomRHDelta.Size = New System.Drawing.Size(60, 20)
        Me.RoomRHDelta.TabIndex = 18
        Me.RoomRHDelta.Text = "0"
        Me.ConfigureBAPISTAT4Button.Location = New System.Drawing.Point(6, 258)
        Me.ConfigureBAPISTAT4Button.Name = "ConfigureBAPISTAT4Button"
        Me.ConfigureBAPISTAT4Button.Size = New System.Drawing.Size(150, 26)
        Me.ConfigureBAPISTAT4Button.TabIndex = 19
        Me.ConfigureBAPISTAT4Button.Text = "Configure BAPISTAT4"
        Me.BAPISTAT4ConfigText.Location = New System.Drawing.Point(160, 262)
        Me.BAPISTAT4ConfigText.Name = "BAPISTAT4ConfigText"
        Me.BAPISTAT4ConfigText.Size = New System.Drawing.Size(96, 20)
        Me.BAPISTAT4ConfigText.TabIndex = 20
        Me.BAPISTAT4ConfigText.Text = "Ready"
        Me.BAPISTAT4ConfigTimer.Interval = 3000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 292)
        Me.Controls.Add(Me.RoomGroup)
        Me.Controls.Add(Me.ConfigureBAPISTAT4Button)
        Me.Controls.Add(Me.BAPISTAT4ConfigText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmPoolRoomControl"
        Me.Text = "Pool Room Control"
        Me.RoomGroup.ResumeLayout(False)
        Me.RoomGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RoomGroup As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents A_RoomTemp As CheckBox
    Friend WithEvents RoomTemp As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents A_RoomRH As CheckBox
    Friend WithEvents RoomRH As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RoomTempSetpoint As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents RoomTempDelta As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents RoomAuxSetpoint As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents RoomAuxDelta As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents RoomRHSetpoint As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RoomRHDelta As TextBox
    Friend WithEvents ConfigureBAPISTAT4Button As Button
    Friend WithEvents BAPISTAT4ConfigText As Label
    Friend WithEvents BAPISTAT4ConfigTimer As Timer
End Class
