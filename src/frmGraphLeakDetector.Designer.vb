<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphLeakDetector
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphLeakDetector))
        Me.CabinetTemp = New System.Windows.Forms.Label()
        Me.LFLvalue = New System.Windows.Forms.Label()
        Me.LFLchkbox = New System.Windows.Forms.CheckBox()
        Me.CabinetTempchkbox = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.LeakDetectorChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.LeakDetectorChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CabinetTemp
        '
        Me.CabinetTemp.BackColor = System.Drawing.Color.White
        Me.CabinetTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CabinetTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CabinetTemp.ForeColor = System.Drawing.Color.Green
        Me.CabinetTemp.Location = New System.Drawing.Point(277, 27)
        Me.CabinetTemp.Name = "CabinetTemp"
        Me.CabinetTemp.Size = New System.Drawing.Size(42, 18)
        Me.CabinetTemp.TabIndex = 433
        Me.CabinetTemp.Text = "0.0"
        Me.CabinetTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LFLvalue
        '
        Me.LFLvalue.BackColor = System.Drawing.Color.White
        Me.LFLvalue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LFLvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFLvalue.ForeColor = System.Drawing.Color.DeepPink
        Me.LFLvalue.Location = New System.Drawing.Point(118, 27)
        Me.LFLvalue.Name = "LFLvalue"
        Me.LFLvalue.Size = New System.Drawing.Size(42, 18)
        Me.LFLvalue.TabIndex = 432
        Me.LFLvalue.Text = "0"
        Me.LFLvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LFLchkbox
        '
        Me.LFLchkbox.AutoSize = True
        Me.LFLchkbox.Checked = True
        Me.LFLchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LFLchkbox.ForeColor = System.Drawing.Color.DeepPink
        Me.LFLchkbox.Location = New System.Drawing.Point(69, 29)
        Me.LFLchkbox.Name = "LFLchkbox"
        Me.LFLchkbox.Size = New System.Drawing.Size(44, 17)
        Me.LFLchkbox.TabIndex = 426
        Me.LFLchkbox.Text = "LFL"
        Me.LFLchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LFLchkbox.UseVisualStyleBackColor = True
        '
        'CabinetTempchkbox
        '
        Me.CabinetTempchkbox.AutoSize = True
        Me.CabinetTempchkbox.Checked = True
        Me.CabinetTempchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CabinetTempchkbox.ForeColor = System.Drawing.Color.Green
        Me.CabinetTempchkbox.Location = New System.Drawing.Point(189, 29)
        Me.CabinetTempchkbox.Name = "CabinetTempchkbox"
        Me.CabinetTempchkbox.Size = New System.Drawing.Size(92, 17)
        Me.CabinetTempchkbox.TabIndex = 427
        Me.CabinetTempchkbox.Text = "Cabinet Temp"
        Me.CabinetTempchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CabinetTempchkbox.UseVisualStyleBackColor = True
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(163, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(15, 13)
        Me.UnitsLabel1.TabIndex = 428
        Me.UnitsLabel1.Text = "%"
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel.Location = New System.Drawing.Point(321, 31)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel.TabIndex = 429
        Me.UnitsLabel.Text = "°F"
        '
        'LeakDetectorChart
        '
        Me.LeakDetectorChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.MajorTickMark.Size = 2!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScaleBreakStyle.Enabled = True
        ChartArea1.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ControlDarkDark
        ChartArea1.AxisX.ScrollBar.IsPositionedInside = False
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.DeepPink
        ChartArea1.AxisY.LabelStyle.Interval = 0R
        ChartArea1.AxisY.MajorGrid.Interval = 0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DeepPink
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DeepPink
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.Maximum = 100R
        ChartArea1.AxisY.Minimum = 0R
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DeepPink
        ChartArea1.AxisY.Title = "LFL %"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.DeepPink
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.LabelStyle.Interval = 0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0R
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.MajorTickMark.Interval = 0R
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.Title = "CABINET TEMP °F (°C)"
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.Green
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.LeakDetectorChart.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.LeakDetectorChart.Legends.Add(Legend1)
        Me.LeakDetectorChart.Location = New System.Drawing.Point(-10, 32)
        Me.LeakDetectorChart.Name = "LeakDetectorChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DeepPink
        Series1.LabelToolTip = "#VAL{N1}"
        Series1.Legend = "Legend1"
        Series1.MarkerColor = System.Drawing.Color.Green
        Series1.Name = "LFL %"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Green
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Cabinet Temp"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.LeakDetectorChart.Series.Add(Series1)
        Me.LeakDetectorChart.Series.Add(Series2)
        Me.LeakDetectorChart.Size = New System.Drawing.Size(520, 380)
        Me.LeakDetectorChart.SuppressExceptions = True
        Me.LeakDetectorChart.TabIndex = 425
        Me.LeakDetectorChart.TabStop = False
        Me.LeakDetectorChart.Text = "Chart1"
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 424
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(340, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 423
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 422
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.TabIndex = 421
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'frmGraphLeakDetector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.CabinetTemp)
        Me.Controls.Add(Me.LFLvalue)
        Me.Controls.Add(Me.LFLchkbox)
        Me.Controls.Add(Me.CabinetTempchkbox)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.UnitsLabel)
        Me.Controls.Add(Me.LeakDetectorChart)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraphLeakDetector"
        Me.Text = "Leak Detector LFL% Graph"
        CType(Me.LeakDetectorChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CabinetTemp As Label
    Friend WithEvents LFLvalue As Label
    Friend WithEvents LFLchkbox As CheckBox
    Friend WithEvents CabinetTempchkbox As CheckBox
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents UnitsLabel As Label
    Friend WithEvents LeakDetectorChart As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
