<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmExportDatalogPopUp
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
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.FirmwareProgress = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MessageLabel.Location = New System.Drawing.Point(10, 8)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(310, 22)
        Me.MessageLabel.TabIndex = 0
        Me.MessageLabel.Text = "Preparing the board for the firmware update..."
        Me.FirmwareProgress.Maximum = 28
        Me.FirmwareProgress.Location = New System.Drawing.Point(10, 36)
        Me.FirmwareProgress.Name = "FirmwareProgress"
        Me.FirmwareProgress.Size = New System.Drawing.Size(310, 22)
        Me.FirmwareProgress.TabIndex = 1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 70)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.FirmwareProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.MaximizeBox = False
        Me.Name = "frmExportDatalogPopUp"
        Me.Text = "Please Wait"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MessageLabel As Label
    Friend WithEvents FirmwareProgress As ProgressBar
End Class
