<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphDigitalInputs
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
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ODFlowChkBox = New System.Windows.Forms.CheckBox()
        Me.ODFlow = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.IDFlowChkBox = New System.Windows.Forms.CheckBox()
        Me.IDFlow = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.PM1ChkBox = New System.Windows.Forms.CheckBox()
        Me.PM1 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.PM2ChkBox = New System.Windows.Forms.CheckBox()
        Me.PM2 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.CM1ChkBox = New System.Windows.Forms.CheckBox()
        Me.CM1 = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.CM2ChkBox = New System.Windows.Forms.CheckBox()
        Me.CM2 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.DI0ChkBox = New System.Windows.Forms.CheckBox()
        Me.DI0 = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.DI1ChkBox = New System.Windows.Forms.CheckBox()
        Me.DI1 = New System.Windows.Forms.Label()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.DI2ChkBox = New System.Windows.Forms.CheckBox()
        Me.DI2 = New System.Windows.Forms.Label()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ODFlowChkBox
        '
        Me.ODFlowChkBox.AutoSize = True
        Me.ODFlowChkBox.Checked = True
        Me.ODFlowChkBox.ForeColor = System.Drawing.Color.DeepPink
        Me.ODFlowChkBox.Location = New System.Drawing.Point(4, 31)
        Me.ODFlowChkBox.Name = "ODFlowChkBox"
        Me.ODFlowChkBox.Text = "OD Flow"
        '
        'ODFlow
        '
        Me.ODFlow.BackColor = System.Drawing.Color.White
        Me.ODFlow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ODFlow.ForeColor = System.Drawing.Color.DeepPink
        Me.ODFlow.Location = New System.Drawing.Point(108, 30)
        Me.ODFlow.Name = "ODFlow"
        Me.ODFlow.Size = New System.Drawing.Size(50, 18)
        Me.ODFlow.Text = "0"
        Me.ODFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DeepPink
        Me.UnitsLabel1.Location = New System.Drawing.Point(160, 32)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        '
        'IDFlowChkBox
        '
        Me.IDFlowChkBox.AutoSize = True
        Me.IDFlowChkBox.Checked = True
        Me.IDFlowChkBox.ForeColor = System.Drawing.Color.Green
        Me.IDFlowChkBox.Location = New System.Drawing.Point(194, 31)
        Me.IDFlowChkBox.Name = "IDFlowChkBox"
        Me.IDFlowChkBox.Text = "ID Flow"
        '
        'IDFlow
        '
        Me.IDFlow.BackColor = System.Drawing.Color.White
        Me.IDFlow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IDFlow.ForeColor = System.Drawing.Color.Green
        Me.IDFlow.Location = New System.Drawing.Point(298, 30)
        Me.IDFlow.Name = "IDFlow"
        Me.IDFlow.Size = New System.Drawing.Size(50, 18)
        Me.IDFlow.Text = "0"
        Me.IDFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(350, 32)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        '
        'PM1ChkBox
        '
        Me.PM1ChkBox.AutoSize = True
        Me.PM1ChkBox.Checked = True
        Me.PM1ChkBox.ForeColor = System.Drawing.Color.Blue
        Me.PM1ChkBox.Location = New System.Drawing.Point(384, 31)
        Me.PM1ChkBox.Name = "PM1ChkBox"
        Me.PM1ChkBox.Text = "Phase Mon 1"
        '
        'PM1
        '
        Me.PM1.BackColor = System.Drawing.Color.White
        Me.PM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PM1.ForeColor = System.Drawing.Color.Blue
        Me.PM1.Location = New System.Drawing.Point(488, 30)
        Me.PM1.Name = "PM1"
        Me.PM1.Size = New System.Drawing.Size(50, 18)
        Me.PM1.Text = "0"
        Me.PM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel3.Location = New System.Drawing.Point(540, 32)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        '
        'PM2ChkBox
        '
        Me.PM2ChkBox.AutoSize = True
        Me.PM2ChkBox.Checked = True
        Me.PM2ChkBox.ForeColor = System.Drawing.Color.DarkOrange
        Me.PM2ChkBox.Location = New System.Drawing.Point(4, 53)
        Me.PM2ChkBox.Name = "PM2ChkBox"
        Me.PM2ChkBox.Text = "Phase Mon 2"
        '
        'PM2
        '
        Me.PM2.BackColor = System.Drawing.Color.White
        Me.PM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PM2.ForeColor = System.Drawing.Color.DarkOrange
        Me.PM2.Location = New System.Drawing.Point(108, 52)
        Me.PM2.Name = "PM2"
        Me.PM2.Size = New System.Drawing.Size(50, 18)
        Me.PM2.Text = "0"
        Me.PM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(160, 54)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        '
        'CM1ChkBox
        '
        Me.CM1ChkBox.AutoSize = True
        Me.CM1ChkBox.Checked = True
        Me.CM1ChkBox.ForeColor = System.Drawing.Color.Purple
        Me.CM1ChkBox.Location = New System.Drawing.Point(194, 53)
        Me.CM1ChkBox.Name = "CM1ChkBox"
        Me.CM1ChkBox.Text = "Comp Mon 1"
        '
        'CM1
        '
        Me.CM1.BackColor = System.Drawing.Color.White
        Me.CM1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CM1.ForeColor = System.Drawing.Color.Purple
        Me.CM1.Location = New System.Drawing.Point(298, 52)
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(50, 18)
        Me.CM1.Text = "0"
        Me.CM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel5.Location = New System.Drawing.Point(350, 54)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        '
        'CM2ChkBox
        '
        Me.CM2ChkBox.AutoSize = True
        Me.CM2ChkBox.Checked = True
        Me.CM2ChkBox.ForeColor = System.Drawing.Color.Red
        Me.CM2ChkBox.Location = New System.Drawing.Point(384, 53)
        Me.CM2ChkBox.Name = "CM2ChkBox"
        Me.CM2ChkBox.Text = "Comp Mon 2"
        '
        'CM2
        '
        Me.CM2.BackColor = System.Drawing.Color.White
        Me.CM2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CM2.ForeColor = System.Drawing.Color.Red
        Me.CM2.Location = New System.Drawing.Point(488, 52)
        Me.CM2.Name = "CM2"
        Me.CM2.Size = New System.Drawing.Size(50, 18)
        Me.CM2.Text = "0"
        Me.CM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel6.Location = New System.Drawing.Point(540, 54)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        '
        'DI0ChkBox
        '
        Me.DI0ChkBox.AutoSize = True
        Me.DI0ChkBox.Checked = True
        Me.DI0ChkBox.ForeColor = System.Drawing.Color.Teal
        Me.DI0ChkBox.Location = New System.Drawing.Point(4, 75)
        Me.DI0ChkBox.Name = "DI0ChkBox"
        Me.DI0ChkBox.Text = "DI0"
        '
        'DI0
        '
        Me.DI0.BackColor = System.Drawing.Color.White
        Me.DI0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DI0.ForeColor = System.Drawing.Color.Teal
        Me.DI0.Location = New System.Drawing.Point(108, 74)
        Me.DI0.Name = "DI0"
        Me.DI0.Size = New System.Drawing.Size(50, 18)
        Me.DI0.Text = "0"
        Me.DI0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel7.Location = New System.Drawing.Point(160, 76)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        '
        'DI1ChkBox
        '
        Me.DI1ChkBox.AutoSize = True
        Me.DI1ChkBox.Checked = True
        Me.DI1ChkBox.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DI1ChkBox.Location = New System.Drawing.Point(194, 75)
        Me.DI1ChkBox.Name = "DI1ChkBox"
        Me.DI1ChkBox.Text = "DI1"
        '
        'DI1
        '
        Me.DI1.BackColor = System.Drawing.Color.White
        Me.DI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DI1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DI1.Location = New System.Drawing.Point(298, 74)
        Me.DI1.Name = "DI1"
        Me.DI1.Size = New System.Drawing.Size(50, 18)
        Me.DI1.Text = "0"
        Me.DI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.UnitsLabel8.Location = New System.Drawing.Point(350, 76)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        '
        'DI2ChkBox
        '
        Me.DI2ChkBox.AutoSize = True
        Me.DI2ChkBox.Checked = True
        Me.DI2ChkBox.ForeColor = System.Drawing.Color.Black
        Me.DI2ChkBox.Location = New System.Drawing.Point(384, 75)
        Me.DI2ChkBox.Name = "DI2ChkBox"
        Me.DI2ChkBox.Text = "DI2"
        '
        'DI2
        '
        Me.DI2.BackColor = System.Drawing.Color.White
        Me.DI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DI2.ForeColor = System.Drawing.Color.Black
        Me.DI2.Location = New System.Drawing.Point(488, 74)
        Me.DI2.Name = "DI2"
        Me.DI2.Size = New System.Drawing.Size(50, 18)
        Me.DI2.Text = "0"
        Me.DI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel9
        '
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel9.Location = New System.Drawing.Point(540, 76)
        Me.UnitsLabel9.Name = "UnitsLabel9"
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
        Series1.Name = "OD Flow"
        Me.Chart1.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Green
        Series2.Legend = "Legend1"
        Series2.Name = "ID Flow"
        Me.Chart1.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "Phase Mon 1"
        Me.Chart1.Series.Add(Series3)
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.DarkOrange
        Series4.Legend = "Legend1"
        Series4.Name = "Phase Mon 2"
        Me.Chart1.Series.Add(Series4)
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series5.Color = System.Drawing.Color.Purple
        Series5.Legend = "Legend1"
        Series5.Name = "Comp Mon 1"
        Me.Chart1.Series.Add(Series5)
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.Name = "Comp Mon 2"
        Me.Chart1.Series.Add(Series6)
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series7.Color = System.Drawing.Color.Teal
        Series7.Legend = "Legend1"
        Series7.Name = "DI0"
        Me.Chart1.Series.Add(Series7)
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series8.Color = System.Drawing.Color.SaddleBrown
        Series8.Legend = "Legend1"
        Series8.Name = "DI1"
        Me.Chart1.Series.Add(Series8)
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series9.Color = System.Drawing.Color.Black
        Series9.Legend = "Legend1"
        Series9.Name = "DI2"
        Me.Chart1.Series.Add(Series9)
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
        'frmGraphDigitalInputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 396)
        Me.Controls.Add(Me.ODFlowChkBox)
        Me.Controls.Add(Me.ODFlow)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.IDFlowChkBox)
        Me.Controls.Add(Me.IDFlow)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.PM1ChkBox)
        Me.Controls.Add(Me.PM1)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.PM2ChkBox)
        Me.Controls.Add(Me.PM2)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.CM1ChkBox)
        Me.Controls.Add(Me.CM1)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.CM2ChkBox)
        Me.Controls.Add(Me.CM2)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.DI0ChkBox)
        Me.Controls.Add(Me.DI0)
        Me.Controls.Add(Me.UnitsLabel7)
        Me.Controls.Add(Me.DI1ChkBox)
        Me.Controls.Add(Me.DI1)
        Me.Controls.Add(Me.UnitsLabel8)
        Me.Controls.Add(Me.DI2ChkBox)
        Me.Controls.Add(Me.DI2)
        Me.Controls.Add(Me.UnitsLabel9)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Name = "frmGraphDigitalInputs"
        Me.Text = "Digital Inputs Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ODFlowChkBox As CheckBox
    Friend WithEvents ODFlow As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents IDFlowChkBox As CheckBox
    Friend WithEvents IDFlow As Label
    Friend WithEvents UnitsLabel2 As Label
    Friend WithEvents PM1ChkBox As CheckBox
    Friend WithEvents PM1 As Label
    Friend WithEvents UnitsLabel3 As Label
    Friend WithEvents PM2ChkBox As CheckBox
    Friend WithEvents PM2 As Label
    Friend WithEvents UnitsLabel4 As Label
    Friend WithEvents CM1ChkBox As CheckBox
    Friend WithEvents CM1 As Label
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents CM2ChkBox As CheckBox
    Friend WithEvents CM2 As Label
    Friend WithEvents UnitsLabel6 As Label
    Friend WithEvents DI0ChkBox As CheckBox
    Friend WithEvents DI0 As Label
    Friend WithEvents UnitsLabel7 As Label
    Friend WithEvents DI1ChkBox As CheckBox
    Friend WithEvents DI1 As Label
    Friend WithEvents UnitsLabel8 As Label
    Friend WithEvents DI2ChkBox As CheckBox
    Friend WithEvents DI2 As Label
    Friend WithEvents UnitsLabel9 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
End Class
