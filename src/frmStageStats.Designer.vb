<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStageStats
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.S1RunHours = New System.Windows.Forms.Label()
        Me.S1Starts = New System.Windows.Forms.Label()
        Me.S1RunTime = New System.Windows.Forms.Label()
        Me.S2RunHours = New System.Windows.Forms.Label()
        Me.S2Starts = New System.Windows.Forms.Label()
        Me.S2RunTime = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(110, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stage 1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(190, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Stage 2"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Run hours"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Starts"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Run time"
        '
        'S1RunHours
        '
        Me.S1RunHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1RunHours.Location = New System.Drawing.Point(110, 30)
        Me.S1RunHours.Name = "S1RunHours"
        Me.S1RunHours.Size = New System.Drawing.Size(70, 16)
        Me.S1RunHours.TabIndex = 5
        Me.S1RunHours.Text = "0"
        Me.S1RunHours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1Starts
        '
        Me.S1Starts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1Starts.Location = New System.Drawing.Point(110, 52)
        Me.S1Starts.Name = "S1Starts"
        Me.S1Starts.Size = New System.Drawing.Size(70, 16)
        Me.S1Starts.TabIndex = 6
        Me.S1Starts.Text = "0"
        Me.S1Starts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1RunTime
        '
        Me.S1RunTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1RunTime.Location = New System.Drawing.Point(110, 74)
        Me.S1RunTime.Name = "S1RunTime"
        Me.S1RunTime.Size = New System.Drawing.Size(70, 16)
        Me.S1RunTime.TabIndex = 7
        Me.S1RunTime.Text = "0:00:00"
        Me.S1RunTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2RunHours
        '
        Me.S2RunHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S2RunHours.Location = New System.Drawing.Point(190, 30)
        Me.S2RunHours.Name = "S2RunHours"
        Me.S2RunHours.Size = New System.Drawing.Size(70, 16)
        Me.S2RunHours.TabIndex = 8
        Me.S2RunHours.Text = "0"
        Me.S2RunHours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2Starts
        '
        Me.S2Starts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S2Starts.Location = New System.Drawing.Point(190, 52)
        Me.S2Starts.Name = "S2Starts"
        Me.S2Starts.Size = New System.Drawing.Size(70, 16)
        Me.S2Starts.TabIndex = 9
        Me.S2Starts.Text = "0"
        Me.S2Starts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2RunTime
        '
        Me.S2RunTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S2RunTime.Location = New System.Drawing.Point(190, 74)
        Me.S2RunTime.Name = "S2RunTime"
        Me.S2RunTime.Size = New System.Drawing.Size(70, 16)
        Me.S2RunTime.TabIndex = 10
        Me.S2RunTime.Text = "0:00:00"
        Me.S2RunTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmStageStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 100)
        Me.Controls.Add(Me.S2RunTime)
        Me.Controls.Add(Me.S2Starts)
        Me.Controls.Add(Me.S2RunHours)
        Me.Controls.Add(Me.S1RunTime)
        Me.Controls.Add(Me.S1Starts)
        Me.Controls.Add(Me.S1RunHours)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmStageStats"
        Me.Text = "Stage Statistics"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents S1RunHours As System.Windows.Forms.Label
    Friend WithEvents S1Starts As System.Windows.Forms.Label
    Friend WithEvents S1RunTime As System.Windows.Forms.Label
    Friend WithEvents S2RunHours As System.Windows.Forms.Label
    Friend WithEvents S2Starts As System.Windows.Forms.Label
    Friend WithEvents S2RunTime As System.Windows.Forms.Label
End Class
