<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalibration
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
        Me.CalList = New System.Windows.Forms.DataGridView()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.CalList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CalList
        '
        Me.CalList.AllowUserToAddRows = False
        Me.CalList.AllowUserToDeleteRows = False
        Me.CalList.AllowUserToResizeRows = False
        Me.CalList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CalList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CalList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColValue})
        Me.CalList.Location = New System.Drawing.Point(6, 6)
        Me.CalList.MultiSelect = False
        Me.CalList.Name = "CalList"
        Me.CalList.RowHeadersWidth = 50
        Me.CalList.Size = New System.Drawing.Size(300, 292)
        Me.CalList.TabIndex = 0
        '
        'ColName
        '
        Me.ColName.HeaderText = "Sensor"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColName.Width = 160
        '
        'ColValue
        '
        Me.ColValue.HeaderText = "Offset"
        Me.ColValue.Name = "ColValue"
        Me.ColValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColValue.Width = 70
        '
        'frmCalibration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 304)
        Me.Controls.Add(Me.CalList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmCalibration"
        Me.Text = "Sensor Calibration"
        CType(Me.CalList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CalList As System.Windows.Forms.DataGridView
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
