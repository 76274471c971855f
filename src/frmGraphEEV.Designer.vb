<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphEEV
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
        Me.EEV1PositionChkBox = New System.Windows.Forms.CheckBox()
        Me.EEV1Position = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Superheat1ChkBox = New System.Windows.Forms.CheckBox()
        Me.Superheat1 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.SH_SetpointChkBox = New System.Windows.Forms.CheckBox()
        Me.SH_Setpoint = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EEV1PositionChkBox
        '
        Me.EEV1PositionChkBox.AutoSize = True
        Me.EEV1PositionChkBox.Checked = True
        Me.EEV1PositionChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.EEV1PositionChkBox.Location = New System.Drawing.Point(4, 31)
        Me.EEV1PositionChkBox.Name = "EEV1PositionChkBox"
        Me.EEV1PositionChkBox.Text = "EEV1 Position"
        '
        'EEV1Position
        '
        Me.EEV1Position.BackColor = System.Drawing.Color.White
        Me.EEV1Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1Position.ForeColor = System.Drawing.Color.DeepPink
        Me.EEV1Position.Location = New System.Drawing.Point(108, 30)
        Me.EEV1Position.Name = "EEV1Position"
        Me.EEV1Position.Size = New System.Drawing.Size(50, 18)
        Me.EEV1Position.Text = "0"
        Me.EEV1Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'Superheat1ChkBox
        '
        Me.Superheat1ChkBox.AutoSize = True
        Me.Superheat1ChkBox.Checked = True
        Me.Superheat1ChkBox.ForeColor = System.Drawing.Color.Green
        Me.Superheat1ChkBox.Location = New System.Drawing.Point(194, 31)
        Me.Superheat1ChkBox.Name = "Superheat1ChkBox"
        Me.Superheat1ChkBox.Text = "Superheat"
        '
        'Superheat1
        '
        Me.Superheat1.BackColor = System.Drawing.Color.White
        Me.Superheat1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Superheat1.ForeColor = System.Drawing.Color.Green
        Me.Superheat1.Location = New System.Drawing.Point(298, 30)
        Me.Superheat1.Name = "Superheat1"
        Me.Superheat1.Size = New System.Drawing.Size(50, 18)
        Me.Superheat1.Text = "0"
        Me.Superheat1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'SH_SetpointChkBox
        '
        Me.SH_SetpointChkBox.AutoSize = True
        Me.SH_SetpointChkBox.Checked = True
        Me.SH_SetpointChkBox.ForeColor = System.Drawing.Color.Blue
        Me.SH_SetpointChkBox.Location = New System.Drawing.Point(384, 31)
        Me.SH_SetpointChkBox.Name = "SH_SetpointChkBox"
        Me.SH_SetpointChkBox.Text = "SH Setpoint"
        '
        'SH_Setpoint
        '
        Me.SH_Setpoint.BackColor = System.Drawing.Color.White
        Me.SH_Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH_Setpoint.ForeColor = System.Drawing.Color.Blue
        Me.SH_Setpoint.Location = New System.Drawing.Point(488, 30)
        Me.SH_Setpoint.Name = "SH_Setpoint"
        Me.SH_Setpoint.Size = New System.Drawing.Size(50, 18)
        Me.SH_Setpoint.Text = "0"
        Me.SH_Setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Series1.Name = "EEV1 Position"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "Superheat"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "SH Setpoint"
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
        'frmGraphEEV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 352)
        Me.Controls.Add(Me.EEV1PositionChkBox)
        Me.Controls.Add(Me.EEV1Position)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Superheat1ChkBox)
        Me.Controls.Add(Me.Superheat1)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.SH_SetpointChkBox)
        Me.Controls.Add(Me.SH_Setpoint)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphEEV"
        Me.Text = "EEV1 Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents EEV1PositionChkBox As CheckBox
    Friend WithEvents EEV1Position As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents Superheat1ChkBox As CheckBox
    Friend WithEvents Superheat1 As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents SH_SetpointChkBox As CheckBox
    Friend WithEvents SH_Setpoint As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
