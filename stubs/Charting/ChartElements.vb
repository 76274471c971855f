' Stands in for the framework's chart areas, axes, series, points and legends under Mono: only
' the members the graph windows set. Most are kept and not drawn; Chart.vb draws the rest.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Spline
        StepLine
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Enum ChartDashStyle
        Dash
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    ' A named part of a chart; the chart it belongs to is redrawn when it changes.
    Public MustInherit Class ChartElement
        Friend Chart As Chart
        Public Property Name As String = ""

        Protected Sub Redraw()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public Property ShadowOffset As Integer
        Private _BackColor As System.Drawing.Color = System.Drawing.Color.White

        Public Property BackColor As System.Drawing.Color
            Get
                Return _BackColor
            End Get
            Set(value As System.Drawing.Color)
                _BackColor = value
                Redraw()
            End Set
        End Property
    End Class

    Public Class Axis
        ' Fixed ends of the scale; NaN means the points' own minimum or maximum.
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property IsStartedFromZero As Boolean = True
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property Title As String = ""
        Public Property TitleForeColor As System.Drawing.Color
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property ScaleBreakStyle As New ScaleBreakStyle
        Public ReadOnly Property ScrollBar As New AxisScrollBar
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property LineColor As System.Drawing.Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property Size As Single = 1
    End Class

    Public Class LabelStyle
        Public Property ForeColor As System.Drawing.Color
        Public Property Interval As Double
    End Class

    Public Class ScaleBreakStyle
        Public Property Enabled As Boolean
    End Class

    Public Class AxisScrollBar
        Public Property BackColor As System.Drawing.Color
        Public Property ButtonColor As System.Drawing.Color
        Public Property IsPositionedInside As Boolean = True
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class Legend
        Inherits ChartElement
        Public Property BackColor As System.Drawing.Color
        Public Property Docking As Docking
        Public Property Enabled As Boolean = True
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Color As System.Drawing.Color = System.Drawing.Color.Blue
        Public Property BorderWidth As Integer = 1
        Public Property YAxisType As AxisType
        Public Property LabelToolTip As String = ""
        Public Property MarkerColor As System.Drawing.Color
        Public ReadOnly Property Points As DataPointCollection
        Private _Enabled As Boolean = True

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property Enabled As Boolean
            Get
                Return _Enabled
            End Get
            Set(value As Boolean)
                If value <> _Enabled Then
                    _Enabled = value
                    Redraw()
                End If
            End Set
        End Property

        Friend Sub Changed()
            Redraw()
        End Sub
    End Class

    Public Class DataPoint
        Public Property YValues As Double()

        Public Sub New(y As Double)
            YValues = {y}
        End Sub
    End Class

    ' A series' points in the order they were added; the chart plots them by position.
    Public Class DataPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of DataPoint)
        Private ReadOnly Owner As Series

        Friend Sub New(owner As Series)
            Me.Owner = owner
        End Sub

        Public Function AddY(y As Double) As Integer
            Add(New DataPoint(y))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Changed()
        End Sub
    End Class

End Namespace
