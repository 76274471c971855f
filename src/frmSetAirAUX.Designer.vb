<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetAirAUX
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AuxStage1Delay = New System.Windows.Forms.NumericUpDown()
        Me.AuxStage2Delay = New System.Windows.Forms.NumericUpDown()
        Me.SetButton = New System.Windows.Forms.Button()
        CType(Me.AuxStage1Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuxStage2Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "AUX stage 1 delay (mins)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "AUX stage 2 delay (mins)"
        '
        'AuxStage1Delay
        '
        Me.AuxStage1Delay.Location = New System.Drawing.Point(160, 13)
        Me.AuxStage1Delay.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AuxStage1Delay.Name = "AuxStage1Delay"
        Me.AuxStage1Delay.Size = New System.Drawing.Size(60, 20)
        Me.AuxStage1Delay.TabIndex = 1
        '
        'AuxStage2Delay
        '
        Me.AuxStage2Delay.Location = New System.Drawing.Point(160, 39)
        Me.AuxStage2Delay.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AuxStage2Delay.Name = "AuxStage2Delay"
        Me.AuxStage2Delay.Size = New System.Drawing.Size(60, 20)
        Me.AuxStage2Delay.TabIndex = 3
        '
        'SetButton
        '
        Me.SetButton.Location = New System.Drawing.Point(230, 24)
        Me.SetButton.Name = "SetButton"
        Me.SetButton.Size = New System.Drawing.Size(60, 23)
        Me.SetButton.TabIndex = 4
        Me.SetButton.Text = "Set"
        Me.SetButton.UseVisualStyleBackColor = True
        '
        'frmSetAirAUX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 72)
        Me.Controls.Add(Me.SetButton)
        Me.Controls.Add(Me.AuxStage2Delay)
        Me.Controls.Add(Me.AuxStage1Delay)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSetAirAUX"
        Me.Text = "Set Auxiliary Delays"
        CType(Me.AuxStage1Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuxStage2Delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AuxStage1Delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents AuxStage2Delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents SetButton As System.Windows.Forms.Button
End Class
