<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphOutputSignals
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
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Stage1ChkBox = New System.Windows.Forms.CheckBox()
        Me.Stage1 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Stage2ChkBox = New System.Windows.Forms.CheckBox()
        Me.Stage2 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.RV1ChkBox = New System.Windows.Forms.CheckBox()
        Me.RV1 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.RV2ChkBox = New System.Windows.Forms.CheckBox()
        Me.RV2 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.SOL1ChkBox = New System.Windows.Forms.CheckBox()
        Me.SOL1 = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.SOL2ChkBox = New System.Windows.Forms.CheckBox()
        Me.SOL2 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Stage1ChkBox
        '
        Me.Stage1ChkBox.AutoSize = True
        Me.Stage1ChkBox.Checked = True
        Me.Stage1ChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.Stage1ChkBox.Location = New System.Drawing.Point(4, 31)
        Me.Stage1ChkBox.Name = "Stage1ChkBox"
        Me.Stage1ChkBox.Text = "Stage 1"
        '
        'Stage1
        '
        Me.Stage1.BackColor = System.Drawing.Color.White
        Me.Stage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage1.ForeColor = System.Drawing.Color.DeepPink
        Me.Stage1.Location = New System.Drawing.Point(108, 30)
        Me.Stage1.Name = "Stage1"
        Me.Stage1.Size = New System.Drawing.Size(50, 18)
        Me.Stage1.Text = "0"
        Me.Stage1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'Stage2ChkBox
        '
        Me.Stage2ChkBox.AutoSize = True
        Me.Stage2ChkBox.Checked = True
        Me.Stage2ChkBox.ForeColor = System.Drawing.Color.Green
        Me.Stage2ChkBox.Location = New System.Drawing.Point(194, 31)
        Me.Stage2ChkBox.Name = "Stage2ChkBox"
        Me.Stage2ChkBox.Text = "Stage 2"
        '
        'Stage2
        '
        Me.Stage2.BackColor = System.Drawing.Color.White
        Me.Stage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2.ForeColor = System.Drawing.Color.Green
        Me.Stage2.Location = New System.Drawing.Point(298, 30)
        Me.Stage2.Name = "Stage2"
        Me.Stage2.Size = New System.Drawing.Size(50, 18)
        Me.Stage2.Text = "0"
        Me.Stage2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'RV1ChkBox
        '
        Me.RV1ChkBox.AutoSize = True
        Me.RV1ChkBox.Checked = True
        Me.RV1ChkBox.ForeColor = System.Drawing.Color.Blue
        Me.RV1ChkBox.Location = New System.Drawing.Point(384, 31)
        Me.RV1ChkBox.Name = "RV1ChkBox"
        Me.RV1ChkBox.Text = "RV1"
        '
        'RV1
        '
        Me.RV1.BackColor = System.Drawing.Color.White
        Me.RV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RV1.ForeColor = System.Drawing.Color.Blue
        Me.RV1.Location = New System.Drawing.Point(488, 30)
        Me.RV1.Name = "RV1"
        Me.RV1.Size = New System.Drawing.Size(50, 18)
        Me.RV1.Text = "0"
        Me.RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        '
        'RV2ChkBox
        '
        Me.RV2ChkBox.AutoSize = True
        Me.RV2ChkBox.Checked = True
        Me.RV2ChkBox.ForeColor = System.Drawing.Color.DarkOrange
        Me.RV2ChkBox.Location = New System.Drawing.Point(4, 53)
        Me.RV2ChkBox.Name = "RV2ChkBox"
        Me.RV2ChkBox.Text = "RV2"
        '
        'RV2
        '
        Me.RV2.BackColor = System.Drawing.Color.White
        Me.RV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RV2.ForeColor = System.Drawing.Color.DarkOrange
        Me.RV2.Location = New System.Drawing.Point(108, 52)
        Me.RV2.Name = "RV2"
        Me.RV2.Size = New System.Drawing.Size(50, 18)
        Me.RV2.Text = "0"
        Me.RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(160, 54)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        '
        'SOL1ChkBox
        '
        Me.SOL1ChkBox.AutoSize = True
        Me.SOL1ChkBox.Checked = True
        Me.SOL1ChkBox.ForeColor = System.Drawing.Color.Purple
        Me.SOL1ChkBox.Location = New System.Drawing.Point(194, 53)
        Me.SOL1ChkBox.Name = "SOL1ChkBox"
        Me.SOL1ChkBox.Text = "SOL1"
        '
        'SOL1
        '
        Me.SOL1.BackColor = System.Drawing.Color.White
        Me.SOL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SOL1.ForeColor = System.Drawing.Color.Purple
        Me.SOL1.Location = New System.Drawing.Point(298, 52)
        Me.SOL1.Name = "SOL1"
        Me.SOL1.Size = New System.Drawing.Size(50, 18)
        Me.SOL1.Text = "0"
        Me.SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel5.Location = New System.Drawing.Point(350, 54)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        '
        'SOL2ChkBox
        '
        Me.SOL2ChkBox.AutoSize = True
        Me.SOL2ChkBox.Checked = True
        Me.SOL2ChkBox.ForeColor = System.Drawing.Color.Red
        Me.SOL2ChkBox.Location = New System.Drawing.Point(384, 53)
        Me.SOL2ChkBox.Name = "SOL2ChkBox"
        Me.SOL2ChkBox.Text = "SOL2"
        '
        'SOL2
        '
        Me.SOL2.BackColor = System.Drawing.Color.White
        Me.SOL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SOL2.ForeColor = System.Drawing.Color.Red
        Me.SOL2.Location = New System.Drawing.Point(488, 52)
        Me.SOL2.Name = "SOL2"
        Me.SOL2.Size = New System.Drawing.Size(50, 18)
        Me.SOL2.Text = "0"
        Me.SOL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel6.Location = New System.Drawing.Point(540, 54)
        Me.UnitsLabel6.Name = "UnitsLabel6"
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
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series1.Color = System.Drawing.Color.DeepPink
        Series1.Legend = "Legend1"
        Series1.Name = "Stage 1"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "Stage 2"
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "RV1"
        Me.Chart1.Series.Add(Series3)
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.DarkOrange
        Series4.Legend = "Legend1"
        Series4.Name = "RV2"
        Me.Chart1.Series.Add(Series4)
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series5.Color = System.Drawing.Color.Purple
        Series5.Legend = "Legend1"
        Series5.Name = "SOL1"
        Me.Chart1.Series.Add(Series5)
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.Name = "SOL2"
        Me.Chart1.Series.Add(Series6)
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
        'frmGraphOutputSignals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 374)
        Me.Controls.Add(Me.Stage1ChkBox)
        Me.Controls.Add(Me.Stage1)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Stage2ChkBox)
        Me.Controls.Add(Me.Stage2)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.RV1ChkBox)
        Me.Controls.Add(Me.RV1)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.RV2ChkBox)
        Me.Controls.Add(Me.RV2)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.SOL1ChkBox)
        Me.Controls.Add(Me.SOL1)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.SOL2ChkBox)
        Me.Controls.Add(Me.SOL2)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphOutputSignals"
        Me.Text = "Output Signals Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Stage1ChkBox As CheckBox
    Friend WithEvents Stage1 As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents Stage2ChkBox As CheckBox
    Friend WithEvents Stage2 As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents RV1ChkBox As CheckBox
    Friend WithEvents RV1 As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents RV2ChkBox As CheckBox
    Friend WithEvents RV2 As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents SOL1ChkBox As CheckBox
    Friend WithEvents SOL1 As Label
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents SOL2ChkBox As CheckBox
    Friend WithEvents SOL2 As Label
    Friend WithEvents UnitsLabel6 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
