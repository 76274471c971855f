<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatalog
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
        Me.DatalogTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.EraseButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumberOfLogsLoaded = New System.Windows.Forms.Label()
        Me.DatalogRateLabel = New System.Windows.Forms.Label()
        Me.Timer1TicksCountStatusLabel = New System.Windows.Forms.Label()
        Me.DatalogListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'DatalogTimer1
        '
        Me.DatalogTimer1.Interval = 50
        '
        'ReadButton
        '
        Me.ReadButton.Location = New System.Drawing.Point(8, 8)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(110, 26)
        Me.ReadButton.TabIndex = 0
        Me.ReadButton.Text = "Read Datalogs"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(124, 8)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(70, 26)
        Me.StopButton.TabIndex = 1
        Me.StopButton.Text = "Stop"
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'EraseButton
        '
        Me.EraseButton.ForeColor = System.Drawing.Color.DarkRed
        Me.EraseButton.Location = New System.Drawing.Point(296, 8)
        Me.EraseButton.Name = "EraseButton"
        Me.EraseButton.Size = New System.Drawing.Size(110, 26)
        Me.EraseButton.TabIndex = 3
        Me.EraseButton.Text = "Erase All Datalogs"
        Me.EraseButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.Text = "Logs Loaded:"
        '
        'NumberOfLogsLoaded
        '
        Me.NumberOfLogsLoaded.AutoSize = True
        Me.NumberOfLogsLoaded.Location = New System.Drawing.Point(86, 42)
        Me.NumberOfLogsLoaded.Name = "NumberOfLogsLoaded"
        Me.NumberOfLogsLoaded.Size = New System.Drawing.Size(13, 13)
        Me.NumberOfLogsLoaded.Text = "0"
        '
        'DatalogRateLabel
        '
        Me.DatalogRateLabel.AutoSize = True
        Me.DatalogRateLabel.Location = New System.Drawing.Point(150, 42)
        Me.DatalogRateLabel.Name = "DatalogRateLabel"
        Me.DatalogRateLabel.Size = New System.Drawing.Size(70, 13)
        Me.DatalogRateLabel.Text = "Datalog Rate:"
        '
        'Timer1TicksCountStatusLabel
        '
        Me.Timer1TicksCountStatusLabel.AutoSize = True
        Me.Timer1TicksCountStatusLabel.Location = New System.Drawing.Point(300, 42)
        Me.Timer1TicksCountStatusLabel.Name = "Timer1TicksCountStatusLabel"
        Me.Timer1TicksCountStatusLabel.Size = New System.Drawing.Size(75, 13)
        Me.Timer1TicksCountStatusLabel.Text = "Timer Ticks: 0"
        '
        'DatalogListBox1
        '
        Me.DatalogListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DatalogListBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatalogListBox1.HorizontalScrollbar = True
        Me.DatalogListBox1.IntegralHeight = False
        Me.DatalogListBox1.Location = New System.Drawing.Point(8, 62)
        Me.DatalogListBox1.Name = "DatalogListBox1"
        Me.DatalogListBox1.Size = New System.Drawing.Size(684, 390)
        Me.DatalogListBox1.TabIndex = 4
        '
        'frmDatalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 460)
        Me.Controls.Add(Me.DatalogListBox1)
        Me.Controls.Add(Me.Timer1TicksCountStatusLabel)
        Me.Controls.Add(Me.DatalogRateLabel)
        Me.Controls.Add(Me.NumberOfLogsLoaded)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EraseButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.ReadButton)
        Me.Name = "frmDatalog"
        Me.Text = "Datalog"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DatalogTimer1 As Timer
    Friend WithEvents ReadButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents EraseButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents NumberOfLogsLoaded As Label
    Friend WithEvents DatalogRateLabel As Label
    Friend WithEvents Timer1TicksCountStatusLabel As Label
    Friend WithEvents DatalogListBox1 As ListBox
End Class
