<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSetICRSampling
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
        Me.A_ICR = New System.Windows.Forms.CheckBox()
        Me.ICR = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ICR_OnTime = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ICR_OffTime = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        Me.A_ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ICR.Checked = True
        Me.A_ICR.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.A_ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ICR.Tag = "ICR"
        Me.A_ICR.Enabled = False
        Me.A_ICR.Location = New System.Drawing.Point(8, 10)
        Me.A_ICR.Name = "A_ICR"
        Me.A_ICR.Size = New System.Drawing.Size(56, 24)
        Me.A_ICR.TabIndex = 0
        Me.A_ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ICR.Text = "Auto"
        Me.ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.ICR.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ICR.Enabled = False
        Me.ICR.Location = New System.Drawing.Point(68, 10)
        Me.ICR.Name = "ICR"
        Me.ICR.Size = New System.Drawing.Size(160, 24)
        Me.ICR.TabIndex = 1
        Me.ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ICR.Text = "ICR Output"
        Me.Label1.Location = New System.Drawing.Point(8, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ON Time (secs)"
        Me.ICR_OnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ICR_OnTime.Tag = "28"
        Me.ICR_OnTime.Location = New System.Drawing.Point(150, 44)
        Me.ICR_OnTime.Name = "ICR_OnTime"
        Me.ICR_OnTime.Size = New System.Drawing.Size(60, 20)
        Me.ICR_OnTime.TabIndex = 3
        Me.ICR_OnTime.Text = "0"
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "OFF Time (mins)"
        Me.ICR_OffTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ICR_OffTime.Tag = "29"
        Me.ICR_OffTime.Location = New System.Drawing.Point(150, 72)
        Me.ICR_OffTime.Name = "ICR_OffTime"
        Me.ICR_OffTime.Size = New System.Drawing.Size(60, 20)
        Me.ICR_OffTime.TabIndex = 5
        Me.ICR_OffTime.Text = "0"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 104)
        Me.Controls.Add(Me.A_ICR)
        Me.Controls.Add(Me.ICR)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ICR_OnTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ICR_OffTime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSetICRSampling"
        Me.Text = "ICR Sampling"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents A_ICR As CheckBox
    Friend WithEvents ICR As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ICR_OnTime As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ICR_OffTime As TextBox
End Class
