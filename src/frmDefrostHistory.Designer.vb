<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefrostHistory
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
        Me.DefrostTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.EraseButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumberOfRecords = New System.Windows.Forms.Label()
        Me.DefrostStateLabel = New System.Windows.Forms.Label()
        Me.DefrostListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'DefrostTimer1
        '
        Me.DefrostTimer1.Interval = 50
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(8, 8)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(90, 26)
        Me.RefreshButton.TabIndex = 0
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(104, 8)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(70, 26)
        Me.StopButton.TabIndex = 1
        Me.StopButton.Text = "Stop"
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'EraseButton
        '
        Me.EraseButton.ForeColor = System.Drawing.Color.DarkRed
        Me.EraseButton.Location = New System.Drawing.Point(180, 8)
        Me.EraseButton.Name = "EraseButton"
        Me.EraseButton.Size = New System.Drawing.Size(110, 26)
        Me.EraseButton.TabIndex = 2
        Me.EraseButton.Text = "Erase History"
        Me.EraseButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.Text = "Records:"
        '
        'NumberOfRecords
        '
        Me.NumberOfRecords.AutoSize = True
        Me.NumberOfRecords.Location = New System.Drawing.Point(62, 42)
        Me.NumberOfRecords.Name = "NumberOfRecords"
        Me.NumberOfRecords.Size = New System.Drawing.Size(13, 13)
        Me.NumberOfRecords.Text = "0"
        '
        'DefrostStateLabel
        '
        Me.DefrostStateLabel.AutoSize = True
        Me.DefrostStateLabel.Location = New System.Drawing.Point(150, 42)
        Me.DefrostStateLabel.Name = "DefrostStateLabel"
        Me.DefrostStateLabel.Size = New System.Drawing.Size(75, 13)
        Me.DefrostStateLabel.Text = "Defrost State:"
        '
        'DefrostListBox1
        '
        Me.DefrostListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefrostListBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostListBox1.HorizontalScrollbar = True
        Me.DefrostListBox1.IntegralHeight = False
        Me.DefrostListBox1.Location = New System.Drawing.Point(8, 62)
        Me.DefrostListBox1.Name = "DefrostListBox1"
        Me.DefrostListBox1.Size = New System.Drawing.Size(524, 330)
        Me.DefrostListBox1.TabIndex = 3
        '
        'frmDefrostHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 400)
        Me.Controls.Add(Me.DefrostListBox1)
        Me.Controls.Add(Me.DefrostStateLabel)
        Me.Controls.Add(Me.NumberOfRecords)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EraseButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.RefreshButton)
        Me.Name = "frmDefrostHistory"
        Me.Text = "Defrost History"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DefrostTimer1 As Timer
    Friend WithEvents RefreshButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents EraseButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents NumberOfRecords As Label
    Friend WithEvents DefrostStateLabel As Label
    Friend WithEvents DefrostListBox1 As ListBox
End Class
