<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerformance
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
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.CapacityChkBox = New System.Windows.Forms.CheckBox()
        Me.Capacity = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Stage1AmpsChkBox = New System.Windows.Forms.CheckBox()
        Me.Stage1Amps = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.Stage2AmpsChkBox = New System.Windows.Forms.CheckBox()
        Me.Stage2Amps = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CapacityChkBox
        '
        Me.CapacityChkBox.AutoSize = True
        Me.CapacityChkBox.Checked = True
        Me.CapacityChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.CapacityChkBox.Location = New System.Drawing.Point(4, 31)
        Me.CapacityChkBox.Name = "CapacityChkBox"
        Me.CapacityChkBox.Text = "Capacity"
        '
        'Capacity
        '
        Me.Capacity.BackColor = System.Drawing.Color.White
        Me.Capacity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Capacity.ForeColor = System.Drawing.Color.DeepPink
        Me.Capacity.Location = New System.Drawing.Point(108, 30)
        Me.Capacity.Name = "Capacity"
        Me.Capacity.Size = New System.Drawing.Size(50, 18)
        Me.Capacity.Text = "0"
        Me.Capacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'Stage1AmpsChkBox
        '
        Me.Stage1AmpsChkBox.AutoSize = True
        Me.Stage1AmpsChkBox.Checked = True
        Me.Stage1AmpsChkBox.ForeColor = System.Drawing.Color.Green
        Me.Stage1AmpsChkBox.Location = New System.Drawing.Point(194, 31)
        Me.Stage1AmpsChkBox.Name = "Stage1AmpsChkBox"
        Me.Stage1AmpsChkBox.Text = "Stage 1 Current"
        '
        'Stage1Amps
        '
        Me.Stage1Amps.BackColor = System.Drawing.Color.White
        Me.Stage1Amps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage1Amps.ForeColor = System.Drawing.Color.Green
        Me.Stage1Amps.Location = New System.Drawing.Point(298, 30)
        Me.Stage1Amps.Name = "Stage1Amps"
        Me.Stage1Amps.Size = New System.Drawing.Size(50, 18)
        Me.Stage1Amps.Text = "0"
        Me.Stage1Amps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'Stage2AmpsChkBox
        '
        Me.Stage2AmpsChkBox.AutoSize = True
        Me.Stage2AmpsChkBox.Checked = True
        Me.Stage2AmpsChkBox.ForeColor = System.Drawing.Color.Blue
        Me.Stage2AmpsChkBox.Location = New System.Drawing.Point(384, 31)
        Me.Stage2AmpsChkBox.Name = "Stage2AmpsChkBox"
        Me.Stage2AmpsChkBox.Text = "Stage 2 Current"
        '
        'Stage2Amps
        '
        Me.Stage2Amps.BackColor = System.Drawing.Color.White
        Me.Stage2Amps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2Amps.ForeColor = System.Drawing.Color.Blue
        Me.Stage2Amps.Location = New System.Drawing.Point(488, 30)
        Me.Stage2Amps.Name = "Stage2Amps"
        Me.Stage2Amps.Size = New System.Drawing.Size(50, 18)
        Me.Stage2Amps.Text = "0"
        Me.Stage2Amps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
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
        Series1.Name = "Capacity"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "Stage 1 Current"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Stage 2 Current"
        Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series3)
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
        'frmPerformance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 352)
        Me.Controls.Add(Me.CapacityChkBox)
        Me.Controls.Add(Me.Capacity)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Stage1AmpsChkBox)
        Me.Controls.Add(Me.Stage1Amps)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.Stage2AmpsChkBox)
        Me.Controls.Add(Me.Stage2Amps)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmPerformance"
        Me.Text = "Performance"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CapacityChkBox As CheckBox
    Friend WithEvents Capacity As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents Stage1AmpsChkBox As CheckBox
    Friend WithEvents Stage1Amps As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents Stage2AmpsChkBox As CheckBox
    Friend WithEvents Stage2Amps As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
