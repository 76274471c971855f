' Stands in for the framework's Chart under Mono, whose DataVisualization throws. It keeps the
' points and draws each enabled series as a plain line in its chart area, scaled to the
' minimum and maximum of the points, with a legend of the series names.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)(Me)
        Public ReadOnly Property Series As New NamedCollection(Of Series)(Me)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)(Me)
        Public Property SuppressExceptions As Boolean

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As System.Drawing.Graphics = e.Graphics
            Dim top As Integer = 4

            ' The legend: one row of the enabled series' names in their colours.
            If Legends.Count > 0 AndAlso Legends(0).Enabled Then
                Dim x As Single = 50
                For Each s As Series In Series
                    If s.Enabled Then
                        Using b As New System.Drawing.SolidBrush(s.Color)
                            g.FillRectangle(b, x, top + 5, 12, 4)
                        End Using
                        g.DrawString(s.Name, Font, System.Drawing.Brushes.Black, x + 14, top)
                        x += 24 + g.MeasureString(s.Name, Font).Width
                    End If
                Next
                top += Font.Height + 4
            End If
            If ChartAreas.Count = 0 Then Exit Sub

            ' The areas share the height, one below the other.
            Dim h As Integer = (Height - top) \ ChartAreas.Count
            For i As Integer = 0 To ChartAreas.Count - 1
                Dim r As New System.Drawing.Rectangle(50, top + i * h + 4, Width - 100, h - 16)
                If r.Width > 10 AndAlso r.Height > 10 Then DrawArea(g, ChartAreas(i), i = 0, r)
            Next
        End Sub

        Private Sub DrawArea(g As System.Drawing.Graphics, a As ChartArea, first As Boolean, r As System.Drawing.Rectangle)
            Using b As New System.Drawing.SolidBrush(a.BackColor)
                g.FillRectangle(b, r)
            End Using
            g.DrawRectangle(System.Drawing.Pens.Gray, r)

            ' The series of this area; one without an area name goes to the first.
            Dim mine As New List(Of Series)
            Dim n As Integer = 2
            For Each s As Series In Series
                If s.Enabled AndAlso s.Points.Count > 0 AndAlso (s.ChartArea = a.Name OrElse (s.ChartArea = "" AndAlso first)) Then
                    mine.Add(s)
                    n = Math.Max(n, s.Points.Count)
                End If
            Next

            For Each t As AxisType In {AxisType.Primary, AxisType.Secondary}
                Dim ax As Axis = If(t = AxisType.Primary, a.AxisY, a.AxisY2)
                Dim lo As Double = Double.MaxValue, hi As Double = Double.MinValue
                Dim lead As Series = Nothing
                For Each s As Series In mine
                    If s.YAxisType = t Then
                        If lead Is Nothing Then lead = s
                        For Each p As DataPoint In s.Points
                            lo = Math.Min(lo, p.YValues(0))
                            hi = Math.Max(hi, p.YValues(0))
                        Next
                    End If
                Next
                If lead Is Nothing Then Continue For
                If hi <= lo Then
                    hi = lo + 1
                    lo -= 1
                End If
                ' A little room, so a line at the minimum or maximum stays clear of the border.
                Dim pad As Double = (hi - lo) / 20
                lo = If(Double.IsNaN(ax.Minimum), lo - pad, ax.Minimum)
                hi = If(Double.IsNaN(ax.Maximum), hi + pad, ax.Maximum)

                ' The scale: top and bottom values beside the area, on the left for the primary
                ' axis and on the right for the secondary.
                Using b As New System.Drawing.SolidBrush(lead.Color)
                    Dim lx As Single = If(t = AxisType.Primary, 2, r.Right + 3)
                    g.DrawString(hi.ToString("G4"), Font, b, lx, r.Top)
                    g.DrawString(lo.ToString("G4"), Font, b, lx, r.Bottom - Font.Height)
                End Using

                g.SetClip(r)
                For Each s As Series In mine
                    If s.YAxisType <> t Then Continue For
                    Dim pts As New List(Of System.Drawing.PointF)
                    For k As Integer = 0 To s.Points.Count - 1
                        Dim px As Single = CSng(r.Left + k * r.Width / (n - 1))
                        Dim py As Single = CSng(r.Bottom - (s.Points(k).YValues(0) - lo) / (hi - lo) * r.Height)
                        If s.ChartType = SeriesChartType.StepLine AndAlso pts.Count > 0 Then pts.Add(New System.Drawing.PointF(px, pts(pts.Count - 1).Y))
                        pts.Add(New System.Drawing.PointF(px, py))
                    Next
                    Using p As New System.Drawing.Pen(s.Color, Math.Max(1, s.BorderWidth))
                        If pts.Count > 1 Then
                            g.DrawLines(p, pts.ToArray())
                        Else
                            g.DrawEllipse(p, pts(0).X - 2, pts(0).Y - 2, 4, 4)
                        End If
                    End Using
                Next
                g.ResetClip()
            Next
        End Sub
    End Class

    ' The chart's lists of areas, series and legends, found by position or by name.
    Public Class NamedCollection(Of T As ChartElement)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly Owner As Chart

        Public Sub New(owner As Chart)
            Me.Owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each e As T In Me
                    If e.Name = name Then Return e
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Chart = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner.Invalidate()
        End Sub
    End Class

End Namespace
