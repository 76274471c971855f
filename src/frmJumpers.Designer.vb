<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJumpers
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
        Me.Jumpers1Group = New System.Windows.Forms.GroupBox()
        Me.Jumpers2Group = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'Jumpers1Group
        '
        Me.Jumpers1Group.Location = New System.Drawing.Point(6, 6)
        Me.Jumpers1Group.Name = "Jumpers1Group"
        Me.Jumpers1Group.Size = New System.Drawing.Size(230, 380)
        Me.Jumpers1Group.TabIndex = 0
        Me.Jumpers1Group.TabStop = False
        Me.Jumpers1Group.Text = "JUMPERS (Parameter 6)"
        '
        'Jumpers2Group
        '
        Me.Jumpers2Group.Location = New System.Drawing.Point(242, 6)
        Me.Jumpers2Group.Name = "Jumpers2Group"
        Me.Jumpers2Group.Size = New System.Drawing.Size(230, 380)
        Me.Jumpers2Group.TabIndex = 1
        Me.Jumpers2Group.TabStop = False
        Me.Jumpers2Group.Text = "JUMPERS2 (Parameter 7)"
        '
        'frmJumpers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 392)
        Me.Controls.Add(Me.Jumpers2Group)
        Me.Controls.Add(Me.Jumpers1Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmJumpers"
        Me.Text = "Jumpers"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Jumpers1Group As GroupBox
    Friend WithEvents Jumpers2Group As GroupBox
End Class
