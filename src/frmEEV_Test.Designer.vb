<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEEV_Test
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EEV1Label = New System.Windows.Forms.Label()
        Me.EEV1Target = New System.Windows.Forms.TextBox()
        Me.EEV1GoButton = New System.Windows.Forms.Button()
        Me.EEV1Position = New System.Windows.Forms.Label()
        Me.EEV2Label = New System.Windows.Forms.Label()
        Me.EEV2Target = New System.Windows.Forms.TextBox()
        Me.EEV2GoButton = New System.Windows.Forms.Button()
        Me.EEV2Position = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(70, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Target %"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(190, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Position %"
        '
        'EEV1Label
        '
        Me.EEV1Label.Location = New System.Drawing.Point(8, 33)
        Me.EEV1Label.Name = "EEV1Label"
        Me.EEV1Label.Size = New System.Drawing.Size(50, 16)
        Me.EEV1Label.TabIndex = 2
        Me.EEV1Label.Text = "EEV1"
        '
        'EEV1Target
        '
        Me.EEV1Target.Location = New System.Drawing.Point(70, 30)
        Me.EEV1Target.Name = "EEV1Target"
        Me.EEV1Target.Size = New System.Drawing.Size(50, 20)
        Me.EEV1Target.TabIndex = 3
        Me.EEV1Target.Text = "0"
        '
        'EEV1GoButton
        '
        Me.EEV1GoButton.UseVisualStyleBackColor = True
        Me.EEV1GoButton.Location = New System.Drawing.Point(126, 29)
        Me.EEV1GoButton.Name = "EEV1GoButton"
        Me.EEV1GoButton.Size = New System.Drawing.Size(50, 23)
        Me.EEV1GoButton.TabIndex = 4
        Me.EEV1GoButton.Text = "Go"
        '
        'EEV1Position
        '
        Me.EEV1Position.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EEV1Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV1Position.Location = New System.Drawing.Point(190, 32)
        Me.EEV1Position.Name = "EEV1Position"
        Me.EEV1Position.Size = New System.Drawing.Size(60, 16)
        Me.EEV1Position.TabIndex = 5
        Me.EEV1Position.Text = "0.0"
        '
        'EEV2Label
        '
        Me.EEV2Label.Location = New System.Drawing.Point(8, 61)
        Me.EEV2Label.Name = "EEV2Label"
        Me.EEV2Label.Size = New System.Drawing.Size(50, 16)
        Me.EEV2Label.TabIndex = 6
        Me.EEV2Label.Text = "EEV2"
        '
        'EEV2Target
        '
        Me.EEV2Target.Location = New System.Drawing.Point(70, 58)
        Me.EEV2Target.Name = "EEV2Target"
        Me.EEV2Target.Size = New System.Drawing.Size(50, 20)
        Me.EEV2Target.TabIndex = 7
        Me.EEV2Target.Text = "0"
        '
        'EEV2GoButton
        '
        Me.EEV2GoButton.UseVisualStyleBackColor = True
        Me.EEV2GoButton.Location = New System.Drawing.Point(126, 57)
        Me.EEV2GoButton.Name = "EEV2GoButton"
        Me.EEV2GoButton.Size = New System.Drawing.Size(50, 23)
        Me.EEV2GoButton.TabIndex = 8
        Me.EEV2GoButton.Text = "Go"
        '
        'EEV2Position
        '
        Me.EEV2Position.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EEV2Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV2Position.Location = New System.Drawing.Point(190, 60)
        Me.EEV2Position.Name = "EEV2Position"
        Me.EEV2Position.Size = New System.Drawing.Size(60, 16)
        Me.EEV2Position.TabIndex = 9
        Me.EEV2Position.Text = "0.0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmEEV_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 88)
        Me.Controls.Add(Me.EEV2Position)
        Me.Controls.Add(Me.EEV2GoButton)
        Me.Controls.Add(Me.EEV2Target)
        Me.Controls.Add(Me.EEV2Label)
        Me.Controls.Add(Me.EEV1Position)
        Me.Controls.Add(Me.EEV1GoButton)
        Me.Controls.Add(Me.EEV1Target)
        Me.Controls.Add(Me.EEV1Label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmEEV2"
        Me.Text = "EEV Test"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EEV1Label As System.Windows.Forms.Label
    Friend WithEvents EEV1Target As System.Windows.Forms.TextBox
    Friend WithEvents EEV1GoButton As System.Windows.Forms.Button
    Friend WithEvents EEV1Position As System.Windows.Forms.Label
    Friend WithEvents EEV2Label As System.Windows.Forms.Label
    Friend WithEvents EEV2Target As System.Windows.Forms.TextBox
    Friend WithEvents EEV2GoButton As System.Windows.Forms.Button
    Friend WithEvents EEV2Position As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
