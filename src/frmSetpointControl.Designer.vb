<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSetpointControl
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
        Me.SetpointsUnitsButton = New System.Windows.Forms.CheckBox()
        Me.HeatGroup = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A_HotTank = New System.Windows.Forms.CheckBox()
        Me.HotTank = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Y1A_SetHeat = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Y1A_DifHeat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Y2A_SetHeat = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Y2A_DifHeat = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Y3A_SetHeat = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Y3A_DifHeat = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Y3A_Delay = New System.Windows.Forms.TextBox()
        Me.CoolGroup = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.A_ColdTank = New System.Windows.Forms.CheckBox()
        Me.ColdTank = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Y1A_SetCool = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Y1A_DifCool = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Y2A_SetCool = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Y2A_DifCool = New System.Windows.Forms.TextBox()
        Me.HeatGroup.SuspendLayout()
        Me.CoolGroup.SuspendLayout()
        Me.SuspendLayout()
        Me.SetpointsUnitsButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.SetpointsUnitsButton.Checked = True
        Me.SetpointsUnitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SetpointsUnitsButton.Location = New System.Drawing.Point(8, 8)
        Me.SetpointsUnitsButton.Name = "SetpointsUnitsButton"
        Me.SetpointsUnitsButton.Size = New System.Drawing.Size(60, 26)
        Me.SetpointsUnitsButton.TabIndex = 0
        Me.SetpointsUnitsButton.Text = "°F"
        Me.HeatGroup.Controls.Add(Me.Label1)
        Me.HeatGroup.Controls.Add(Me.A_HotTank)
        Me.HeatGroup.Controls.Add(Me.HotTank)
        Me.HeatGroup.Controls.Add(Me.Label2)
        Me.HeatGroup.Controls.Add(Me.Y1A_SetHeat)
        Me.HeatGroup.Controls.Add(Me.Label3)
        Me.HeatGroup.Controls.Add(Me.Y1A_DifHeat)
        Me.HeatGroup.Controls.Add(Me.Label4)
        Me.HeatGroup.Controls.Add(Me.Y2A_SetHeat)
        Me.HeatGroup.Controls.Add(Me.Label5)
        Me.HeatGroup.Controls.Add(Me.Y2A_DifHeat)
        Me.HeatGroup.Controls.Add(Me.Label6)
        Me.HeatGroup.Controls.Add(Me.Y3A_SetHeat)
        Me.HeatGroup.Controls.Add(Me.Label7)
        Me.HeatGroup.Controls.Add(Me.Y3A_DifHeat)
        Me.HeatGroup.Controls.Add(Me.Label8)
        Me.HeatGroup.Controls.Add(Me.Y3A_Delay)
        Me.HeatGroup.Location = New System.Drawing.Point(6, 40)
        Me.HeatGroup.Name = "HeatGroup"
        Me.HeatGroup.Size = New System.Drawing.Size(236, 240)
        Me.HeatGroup.TabIndex = 1
        Me.HeatGroup.Text = "Heating"
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Hot Tank"
        Me.A_HotTank.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HotTank.Checked = True
        Me.A_HotTank.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_HotTank.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HotTank.Tag = "AI5"
        Me.A_HotTank.Enabled = False
        Me.A_HotTank.Location = New System.Drawing.Point(70, 20)
        Me.A_HotTank.Name = "A_HotTank"
        Me.A_HotTank.Size = New System.Drawing.Size(56, 24)
        Me.A_HotTank.TabIndex = 3
        Me.A_HotTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HotTank.Text = "Auto"
        Me.HotTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HotTank.Location = New System.Drawing.Point(135, 22)
        Me.HotTank.Name = "HotTank"
        Me.HotTank.Size = New System.Drawing.Size(60, 20)
        Me.HotTank.TabIndex = 4
        Me.HotTank.Text = "0"
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Y1A Setpoint"
        Me.Y1A_SetHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y1A_SetHeat.Tag = "12"
        Me.Y1A_SetHeat.Location = New System.Drawing.Point(135, 52)
        Me.Y1A_SetHeat.Name = "Y1A_SetHeat"
        Me.Y1A_SetHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y1A_SetHeat.TabIndex = 6
        Me.Y1A_SetHeat.Text = "0"
        Me.Label3.Location = New System.Drawing.Point(8, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Y1A Differential"
        Me.Y1A_DifHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y1A_DifHeat.Tag = "13"
        Me.Y1A_DifHeat.Location = New System.Drawing.Point(135, 78)
        Me.Y1A_DifHeat.Name = "Y1A_DifHeat"
        Me.Y1A_DifHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y1A_DifHeat.TabIndex = 8
        Me.Y1A_DifHeat.Text = "0"
        Me.Label4.Location = New System.Drawing.Point(8, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Y2A Setpoint"
        Me.Y2A_SetHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y2A_SetHeat.Tag = "14"
        Me.Y2A_SetHeat.Location = New System.Drawing.Point(135, 104)
        Me.Y2A_SetHeat.Name = "Y2A_SetHeat"
        Me.Y2A_SetHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y2A_SetHeat.TabIndex = 10
        Me.Y2A_SetHeat.Text = "0"
        Me.Label5.Location = New System.Drawing.Point(8, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Y2A Differential"
        Me.Y2A_DifHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y2A_DifHeat.Tag = "15"
        Me.Y2A_DifHeat.Location = New System.Drawing.Point(135, 130)
        Me.Y2A_DifHeat.Name = "Y2A_DifHeat"
        Me.Y2A_DifHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y2A_DifHeat.TabIndex = 12
        Me.Y2A_DifHeat.Text = "0"
        Me.Label6.Location = New System.Drawing.Point(8, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Y3A Setpoint"
        Me.Y3A_SetHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y3A_SetHeat.Tag = "16"
        Me.Y3A_SetHeat.Location = New System.Drawing.Point(135, 156)
        Me.Y3A_SetHeat.Name = "Y3A_SetHeat"
        Me.Y3A_SetHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y3A_SetHeat.TabIndex = 14
        Me.Y3A_SetHeat.Text = "0"
        Me.Label7.Location = New System.Drawing.Point(8, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Y3A Differential"
        Me.Y3A_DifHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y3A_DifHeat.Tag = "17"
        Me.Y3A_DifHeat.Location = New System.Drawing.Point(135, 182)
        Me.Y3A_DifHeat.Name = "Y3A_DifHeat"
        Me.Y3A_DifHeat.Size = New System.Drawing.Size(60, 20)
        Me.Y3A_DifHeat.TabIndex = 16
        Me.Y3A_DifHeat.Text = "0"
        Me.Label8.Location = New System.Drawing.Point(8, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Y3A Delay (mins)"
        Me.Y3A_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y3A_Delay.Tag = "18"
        Me.Y3A_Delay.Location = New System.Drawing.Point(135, 208)
        Me.Y3A_Delay.Name = "Y3A_Delay"
        Me.Y3A_Delay.Size = New System.Drawing.Size(60, 20)
        Me.Y3A_Delay.TabIndex = 18
        Me.Y3A_Delay.Text = "0"
        Me.CoolGroup.Controls.Add(Me.Label9)
        Me.CoolGroup.Controls.Add(Me.A_ColdTank)
        Me.CoolGroup.Controls.Add(Me.ColdTank)
        Me.CoolGroup.Controls.Add(Me.Label10)
        Me.CoolGroup.Controls.Add(Me.Y1A_SetCool)
        Me.CoolGroup.Controls.Add(Me.Label11)
        Me.CoolGroup.Controls.Add(Me.Y1A_DifCool)
        Me.CoolGroup.Controls.Add(Me.Label12)
        Me.CoolGroup.Controls.Add(Me.Y2A_SetCool)
        Me.CoolGroup.Controls.Add(Me.Label13)
        Me.CoolGroup.Controls.Add(Me.Y2A_DifCool)
        Me.CoolGroup.Location = New System.Drawing.Point(248, 40)
        Me.CoolGroup.Name = "CoolGroup"
        Me.CoolGroup.Size = New System.Drawing.Size(236, 162)
        Me.CoolGroup.TabIndex = 19
        Me.CoolGroup.Text = "Cooling"
        Me.Label9.Location = New System.Drawing.Point(8, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Cold Tank"
        Me.A_ColdTank.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ColdTank.Checked = True
        Me.A_ColdTank.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_ColdTank.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ColdTank.Tag = "AI4"
        Me.A_ColdTank.Enabled = False
        Me.A_ColdTank.Location = New System.Drawing.Point(70, 20)
        Me.A_ColdTank.Name = "A_ColdTank"
        Me.A_ColdTank.Size = New System.Drawing.Size(56, 24)
        Me.A_ColdTank.TabIndex = 21
        Me.A_ColdTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ColdTank.Text = "Auto"
        Me.ColdTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColdTank.Location = New System.Drawing.Point(135, 22)
        Me.ColdTank.Name = "ColdTank"
        Me.ColdTank.Size = New System.Drawing.Size(60, 20)
        Me.ColdTank.TabIndex = 22
        Me.ColdTank.Text = "0"
        Me.Label10.Location = New System.Drawing.Point(8, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 20)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Y1A Setpoint"
        Me.Y1A_SetCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y1A_SetCool.Tag = "19"
        Me.Y1A_SetCool.Location = New System.Drawing.Point(135, 52)
        Me.Y1A_SetCool.Name = "Y1A_SetCool"
        Me.Y1A_SetCool.Size = New System.Drawing.Size(60, 20)
        Me.Y1A_SetCool.TabIndex = 24
        Me.Y1A_SetCool.Text = "0"
        Me.Label11.Location = New System.Drawing.Point(8, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 20)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Y1A Differential"
        Me.Y1A_DifCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y1A_DifCool.Tag = "20"
        Me.Y1A_DifCool.Location = New System.Drawing.Point(135, 78)
        Me.Y1A_DifCool.Name = "Y1A_DifCool"
        Me.Y1A_DifCool.Size = New System.Drawing.Size(60, 20)
        Me.Y1A_DifCool.TabIndex = 26
        Me.Y1A_DifCool.Text = "0"
        Me.Label12.Location = New System.Drawing.Point(8, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 20)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Y2A Setpoint"
        Me.Y2A_SetCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y2A_SetCool.Tag = "21"
        Me.Y2A_SetCool.Location = New System.Drawing.Point(135, 104)
        Me.Y2A_SetCool.Name = "Y2A_SetCool"
        Me.Y2A_SetCool.Size = New System.Drawing.Size(60, 20)
        Me.Y2A_SetCool.TabIndex = 28
        Me.Y2A_SetCool.Text = "0"
        Me.Label13.Location = New System.Drawing.Point(8, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 20)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Y2A Differential"
        Me.Y2A_DifCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Y2A_DifCool.Tag = "22"
        Me.Y2A_DifCool.Location = New System.Drawing.Point(135, 130)
        Me.Y2A_DifCool.Name = "Y2A_DifCool"
        Me.Y2A_DifCool.Size = New System.Drawing.Size(60, 20)
        Me.Y2A_DifCool.TabIndex = 30
        Me.Y2A_DifCool.Text = "0"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 286)
        Me.Controls.Add(Me.SetpointsUnitsButton)
        Me.Controls.Add(Me.HeatGroup)
        Me.Controls.Add(Me.CoolGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSetpointControl"
        Me.Text = "Setpoint Control"
        Me.HeatGroup.ResumeLayout(False)
        Me.HeatGroup.PerformLayout()
        Me.CoolGroup.ResumeLayout(False)
        Me.CoolGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SetpointsUnitsButton As CheckBox
    Friend WithEvents HeatGroup As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents A_HotTank As CheckBox
    Friend WithEvents HotTank As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Y1A_SetHeat As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Y1A_DifHeat As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Y2A_SetHeat As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Y2A_DifHeat As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Y3A_SetHeat As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Y3A_DifHeat As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Y3A_Delay As TextBox
    Friend WithEvents CoolGroup As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents A_ColdTank As CheckBox
    Friend WithEvents ColdTank As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Y1A_SetCool As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Y1A_DifCool As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Y2A_SetCool As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Y2A_DifCool As TextBox
End Class
