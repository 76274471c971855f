<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphRefrigerationStage2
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
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.LPS2ChkBox = New System.Windows.Forms.CheckBox()
        Me.LPS2 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.HPS2ChkBox = New System.Windows.Forms.CheckBox()
        Me.HPS2 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.EvapTemp2ChkBox = New System.Windows.Forms.CheckBox()
        Me.EvapTemp2 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.CondTemp2ChkBox = New System.Windows.Forms.CheckBox()
        Me.CondTemp2 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.chkRefDiff1 = New System.Windows.Forms.CheckBox()
        Me.RefDiff1 = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LPS2ChkBox
        '
        Me.LPS2ChkBox.AutoSize = True
        Me.LPS2ChkBox.Checked = True
        Me.LPS2ChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.LPS2ChkBox.Location = New System.Drawing.Point(4, 31)
        Me.LPS2ChkBox.Name = "LPS2ChkBox"
        Me.LPS2ChkBox.Text = "LPS2"
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.White
        Me.LPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2.ForeColor = System.Drawing.Color.DeepPink
        Me.LPS2.Location = New System.Drawing.Point(108, 30)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(50, 18)
        Me.LPS2.Text = "0"
        Me.LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'HPS2ChkBox
        '
        Me.HPS2ChkBox.AutoSize = True
        Me.HPS2ChkBox.Checked = True
        Me.HPS2ChkBox.ForeColor = System.Drawing.Color.Green
        Me.HPS2ChkBox.Location = New System.Drawing.Point(194, 31)
        Me.HPS2ChkBox.Name = "HPS2ChkBox"
        Me.HPS2ChkBox.Text = "HPS2"
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.White
        Me.HPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2.ForeColor = System.Drawing.Color.Green
        Me.HPS2.Location = New System.Drawing.Point(298, 30)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(50, 18)
        Me.HPS2.Text = "0"
        Me.HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'EvapTemp2ChkBox
        '
        Me.EvapTemp2ChkBox.AutoSize = True
        Me.EvapTemp2ChkBox.Checked = True
        Me.EvapTemp2ChkBox.ForeColor = System.Drawing.Color.Blue
        Me.EvapTemp2ChkBox.Location = New System.Drawing.Point(384, 31)
        Me.EvapTemp2ChkBox.Name = "EvapTemp2ChkBox"
        Me.EvapTemp2ChkBox.Text = "Evaporating"
        '
        'EvapTemp2
        '
        Me.EvapTemp2.BackColor = System.Drawing.Color.White
        Me.EvapTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvapTemp2.ForeColor = System.Drawing.Color.Blue
        Me.EvapTemp2.Location = New System.Drawing.Point(488, 30)
        Me.EvapTemp2.Name = "EvapTemp2"
        Me.EvapTemp2.Size = New System.Drawing.Size(50, 18)
        Me.EvapTemp2.Text = "0"
        Me.EvapTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        '
        'CondTemp2ChkBox
        '
        Me.CondTemp2ChkBox.AutoSize = True
        Me.CondTemp2ChkBox.Checked = True
        Me.CondTemp2ChkBox.ForeColor = System.Drawing.Color.DarkOrange
        Me.CondTemp2ChkBox.Location = New System.Drawing.Point(4, 53)
        Me.CondTemp2ChkBox.Name = "CondTemp2ChkBox"
        Me.CondTemp2ChkBox.Text = "Condensing"
        '
        'CondTemp2
        '
        Me.CondTemp2.BackColor = System.Drawing.Color.White
        Me.CondTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondTemp2.ForeColor = System.Drawing.Color.DarkOrange
        Me.CondTemp2.Location = New System.Drawing.Point(108, 52)
        Me.CondTemp2.Name = "CondTemp2"
        Me.CondTemp2.Size = New System.Drawing.Size(50, 18)
        Me.CondTemp2.Text = "0"
        Me.CondTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(160, 54)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        '
        'chkRefDiff1
        '
        Me.chkRefDiff1.AutoSize = True
        Me.chkRefDiff1.ForeColor = System.Drawing.Color.Purple
        Me.chkRefDiff1.Location = New System.Drawing.Point(194, 53)
        Me.chkRefDiff1.Name = "chkRefDiff1"
        Me.chkRefDiff1.Text = "HPS2 - LPS2"
        Me.chkRefDiff1.Visible = False
        '
        'RefDiff1
        '
        Me.RefDiff1.BackColor = System.Drawing.Color.White
        Me.RefDiff1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RefDiff1.ForeColor = System.Drawing.Color.Purple
        Me.RefDiff1.Location = New System.Drawing.Point(298, 52)
        Me.RefDiff1.Name = "RefDiff1"
        Me.RefDiff1.Size = New System.Drawing.Size(50, 18)
        Me.RefDiff1.Text = "0"
        Me.RefDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RefDiff1.Visible = False
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel5.Location = New System.Drawing.Point(350, 54)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Visible = False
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
        Series1.Name = "LPS2"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "HPS2"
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
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Purple
        Series5.Legend = "Legend1"
        Series5.Name = "HPS2 - LPS2"
        Me.Chart1.Series.Add(Series5)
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
        'frmGraphRefrigerationStage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 374)
        Me.Controls.Add(Me.LPS2ChkBox)
        Me.Controls.Add(Me.LPS2)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.HPS2ChkBox)
        Me.Controls.Add(Me.HPS2)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.EvapTemp2ChkBox)
        Me.Controls.Add(Me.EvapTemp2)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.CondTemp2ChkBox)
        Me.Controls.Add(Me.CondTemp2)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.chkRefDiff1)
        Me.Controls.Add(Me.RefDiff1)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphRefrigerationStage2"
        Me.Text = "Refrigeration Stage 2 Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LPS2ChkBox As CheckBox
    Friend WithEvents LPS2 As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents HPS2ChkBox As CheckBox
    Friend WithEvents HPS2 As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents EvapTemp2ChkBox As CheckBox
    Friend WithEvents EvapTemp2 As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents CondTemp2ChkBox As CheckBox
    Friend WithEvents CondTemp2 As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents chkRefDiff1 As CheckBox
    Friend WithEvents RefDiff1 As Label
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
