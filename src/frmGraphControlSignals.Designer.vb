<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphControlSignals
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
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SystemGChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemG = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.SystemY1ChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemY1 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.SystemY2ChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemY2 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.SystemW2ChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemW2 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.SystemOChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemO = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.SystemY1AChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemY1A = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.SystemY2AChkBox = New System.Windows.Forms.CheckBox()
        Me.SystemY2A = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SystemGChkBox
        '
        Me.SystemGChkBox.AutoSize = True
        Me.SystemGChkBox.Checked = True
        Me.SystemGChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.SystemGChkBox.Location = New System.Drawing.Point(4, 31)
        Me.SystemGChkBox.Name = "SystemGChkBox"
        Me.SystemGChkBox.Text = "G"
        '
        'SystemG
        '
        Me.SystemG.BackColor = System.Drawing.Color.White
        Me.SystemG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemG.ForeColor = System.Drawing.Color.DeepPink
        Me.SystemG.Location = New System.Drawing.Point(108, 30)
        Me.SystemG.Name = "SystemG"
        Me.SystemG.Size = New System.Drawing.Size(50, 18)
        Me.SystemG.Text = "0"
        Me.SystemG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'SystemY1ChkBox
        '
        Me.SystemY1ChkBox.AutoSize = True
        Me.SystemY1ChkBox.Checked = True
        Me.SystemY1ChkBox.ForeColor = System.Drawing.Color.Green
        Me.SystemY1ChkBox.Location = New System.Drawing.Point(194, 31)
        Me.SystemY1ChkBox.Name = "SystemY1ChkBox"
        Me.SystemY1ChkBox.Text = "Y1"
        '
        'SystemY1
        '
        Me.SystemY1.BackColor = System.Drawing.Color.White
        Me.SystemY1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemY1.ForeColor = System.Drawing.Color.Green
        Me.SystemY1.Location = New System.Drawing.Point(298, 30)
        Me.SystemY1.Name = "SystemY1"
        Me.SystemY1.Size = New System.Drawing.Size(50, 18)
        Me.SystemY1.Text = "0"
        Me.SystemY1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'SystemY2ChkBox
        '
        Me.SystemY2ChkBox.AutoSize = True
        Me.SystemY2ChkBox.Checked = True
        Me.SystemY2ChkBox.ForeColor = System.Drawing.Color.Blue
        Me.SystemY2ChkBox.Location = New System.Drawing.Point(384, 31)
        Me.SystemY2ChkBox.Name = "SystemY2ChkBox"
        Me.SystemY2ChkBox.Text = "Y2"
        '
        'SystemY2
        '
        Me.SystemY2.BackColor = System.Drawing.Color.White
        Me.SystemY2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemY2.ForeColor = System.Drawing.Color.Blue
        Me.SystemY2.Location = New System.Drawing.Point(488, 30)
        Me.SystemY2.Name = "SystemY2"
        Me.SystemY2.Size = New System.Drawing.Size(50, 18)
        Me.SystemY2.Text = "0"
        Me.SystemY2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        '
        'SystemW2ChkBox
        '
        Me.SystemW2ChkBox.AutoSize = True
        Me.SystemW2ChkBox.Checked = True
        Me.SystemW2ChkBox.ForeColor = System.Drawing.Color.DarkOrange
        Me.SystemW2ChkBox.Location = New System.Drawing.Point(4, 53)
        Me.SystemW2ChkBox.Name = "SystemW2ChkBox"
        Me.SystemW2ChkBox.Text = "W2"
        '
        'SystemW2
        '
        Me.SystemW2.BackColor = System.Drawing.Color.White
        Me.SystemW2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemW2.ForeColor = System.Drawing.Color.DarkOrange
        Me.SystemW2.Location = New System.Drawing.Point(108, 52)
        Me.SystemW2.Name = "SystemW2"
        Me.SystemW2.Size = New System.Drawing.Size(50, 18)
        Me.SystemW2.Text = "0"
        Me.SystemW2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(160, 54)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        '
        'SystemOChkBox
        '
        Me.SystemOChkBox.AutoSize = True
        Me.SystemOChkBox.Checked = True
        Me.SystemOChkBox.ForeColor = System.Drawing.Color.Purple
        Me.SystemOChkBox.Location = New System.Drawing.Point(194, 53)
        Me.SystemOChkBox.Name = "SystemOChkBox"
        Me.SystemOChkBox.Text = "O"
        '
        'SystemO
        '
        Me.SystemO.BackColor = System.Drawing.Color.White
        Me.SystemO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemO.ForeColor = System.Drawing.Color.Purple
        Me.SystemO.Location = New System.Drawing.Point(298, 52)
        Me.SystemO.Name = "SystemO"
        Me.SystemO.Size = New System.Drawing.Size(50, 18)
        Me.SystemO.Text = "0"
        Me.SystemO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel5.Location = New System.Drawing.Point(350, 54)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        '
        'SystemY1AChkBox
        '
        Me.SystemY1AChkBox.AutoSize = True
        Me.SystemY1AChkBox.Checked = True
        Me.SystemY1AChkBox.ForeColor = System.Drawing.Color.Red
        Me.SystemY1AChkBox.Location = New System.Drawing.Point(384, 53)
        Me.SystemY1AChkBox.Name = "SystemY1AChkBox"
        Me.SystemY1AChkBox.Text = "Y1A"
        '
        'SystemY1A
        '
        Me.SystemY1A.BackColor = System.Drawing.Color.White
        Me.SystemY1A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemY1A.ForeColor = System.Drawing.Color.Red
        Me.SystemY1A.Location = New System.Drawing.Point(488, 52)
        Me.SystemY1A.Name = "SystemY1A"
        Me.SystemY1A.Size = New System.Drawing.Size(50, 18)
        Me.SystemY1A.Text = "0"
        Me.SystemY1A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel6.Location = New System.Drawing.Point(540, 54)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        '
        'SystemY2AChkBox
        '
        Me.SystemY2AChkBox.AutoSize = True
        Me.SystemY2AChkBox.Checked = True
        Me.SystemY2AChkBox.ForeColor = System.Drawing.Color.Teal
        Me.SystemY2AChkBox.Location = New System.Drawing.Point(4, 75)
        Me.SystemY2AChkBox.Name = "SystemY2AChkBox"
        Me.SystemY2AChkBox.Text = "Y2A"
        '
        'SystemY2A
        '
        Me.SystemY2A.BackColor = System.Drawing.Color.White
        Me.SystemY2A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemY2A.ForeColor = System.Drawing.Color.Teal
        Me.SystemY2A.Location = New System.Drawing.Point(108, 74)
        Me.SystemY2A.Name = "SystemY2A"
        Me.SystemY2A.Size = New System.Drawing.Size(50, 18)
        Me.SystemY2A.Text = "0"
        Me.SystemY2A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel7.Location = New System.Drawing.Point(160, 76)
        Me.UnitsLabel7.Name = "UnitsLabel7"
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
        Me.Chart1.Location = New System.Drawing.Point(0, 96)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series1.Color = System.Drawing.Color.DeepPink
        Series1.Legend = "Legend1"
        Series1.Name = "G"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "Y1"
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Y2"
        Me.Chart1.Series.Add(Series3)
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.DarkOrange
        Series4.Legend = "Legend1"
        Series4.Name = "W2"
        Me.Chart1.Series.Add(Series4)
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series5.Color = System.Drawing.Color.Purple
        Series5.Legend = "Legend1"
        Series5.Name = "O"
        Me.Chart1.Series.Add(Series5)
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.Name = "Y1A"
        Me.Chart1.Series.Add(Series6)
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series7.Color = System.Drawing.Color.Teal
        Series7.Legend = "Legend1"
        Series7.Name = "Y2A"
        Me.Chart1.Series.Add(Series7)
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
        'frmGraphControlSignals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 396)
        Me.Controls.Add(Me.SystemGChkBox)
        Me.Controls.Add(Me.SystemG)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.SystemY1ChkBox)
        Me.Controls.Add(Me.SystemY1)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.SystemY2ChkBox)
        Me.Controls.Add(Me.SystemY2)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.SystemW2ChkBox)
        Me.Controls.Add(Me.SystemW2)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.SystemOChkBox)
        Me.Controls.Add(Me.SystemO)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.SystemY1AChkBox)
        Me.Controls.Add(Me.SystemY1A)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.SystemY2AChkBox)
        Me.Controls.Add(Me.SystemY2A)
        Me.Controls.Add(Me.UnitsLabel7)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphControlSignals"
        Me.Text = "Control Signals Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SystemGChkBox As CheckBox
    Friend WithEvents SystemG As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents SystemY1ChkBox As CheckBox
    Friend WithEvents SystemY1 As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents SystemY2ChkBox As CheckBox
    Friend WithEvents SystemY2 As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents SystemW2ChkBox As CheckBox
    Friend WithEvents SystemW2 As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents SystemOChkBox As CheckBox
    Friend WithEvents SystemO As Label
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents SystemY1AChkBox As CheckBox
    Friend WithEvents SystemY1A As Label
    Friend WithEvents UnitsLabel6 As Label
    Friend WithEvents SystemY2AChkBox As CheckBox
    Friend WithEvents SystemY2A As Label
    Friend WithEvents UnitsLabel7 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
