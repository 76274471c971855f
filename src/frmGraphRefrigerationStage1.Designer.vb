<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphRefrigerationStage1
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
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.LPS1ChkBox = New System.Windows.Forms.CheckBox()
        Me.LPS1 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.HPS1ChkBox = New System.Windows.Forms.CheckBox()
        Me.HPS1 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.EvapTemp1ChkBox = New System.Windows.Forms.CheckBox()
        Me.EvapTemp1 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.CondTemp1ChkBox = New System.Windows.Forms.CheckBox()
        Me.CondTemp1 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LPS1ChkBox
        '
        Me.LPS1ChkBox.AutoSize = True
        Me.LPS1ChkBox.Checked = True
        Me.LPS1ChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.LPS1ChkBox.Location = New System.Drawing.Point(4, 31)
        Me.LPS1ChkBox.Name = "LPS1ChkBox"
        Me.LPS1ChkBox.Text = "LPS1"
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.White
        Me.LPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1.ForeColor = System.Drawing.Color.DeepPink
        Me.LPS1.Location = New System.Drawing.Point(108, 30)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(50, 18)
        Me.LPS1.Text = "0"
        Me.LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'HPS1ChkBox
        '
        Me.HPS1ChkBox.AutoSize = True
        Me.HPS1ChkBox.Checked = True
        Me.HPS1ChkBox.ForeColor = System.Drawing.Color.Green
        Me.HPS1ChkBox.Location = New System.Drawing.Point(194, 31)
        Me.HPS1ChkBox.Name = "HPS1ChkBox"
        Me.HPS1ChkBox.Text = "HPS1"
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.White
        Me.HPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1.ForeColor = System.Drawing.Color.Green
        Me.HPS1.Location = New System.Drawing.Point(298, 30)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(50, 18)
        Me.HPS1.Text = "0"
        Me.HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'EvapTemp1ChkBox
        '
        Me.EvapTemp1ChkBox.AutoSize = True
        Me.EvapTemp1ChkBox.Checked = True
        Me.EvapTemp1ChkBox.ForeColor = System.Drawing.Color.Blue
        Me.EvapTemp1ChkBox.Location = New System.Drawing.Point(384, 31)
        Me.EvapTemp1ChkBox.Name = "EvapTemp1ChkBox"
        Me.EvapTemp1ChkBox.Text = "Evaporating"
        '
        'EvapTemp1
        '
        Me.EvapTemp1.BackColor = System.Drawing.Color.White
        Me.EvapTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvapTemp1.ForeColor = System.Drawing.Color.Blue
        Me.EvapTemp1.Location = New System.Drawing.Point(488, 30)
        Me.EvapTemp1.Name = "EvapTemp1"
        Me.EvapTemp1.Size = New System.Drawing.Size(50, 18)
        Me.EvapTemp1.Text = "0"
        Me.EvapTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        '
        'CondTemp1ChkBox
        '
        Me.CondTemp1ChkBox.AutoSize = True
        Me.CondTemp1ChkBox.Checked = True
        Me.CondTemp1ChkBox.ForeColor = System.Drawing.Color.DarkOrange
        Me.CondTemp1ChkBox.Location = New System.Drawing.Point(4, 53)
        Me.CondTemp1ChkBox.Name = "CondTemp1ChkBox"
        Me.CondTemp1ChkBox.Text = "Condensing"
        '
        'CondTemp1
        '
        Me.CondTemp1.BackColor = System.Drawing.Color.White
        Me.CondTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondTemp1.ForeColor = System.Drawing.Color.DarkOrange
        Me.CondTemp1.Location = New System.Drawing.Point(108, 52)
        Me.CondTemp1.Name = "CondTemp1"
        Me.CondTemp1.Size = New System.Drawing.Size(50, 18)
        Me.CondTemp1.Text = "0"
        Me.CondTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(160, 54)
        Me.UnitsLabel4.Name = "UnitsLabel4"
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
        Me.Chart1.Location = New System.Drawing.Point(0, 74)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.DeepPink
        Series1.Legend = "Legend1"
        Series1.Name = "LPS1"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "HPS1"
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Evaporating"
        Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series3)
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.DarkOrange
        Series4.Legend = "Legend1"
        Series4.Name = "Condensing"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series4)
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
        'frmGraphRefrigerationStage1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 374)
        Me.Controls.Add(Me.LPS1ChkBox)
        Me.Controls.Add(Me.LPS1)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.HPS1ChkBox)
        Me.Controls.Add(Me.HPS1)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.EvapTemp1ChkBox)
        Me.Controls.Add(Me.EvapTemp1)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.CondTemp1ChkBox)
        Me.Controls.Add(Me.CondTemp1)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphRefrigerationStage1"
        Me.Text = "Refrigeration Stage 1 Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LPS1ChkBox As CheckBox
    Friend WithEvents LPS1 As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents HPS1ChkBox As CheckBox
    Friend WithEvents HPS1 As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents EvapTemp1ChkBox As CheckBox
    Friend WithEvents EvapTemp1 As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents CondTemp1ChkBox As CheckBox
    Friend WithEvents CondTemp1 As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
