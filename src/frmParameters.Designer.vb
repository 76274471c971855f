<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParameters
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ParameterList = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SYNCParameters = New System.Windows.Forms.Button()
        Me.BaseCRCLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackupCRCLabel = New System.Windows.Forms.Label()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ParameterList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParameterList
        '
        Me.ParameterList.AllowUserToAddRows = False
        Me.ParameterList.AllowUserToDeleteRows = False
        Me.ParameterList.AllowUserToResizeColumns = False
        Me.ParameterList.AllowUserToResizeRows = False
        Me.ParameterList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.ParameterList.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParameterList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ParameterList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParameterList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColValue})
        Me.ParameterList.Location = New System.Drawing.Point(6, 42)
        Me.ParameterList.MultiSelect = False
        Me.ParameterList.Name = "ParameterList"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.NullValue = "Row.Index"
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParameterList.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.ParameterList.RowHeadersWidth = 60
        Me.ParameterList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ParameterList.Size = New System.Drawing.Size(380, 632)
        Me.ParameterList.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'SYNCParameters
        '
        Me.SYNCParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SYNCParameters.ForeColor = System.Drawing.Color.Green
        Me.SYNCParameters.Location = New System.Drawing.Point(108, 7)
        Me.SYNCParameters.Name = "SYNCParameters"
        Me.SYNCParameters.Size = New System.Drawing.Size(152, 28)
        Me.SYNCParameters.TabIndex = 1
        Me.SYNCParameters.Text = "SYNC Parameters"
        Me.SYNCParameters.UseVisualStyleBackColor = True
        '
        'BaseCRCLabel
        '
        Me.BaseCRCLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseCRCLabel.Location = New System.Drawing.Point(8, 22)
        Me.BaseCRCLabel.Name = "BaseCRCLabel"
        Me.BaseCRCLabel.Size = New System.Drawing.Size(60, 15)
        Me.BaseCRCLabel.TabIndex = 2
        Me.BaseCRCLabel.Text = "Model Series"
        Me.BaseCRCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseCRCLabel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Base CRC"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(313, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Backup CRC"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Visible = False
        '
        'BackupCRCLabel
        '
        Me.BackupCRCLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackupCRCLabel.Location = New System.Drawing.Point(317, 22)
        Me.BackupCRCLabel.Name = "BackupCRCLabel"
        Me.BackupCRCLabel.Size = New System.Drawing.Size(60, 15)
        Me.BackupCRCLabel.TabIndex = 4
        Me.BackupCRCLabel.Text = "Model Series"
        Me.BackupCRCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BackupCRCLabel.Visible = False
        '
        'ColName
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.Width = 70
        '
        'ColValue
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.ColValue.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColValue.HeaderText = " Value"
        Me.ColValue.MaxInputLength = 65535
        Me.ColValue.Name = "ColValue"
        Me.ColValue.Width = 72
        '
        'frmParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 677)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BackupCRCLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BaseCRCLabel)
        Me.Controls.Add(Me.SYNCParameters)
        Me.Controls.Add(Me.ParameterList)
        Me.Name = "frmParameters"
        Me.Text = "Parameters"
        CType(Me.ParameterList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ParameterList As DataGridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SYNCParameters As Button
    Friend WithEvents BaseCRCLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BackupCRCLabel As Label
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColValue As DataGridViewTextBoxColumn
End Class
