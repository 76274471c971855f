' The graph windows: opened from the Graphs menu while connected to the board stand-in,
' they gain one point per graph refresh with the value of their object, in the program's units,
' and lose them on Clear.
<Collection("Program")>
Public Class GraphTests
    Private ReadOnly program As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
        program.Connect()
        ' The objects have been read once (TS1 is near 46 °F on the stand-in), so points are not zeros.
        ProgramFixture.WaitFor(Function() obj(37).SingleValue > 0)
    End Sub

    ''' <summary>Picks a graph refresh rate as the user does (index 0 is 1 s, 3 the start value).</summary>
    Private Sub RefreshRate(ByVal index As Integer)
        program.Ui(Sub() program.Main.GraphRefreshRate.SelectedIndex = index)
    End Sub

    Private Function Count(ByVal series As Func(Of DataVisualization.Charting.Series)) As Integer
        Return program.Ui(Function() series().Points.Count)
    End Function

    Private Shared Function Last(ByVal s As DataVisualization.Charting.Series) As Double
        Return s.Points(s.Points.Count - 1).YValues(0)
    End Function

    ''' <summary>Clicks the main window's Units button (a CheckBox, which has no PerformClick).</summary>
    Private Sub ClickUnits()
        program.Ui(Sub() program.Click(program.Main.UnitsButton))
    End Sub

    ''' <summary>Puts away a window the test opened; the menu shows it again.</summary>
    Private Sub HideWindow(ByVal window As Func(Of Form))
        program.Ui(Sub() window().Hide())
    End Sub

    <Fact>
    Public Sub GraphFromMenuGainsAPointPerRefreshAndClears()
        RefreshRate(2)
        program.Ui(Sub() program.Main.VaporLineTemperatureGraphToolStripMenuItem.PerformClick())
        Dim form As Func(Of frmGraphVaporLines) = Function() ALLETO.My.MyProject.Forms.frmGraphVaporLines
        Dim ts1 As Func(Of DataVisualization.Charting.Series) = Function() form().Chart1.Series("EEV1 Vapor Line")
        Dim ticks As Integer
        Dim tick As EventHandler = Sub() ticks += 1
        Try
            program.Ui(Sub()
                           Assert.True(form().Visible)
                           Assert.Same(program.Main, form().MdiParent)
                           AddHandler program.Main.GraphRefreshTimer.Tick, tick
                           form().ClearButton.PerformClick()
                           Assert.Equal(0, ts1().Points.Count)
                           ticks = 0
                       End Sub)
            ProgramFixture.WaitFor(Function() Count(ts1) >= 3)
            program.Ui(Sub()
                           ' One point per refresh (5 s), not per board poll (about 1.5 s): at most the
                           ' refresh timer's ticks since Clear, plus one for a refresh already due.
                           Assert.InRange(ts1().Points.Count, 3, ticks + 1)
                           ' The point is the value shown, TS1 (object 37, near 46.2 °F) rounded to 0.1.
                           Assert.Equal(CDbl(form().EEV1VaporLine.Text), Last(ts1()))
                           Assert.InRange(Last(ts1()), obj(37).SingleValue - 0.2, obj(37).SingleValue + 0.2)
                           program.Main.GraphClearButton.PerformClick()
                           Assert.Equal(0, ts1().Points.Count)
                       End Sub)
        Finally
            program.Ui(Sub() RemoveHandler program.Main.GraphRefreshTimer.Tick, tick)
            RefreshRate(3)
            HideWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub UntickedSeriesGetsNoPoints()
        RefreshRate(0)
        program.Ui(Sub() program.Main.RefrigerationPresTemp1GraphToolStripMenuItem.PerformClick())
        Dim lps As Func(Of DataVisualization.Charting.Series) = Function() ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1.Chart1.Series("LPS1")
        Dim hps As Func(Of DataVisualization.Charting.Series) = Function() ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1.Chart1.Series("HPS1")
        Try
            program.Ui(Sub()
                           ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1.HPS1ChkBox.Checked = False
                           ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1.ClearButton.PerformClick()
                       End Sub)
            ProgramFixture.WaitFor(Function() Count(lps) >= 2)
            program.Ui(Sub()
                           Assert.Equal(0, hps().Points.Count)
                           Assert.False(hps().Enabled)
                           Assert.True(lps().Enabled)
                       End Sub)
        Finally
            RefreshRate(3)
            HideWindow(Function() ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1)
        End Try
    End Sub

    <Fact>
    Public Sub MetricUnitsConvertTemperatureAndPressure()
        RefreshRate(0)
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.UnitsButton.Enabled AndAlso program.Main.UnitsButton.Text = "STANDARD"))
        program.Ui(Sub() program.Main.RefrigerationPresTemp1GraphToolStripMenuItem.PerformClick())
        Dim form As Func(Of frmGraphRefrigerationStage1) = Function() ALLETO.My.MyProject.Forms.frmGraphRefrigerationStage1
        Try
            ClickUnits()
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.UnitsButton.Text = "METRIC"))
            program.Ui(Sub() form().ClearButton.PerformClick())
            ProgramFixture.WaitFor(Function() Count(Function() form().Chart1.Series("LPS1")) >= 1)
            program.Ui(Sub()
                           ' LPS1 (object 51, near 118 psig) as absolute kPa; evaporating (68, near 38 °F) in °C.
                           Assert.Equal("kPa", form().UnitsLabel1.Text)
                           Assert.Equal("°C", form().UnitsLabel3.Text)
                           Assert.InRange(Last(form().Chart1.Series("LPS1")), (obj(51).SingleValue + 14.7) * 6.89475729 - 8, (obj(51).SingleValue + 14.7) * 6.89475729 + 8)
                           Assert.InRange(Last(form().Chart1.Series("Evaporating")), (obj(68).SingleValue - 32) * 5 / 9 - 0.2, (obj(68).SingleValue - 32) * 5 / 9 + 0.2)
                       End Sub)
        Finally
            If CheckBitParameter(6, 9) Then ClickUnits()
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.UnitsButton.Text = "STANDARD"))
            RefreshRate(3)
            HideWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub LeakDetectorTankAndAI5GraphsShowTheBoardValues()
        RefreshRate(0)
        program.Ui(Sub() program.Main.LeakDetectorGraphToolStripMenuItem.PerformClick())
        Dim ai5 As Func(Of frmGraphAI_5) = Function() ALLETO.My.MyProject.Forms.frmGraphAI_5
        Dim tank As Func(Of frmGraphHTS_CTS) = Function() ALLETO.My.MyProject.Forms.frmGraphHTS_CTS
        Dim options = eepromparameters(6)
        Try
            program.Ui(Sub()
                           Dim f = ALLETO.My.MyProject.Forms.frmGraphLeakDetector
                           Assert.True(f.Visible)
                           Assert.Same(program.Main, f.MdiParent)
                           ' Load draws the first point: LFL (object 95) is 0 on the stand-in.
                           Assert.Equal(0.0, Last(f.LeakDetectorChart.Series("LFL %")))
                       End Sub)
            ' The tank graph plots the hot tank AI5; an AI graph asks for its unit (RU) itself, as
            ' Analog Inputs does (the stand-in's AI5 is in °F).
            program.Ui(Sub()
                           obj(61).unit = 0
                           program.Main.HTSCTSGraphToolStripMenuItem.PerformClick()
                           program.Main.AI5GraphToolStripMenuItem.PerformClick()
                       End Sub)
            program.AssertShows("°F", Function() ai5().UnitsLabel1.Text)
            ' With the tank bits of parameter 6 (1 and 6) and metric (9), Analog Inputs shows AI5 in °C
            ' whatever its unit, as the tank graph does; so does the AI5 graph, in the same refresh.
            program.SetParameter(6, options Or &H242US)
            program.AssertShows("°C", Function() ai5().UnitsLabel1.Text)
            program.Ui(Sub()
                           Assert.Equal("°C", tank().UnitsLabel1.Text)
                           Assert.Equal(tank().HTS.Text, ai5().AI5.Text)
                       End Sub)
        Finally
            program.SetParameter(6, options)
            RefreshRate(3)
            HideWindow(ai5)
            HideWindow(tank)
            HideWindow(Function() ALLETO.My.MyProject.Forms.frmGraphLeakDetector)
        End Try
    End Sub
End Class
