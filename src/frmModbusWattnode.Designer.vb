<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModbusWattnode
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
        Me.SlaveLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ReadingsList = New System.Windows.Forms.DataGridView()
        Me.ColReading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ReadingsList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SlaveLabel
        '
        Me.SlaveLabel.AutoSize = True
        Me.SlaveLabel.Location = New System.Drawing.Point(8, 8)
        Me.SlaveLabel.Name = "SlaveLabel"
        Me.SlaveLabel.Size = New System.Drawing.Size(80, 13)
        Me.SlaveLabel.Text = "Slave Address:"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(150, 8)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(60, 13)
        Me.StatusLabel.Text = "Waiting..."
        '
        'ReadingsList
        '
        Me.ReadingsList.AllowUserToAddRows = False
        Me.ReadingsList.AllowUserToDeleteRows = False
        Me.ReadingsList.AllowUserToResizeRows = False
        Me.ReadingsList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ReadingsList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReadingsList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColReading, Me.ColValue})
        Me.ReadingsList.Location = New System.Drawing.Point(8, 28)
        Me.ReadingsList.Name = "ReadingsList"
        Me.ReadingsList.ReadOnly = True
        Me.ReadingsList.RowHeadersVisible = False
        Me.ReadingsList.Size = New System.Drawing.Size(284, 410)
        Me.ReadingsList.TabIndex = 0
        '
        'ColReading
        '
        Me.ColReading.HeaderText = "Reading"
        Me.ColReading.Name = "ColReading"
        Me.ColReading.Width = 170
        '
        'ColValue
        '
        Me.ColValue.HeaderText = "Value"
        Me.ColValue.Name = "ColValue"
        Me.ColValue.Width = 90
        '
        'frmModbusWattnode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 446)
        Me.Controls.Add(Me.ReadingsList)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.SlaveLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmModbusWattnode"
        Me.Text = "Wattnode Power Meter"
        CType(Me.ReadingsList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SlaveLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ReadingsList As DataGridView
    Friend WithEvents ColReading As DataGridViewTextBoxColumn
    Friend WithEvents ColValue As DataGridViewTextBoxColumn
End Class
