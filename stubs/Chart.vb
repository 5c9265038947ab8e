' Stands in for the Windows Forms chart control (System.Windows.Forms.DataVisualization), which Mono here lacks.
' Only what Smart Sine's Form1 uses: one chart area, spline series and titles.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum SeriesChartType
        Spline
    End Enum

    Public Class Title
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class Axis
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsMarginVisible As Boolean = True
        Public Property Title As String = ""
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class DataPoint
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Friend Owner As Control

        ''' <summary>
        ''' Returns the new DataPoint in this stub, whereas the real DataPointCollection.Add with Y
        ''' values returns the zero-based index of the added point.
        ''' </summary>
        Public Overloads Function Add(y As Double) As DataPoint
            Dim point As New DataPoint With {.YValues = {y}}
            Add(point)
            Return point
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        ''' <summary>
        ''' Stored but never read in this stub, so every series is painted as the same smooth curve;
        ''' the real Chart draws each series by its chart type.
        ''' </summary>
        Public Property ChartType As SeriesChartType
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly chart As Chart

        Friend Sub New(chart As Chart)
            Me.chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Points.Owner = chart
            chart.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        ''' <summary>
        ''' Series in this stub are all painted into one plot, with ChartArea ignored, whereas the
        ''' real Chart places each series in the chart area it names.
        ''' </summary>
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Titles As New Collection(Of Title)

        Public Sub New()
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim centred As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            Dim top As Integer = 10
            For Each chartTitle As Title In Titles
                g.DrawString(chartTitle.Text, Font, Brushes.Black, New RectangleF(0, top, Width, Font.Height), centred)
                top += Font.Height + 4
            Next
            Dim plot As New Rectangle(60, top + 10, Width - 80, Height - top - 60)
            If ChartAreas.Count > 0 Then
                g.DrawString(ChartAreas(0).AxisX.Title, Font, Brushes.Black, New RectangleF(plot.Left, plot.Bottom + 25, plot.Width, Font.Height), centred)
                Dim state = g.Save()
                g.TranslateTransform(12, plot.Top + plot.Height \ 2)
                g.RotateTransform(-90)
                g.DrawString(ChartAreas(0).AxisY.Title, Font, Brushes.Black, 0, 0, centred)
                g.Restore(state)
            End If
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

            Dim values = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).ToList()
            If values.Count = 0 Then Return
            Dim low As Double = values.Min(), high As Double = values.Max()
            If high = low Then high = low + 1
            g.DrawString(high.ToString(), Font, Brushes.Black, plot.Left - 4, plot.Top, New StringFormat With {.Alignment = StringAlignment.Far})
            g.DrawString(low.ToString(), Font, Brushes.Black, plot.Left - 4, plot.Bottom - Font.Height, New StringFormat With {.Alignment = StringAlignment.Far})
            For Each line As Series In Series
                Dim count As Integer = line.Points.Count
                g.DrawString("1", Font, Brushes.Black, plot.Left, plot.Bottom + 4)
                g.DrawString(count.ToString(), Font, Brushes.Black, plot.Right, plot.Bottom + 4, New StringFormat With {.Alignment = StringAlignment.Far})
                If count < 2 Then Continue For
                Dim curve(count - 1) As PointF
                For i As Integer = 0 To count - 1
                    curve(i) = New PointF(plot.Left + CSng(plot.Width * i / (count - 1)),
                                          plot.Bottom - CSng(plot.Height * (line.Points(i).YValues(0) - low) / (high - low)))
                Next
                Using pen As New Pen(Color.SteelBlue, line.BorderWidth)
                    g.DrawCurve(pen, curve)
                End Using
            Next
        End Sub
    End Class

End Namespace
