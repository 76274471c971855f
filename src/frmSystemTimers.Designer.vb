<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemTimers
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
        Me.TimerList = New System.Windows.Forms.DataGridView()
        Me.ColIndex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSeconds = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.TimerList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerList
        '
        Me.TimerList.AllowUserToAddRows = False
        Me.TimerList.AllowUserToDeleteRows = False
        Me.TimerList.AllowUserToResizeRows = False
        Me.TimerList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TimerList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TimerList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColIndex, Me.ColName, Me.ColSeconds, Me.ColTime})
        Me.TimerList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TimerList.MultiSelect = False
        Me.TimerList.Name = "TimerList"
        Me.TimerList.RowHeadersVisible = False
        Me.TimerList.TabIndex = 0
        '
        'ColIndex
        '
        Me.ColIndex.HeaderText = "#"
        Me.ColIndex.Name = "ColIndex"
        Me.ColIndex.ReadOnly = True
        Me.ColIndex.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColIndex.Width = 35
        '
        'ColName
        '
        Me.ColName.HeaderText = "Timer"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColName.Width = 190
        '
        'ColSeconds
        '
        Me.ColSeconds.HeaderText = "Seconds"
        Me.ColSeconds.Name = "ColSeconds"
        Me.ColSeconds.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSeconds.Width = 80
        '
        'ColTime
        '
        Me.ColTime.HeaderText = "h:mm:ss"
        Me.ColTime.Name = "ColTime"
        Me.ColTime.ReadOnly = True
        Me.ColTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTime.Width = 80
        '
        'frmSystemTimers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 560)
        Me.Controls.Add(Me.TimerList)
        Me.Name = "frmSystemTimers"
        Me.Text = "System Timers"
        CType(Me.TimerList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TimerList As DataGridView
    Friend WithEvents ColIndex As DataGridViewTextBoxColumn
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColSeconds As DataGridViewTextBoxColumn
    Friend WithEvents ColTime As DataGridViewTextBoxColumn
End Class
