<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewHP_ComW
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
        Me.ValueList = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.Stage1Column = New System.Windows.Forms.ColumnHeader()
        Me.Stage2Column = New System.Windows.Forms.ColumnHeader()
        Me.UnitColumn = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'ValueList
        '
        Me.ValueList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.Stage1Column, Me.Stage2Column, Me.UnitColumn})
        Me.ValueList.FullRowSelect = True
        Me.ValueList.Location = New System.Drawing.Point(8, 8)
        Me.ValueList.Name = "ValueList"
        Me.ValueList.Size = New System.Drawing.Size(384, 244)
        Me.ValueList.TabIndex = 0
        Me.ValueList.UseCompatibleStateImageBehavior = False
        Me.ValueList.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = ""
        Me.NameColumn.Width = 170
        '
        'Stage1Column
        '
        Me.Stage1Column.Text = "Stage 1"
        Me.Stage1Column.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Stage1Column.Width = 80
        '
        'Stage2Column
        '
        Me.Stage2Column.Text = "Stage 2"
        Me.Stage2Column.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Stage2Column.Width = 80
        '
        'UnitColumn
        '
        Me.UnitColumn.Text = ""
        Me.UnitColumn.Width = 50
        '
        'frmViewHP_ComW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.ValueList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmViewHP_ComW"
        Me.Text = "Commercial W Operation"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ValueList As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Stage1Column As System.Windows.Forms.ColumnHeader
    Friend WithEvents Stage2Column As System.Windows.Forms.ColumnHeader
    Friend WithEvents UnitColumn As System.Windows.Forms.ColumnHeader
End Class
