<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObjects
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
        Me.ObjectsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ObjectList = New System.Windows.Forms.DataGridView()
        Me.ReadNamesButton = New System.Windows.Forms.Button()
        Me.ColIndex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColIntValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ObjectList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ObjectsTimer
        '
        Me.ObjectsTimer.Interval = 1000
        '
        'ObjectList
        '
        Me.ObjectList.AllowUserToAddRows = False
        Me.ObjectList.AllowUserToDeleteRows = False
        Me.ObjectList.AllowUserToResizeRows = False
        Me.ObjectList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ObjectList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ObjectList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColIndex, Me.ColName, Me.ColValue, Me.ColIntValue, Me.ColUnit, Me.ColStatus})
        Me.ObjectList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObjectList.Name = "ObjectList"
        Me.ObjectList.ReadOnly = True
        Me.ObjectList.RowHeadersVisible = False
        Me.ObjectList.TabIndex = 0
        '
        'ReadNamesButton
        '
        Me.ReadNamesButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReadNamesButton.Name = "ReadNamesButton"
        Me.ReadNamesButton.Size = New System.Drawing.Size(572, 26)
        Me.ReadNamesButton.TabIndex = 1
        Me.ReadNamesButton.Text = "Read Names and Units"
        Me.ReadNamesButton.UseVisualStyleBackColor = True
        '
        'ColIndex
        '
        Me.ColIndex.HeaderText = "#"
        Me.ColIndex.Name = "ColIndex"
        Me.ColIndex.Width = 40
        '
        'ColName
        '
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.Width = 130
        '
        'ColValue
        '
        Me.ColValue.HeaderText = "Value"
        Me.ColValue.Name = "ColValue"
        Me.ColValue.Width = 80
        '
        'ColIntValue
        '
        Me.ColIntValue.HeaderText = "Int Value"
        Me.ColIntValue.Name = "ColIntValue"
        Me.ColIntValue.Width = 80
        '
        'ColUnit
        '
        Me.ColUnit.HeaderText = "Unit"
        Me.ColUnit.Name = "ColUnit"
        Me.ColUnit.Width = 70
        '
        'ColStatus
        '
        Me.ColStatus.HeaderText = "Status"
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.Width = 150
        '
        'frmObjects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 560)
        Me.Controls.Add(Me.ObjectList)
        Me.Controls.Add(Me.ReadNamesButton)
        Me.Name = "frmObjects"
        Me.Text = "Objects"
        CType(Me.ObjectList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ObjectsTimer As Timer
    Friend WithEvents ObjectList As DataGridView
    Friend WithEvents ReadNamesButton As Button
    Friend WithEvents ColIndex As DataGridViewTextBoxColumn
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColValue As DataGridViewTextBoxColumn
    Friend WithEvents ColIntValue As DataGridViewTextBoxColumn
    Friend WithEvents ColUnit As DataGridViewTextBoxColumn
    Friend WithEvents ColStatus As DataGridViewTextBoxColumn
End Class
