<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPWMChannels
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
        Me.A_PWM_1 = New System.Windows.Forms.CheckBox()
        Me.PWM_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.A_PWM_2 = New System.Windows.Forms.CheckBox()
        Me.PWM_2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.A_PWM_3 = New System.Windows.Forms.CheckBox()
        Me.PWM_3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.A_PWM_4 = New System.Windows.Forms.CheckBox()
        Me.PWM_4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.A_PWM_IN = New System.Windows.Forms.CheckBox()
        Me.PWM_IN = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PWM 1 (Outdoor Fan)"
        Me.A_PWM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_1.Checked = True
        Me.A_PWM_1.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_1.Tag = "PWM1"
        Me.A_PWM_1.Enabled = False
        Me.A_PWM_1.Location = New System.Drawing.Point(140, 10)
        Me.A_PWM_1.Name = "A_PWM_1"
        Me.A_PWM_1.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_1.TabIndex = 1
        Me.A_PWM_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_1.Text = "Auto"
        Me.PWM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWM_1.Location = New System.Drawing.Point(200, 12)
        Me.PWM_1.Name = "PWM_1"
        Me.PWM_1.Size = New System.Drawing.Size(60, 20)
        Me.PWM_1.TabIndex = 2
        Me.PWM_1.Text = "0"
        Me.Label6.Location = New System.Drawing.Point(262, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "%"
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "PWM 2 (Indoor Fan)"
        Me.A_PWM_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_2.Checked = True
        Me.A_PWM_2.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_2.Tag = "PWM2"
        Me.A_PWM_2.Enabled = False
        Me.A_PWM_2.Location = New System.Drawing.Point(140, 40)
        Me.A_PWM_2.Name = "A_PWM_2"
        Me.A_PWM_2.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_2.TabIndex = 5
        Me.A_PWM_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_2.Text = "Auto"
        Me.PWM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWM_2.Location = New System.Drawing.Point(200, 42)
        Me.PWM_2.Name = "PWM_2"
        Me.PWM_2.Size = New System.Drawing.Size(60, 20)
        Me.PWM_2.TabIndex = 6
        Me.PWM_2.Text = "0"
        Me.Label7.Location = New System.Drawing.Point(262, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "%"
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "PWM 3"
        Me.A_PWM_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_3.Checked = True
        Me.A_PWM_3.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_3.Tag = "PWM3"
        Me.A_PWM_3.Enabled = False
        Me.A_PWM_3.Location = New System.Drawing.Point(140, 70)
        Me.A_PWM_3.Name = "A_PWM_3"
        Me.A_PWM_3.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_3.TabIndex = 9
        Me.A_PWM_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_3.Text = "Auto"
        Me.PWM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWM_3.Location = New System.Drawing.Point(200, 72)
        Me.PWM_3.Name = "PWM_3"
        Me.PWM_3.Size = New System.Drawing.Size(60, 20)
        Me.PWM_3.TabIndex = 10
        Me.PWM_3.Text = "0"
        Me.Label8.Location = New System.Drawing.Point(262, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 20)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "%"
        Me.Label4.Location = New System.Drawing.Point(8, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "PWM 4"
        Me.A_PWM_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_4.Checked = True
        Me.A_PWM_4.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_4.Tag = "PWM4"
        Me.A_PWM_4.Enabled = False
        Me.A_PWM_4.Location = New System.Drawing.Point(140, 100)
        Me.A_PWM_4.Name = "A_PWM_4"
        Me.A_PWM_4.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_4.TabIndex = 13
        Me.A_PWM_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_4.Text = "Auto"
        Me.PWM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWM_4.Location = New System.Drawing.Point(200, 102)
        Me.PWM_4.Name = "PWM_4"
        Me.PWM_4.Size = New System.Drawing.Size(60, 20)
        Me.PWM_4.TabIndex = 14
        Me.PWM_4.Text = "0"
        Me.Label9.Location = New System.Drawing.Point(262, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 20)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "%"
        Me.Label5.Location = New System.Drawing.Point(8, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 20)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "PWM Input"
        Me.A_PWM_IN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_IN.Checked = True
        Me.A_PWM_IN.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_PWM_IN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PWM_IN.Tag = "PWM_IN"
        Me.A_PWM_IN.Enabled = False
        Me.A_PWM_IN.Location = New System.Drawing.Point(140, 130)
        Me.A_PWM_IN.Name = "A_PWM_IN"
        Me.A_PWM_IN.Size = New System.Drawing.Size(56, 24)
        Me.A_PWM_IN.TabIndex = 17
        Me.A_PWM_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PWM_IN.Text = "Auto"
        Me.PWM_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWM_IN.Location = New System.Drawing.Point(200, 132)
        Me.PWM_IN.Name = "PWM_IN"
        Me.PWM_IN.Size = New System.Drawing.Size(60, 20)
        Me.PWM_IN.TabIndex = 18
        Me.PWM_IN.Text = "0"
        Me.Label10.Location = New System.Drawing.Point(262, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "%"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 164)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.A_PWM_1)
        Me.Controls.Add(Me.PWM_1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.A_PWM_2)
        Me.Controls.Add(Me.PWM_2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.A_PWM_3)
        Me.Controls.Add(Me.PWM_3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.A_PWM_4)
        Me.Controls.Add(Me.PWM_4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.A_PWM_IN)
        Me.Controls.Add(Me.PWM_IN)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmPWMChannels"
        Me.Text = "PWM Channels"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents A_PWM_1 As CheckBox
    Friend WithEvents PWM_1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents A_PWM_2 As CheckBox
    Friend WithEvents PWM_2 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents A_PWM_3 As CheckBox
    Friend WithEvents PWM_3 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents A_PWM_4 As CheckBox
    Friend WithEvents PWM_4 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents A_PWM_IN As CheckBox
    Friend WithEvents PWM_IN As TextBox
    Friend WithEvents Label10 As Label
End Class
