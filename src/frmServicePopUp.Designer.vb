<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmServicePopUp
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
        Me.ServiceMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.ServiceMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ServiceMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ServiceMessage.Location = New System.Drawing.Point(10, 10)
        Me.ServiceMessage.Name = "ServiceMessage"
        Me.ServiceMessage.Size = New System.Drawing.Size(310, 40)
        Me.ServiceMessage.TabIndex = 0
        Me.ServiceMessage.Text = "Please wait..."
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 60)
        Me.Controls.Add(Me.ServiceMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.MaximizeBox = False
        Me.Name = "frmServicePopUp"
        Me.Text = "Service Mode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ServiceMessage As Label
End Class
