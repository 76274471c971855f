<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetStage2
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S2TimedOn = New System.Windows.Forms.NumericUpDown()
        Me.SetButton = New System.Windows.Forms.Button()
        CType(Me.S2TimedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stage 2 timed on delay (mins)"
        '
        'S2TimedOn
        '
        Me.S2TimedOn.Location = New System.Drawing.Point(180, 13)
        Me.S2TimedOn.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.S2TimedOn.Name = "S2TimedOn"
        Me.S2TimedOn.Size = New System.Drawing.Size(60, 20)
        Me.S2TimedOn.TabIndex = 1
        '
        'SetButton
        '
        Me.SetButton.Location = New System.Drawing.Point(250, 11)
        Me.SetButton.Name = "SetButton"
        Me.SetButton.Size = New System.Drawing.Size(60, 23)
        Me.SetButton.TabIndex = 2
        Me.SetButton.Text = "Set"
        Me.SetButton.UseVisualStyleBackColor = True
        '
        'frmSetStage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 46)
        Me.Controls.Add(Me.SetButton)
        Me.Controls.Add(Me.S2TimedOn)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSetStage2"
        Me.Text = "Set Stage 2 Delay"
        CType(Me.S2TimedOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents S2TimedOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetButton As System.Windows.Forms.Button
End Class
