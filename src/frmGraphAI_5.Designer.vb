<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphAI_5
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.AI5ChkBox = New System.Windows.Forms.CheckBox()
        Me.AI5 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AI5ChkBox
        '
        Me.AI5ChkBox.AutoSize = True
        Me.AI5ChkBox.Checked = True
        Me.AI5ChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.AI5ChkBox.Location = New System.Drawing.Point(4, 31)
        Me.AI5ChkBox.Name = "AI5ChkBox"
        Me.AI5ChkBox.Text = "AI5"
        '
        'AI5
        '
        Me.AI5.BackColor = System.Drawing.Color.White
        Me.AI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5.ForeColor = System.Drawing.Color.DeepPink
        Me.AI5.Location = New System.Drawing.Point(108, 30)
        Me.AI5.Name = "AI5"
        Me.AI5.Size = New System.Drawing.Size(50, 18)
        Me.AI5.Text = "0"
        Me.AI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 52)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.DeepPink
        Series1.Legend = "Legend1"
        Series1.Name = "AI5"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(580, 300)
        Me.Chart1.TabStop = False
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(200, 13)
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(370, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(200, 13)
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.Text = "Refresh:"
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'frmGraphAI_5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 352)
        Me.Controls.Add(Me.AI5ChkBox)
        Me.Controls.Add(Me.AI5)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphAI_5"
        Me.Text = "AI5 Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AI5ChkBox As CheckBox
    Friend WithEvents AI5 As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
