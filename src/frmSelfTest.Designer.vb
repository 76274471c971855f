<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelfTest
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
        Me.TestList = New System.Windows.Forms.ListView()
        Me.TestColumn = New System.Windows.Forms.ColumnHeader()
        Me.ResultColumn = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'TestList
        '
        Me.TestList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TestColumn, Me.ResultColumn})
        Me.TestList.FullRowSelect = True
        Me.TestList.Location = New System.Drawing.Point(8, 8)
        Me.TestList.Name = "TestList"
        Me.TestList.Size = New System.Drawing.Size(260, 196)
        Me.TestList.TabIndex = 0
        Me.TestList.UseCompatibleStateImageBehavior = False
        Me.TestList.View = System.Windows.Forms.View.Details
        '
        'TestColumn
        '
        Me.TestColumn.Text = "Board test"
        Me.TestColumn.Width = 170
        '
        'ResultColumn
        '
        Me.ResultColumn.Text = "Result"
        Me.ResultColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ResultColumn.Width = 80
        '
        'frmSelfTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(276, 212)
        Me.Controls.Add(Me.TestList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSelfTest"
        Me.Text = "Self Test"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TestList As System.Windows.Forms.ListView
    Friend WithEvents TestColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ResultColumn As System.Windows.Forms.ColumnHeader
End Class
