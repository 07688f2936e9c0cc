' Stand-in for the framework's charting assembly (Mono's System.Windows.Forms.DataVisualization
' throws NotImplementedException), holding only the members rs485 calls. This file holds the
' Chart control, which paints plainly: titles at the top, then the first chart area's axes with
' its grid and labels, each enabled series over its points (lines, filled stacked areas, columns),
' and a list of the series at the right when the chart has a legend.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.ForestGreen, Color.Firebrick, Color.MediumPurple, Color.SaddleBrown}

        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Titles As TitleCollection

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartAreaCollection(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            Titles = New TitleCollection(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>One enabled series ready to draw: X positions and, per point, the bottom and top
        ''' of its shape (stacked series start where the ones before them ended).</summary>
        Private NotInheritable Class Plot
            Public Source As Charting.Series
            Public Color As Color
            Public X, Low, High As Double()
        End Class

        ''' <summary>X is the point's own value when every shown point has a numeric X, else its index from 1.</summary>
        Private Function BuildPlots(ByRef numericX As Boolean) As List(Of Plot)
            Dim shown = Series.Where(Function(s) s.Enabled AndAlso s.Points.Items.Count > 0).ToList()
            numericX = shown.All(Function(s) s.Points.Items.All(Function(p) IsNumber(p.X)))
            Dim stacks As New Dictionary(Of SeriesChartType, Dictionary(Of Integer, Double))
            Dim plots As New List(Of Plot)
            For Each s In shown
                Dim points = s.Points.Items
                ' A series without its own colour takes one from this six-colour list by its
                ' position among all series, unlike the framework chart, whose default palette is
                ' BrightPastel.
                Dim plot As New Plot With {.Source = s, .Color = If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color),
                    .X = New Double(points.Count - 1) {}, .Low = New Double(points.Count - 1) {}, .High = New Double(points.Count - 1) {}}
                Dim stacked = s.ChartType = SeriesChartType.StackedArea OrElse s.ChartType = SeriesChartType.StackedColumn
                If stacked AndAlso Not stacks.ContainsKey(s.ChartType) Then stacks(s.ChartType) = New Dictionary(Of Integer, Double)
                For i = 0 To points.Count - 1
                    plot.X(i) = If(numericX, Convert.ToDouble(points(i).X, CultureInfo.InvariantCulture), i + 1)
                    If stacked Then
                        Dim below As Double
                        stacks(s.ChartType).TryGetValue(i, below)
                        plot.Low(i) = below
                        plot.High(i) = below + If(Double.IsNaN(points(i).Y), 0, points(i).Y)
                        stacks(s.ChartType)(i) = plot.High(i)
                    Else
                        plot.High(i) = points(i).Y
                    End If
                Next
                plots.Add(plot)
            Next
            Return plots
        End Function

        Private Shared Function IsNumber(value As Object) As Boolean
            If value Is Nothing Then Return False
            Dim code = Type.GetTypeCode(value.GetType())
            Return code >= TypeCode.SByte AndAlso code <= TypeCode.Decimal
        End Function

        ''' <summary>The step of 1, 2 or 5 times a power of ten at or above raw.</summary>
        Private Shared Function NiceStep(raw As Double) As Double
            If raw <= 0 OrElse Double.IsNaN(raw) OrElse Double.IsInfinity(raw) Then Return 1
            Dim magnitude = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each factor In {1.0, 2.0, 5.0}
                If raw <= factor * magnitude Then Return factor * magnitude
            Next
            Return 10 * magnitude
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim culture = CultureInfo.CurrentCulture
            Dim lineHeight As Single = Font.Height

            Dim top As Single = 4
            Using titleFont As New Font(Font.FontFamily, Font.Size * 1.4F, FontStyle.Bold)
                For Each title In Titles
                    Dim size = g.MeasureString(title.Text, titleFont)
                    g.DrawString(title.Text, titleFont, Brushes.Black, (Width - size.Width) / 2, top)
                    top += size.Height
                Next
            End Using
            ' Only the first chart area is laid out and drawn, whereas the framework chart draws
            ' every area it holds.
            If ChartAreas.Count = 0 Then Return
            Dim axisX = ChartAreas(0).AxisX, axisY = ChartAreas(0).AxisY
            Dim numericX As Boolean
            Dim plots = BuildPlots(numericX)
            If plots.Count = 0 Then Return

            ' X range: half the smallest gap between points beyond the first and last point.
            Dim allX = plots.SelectMany(Function(p) p.X).Distinct().OrderBy(Function(x) x).ToList()
            Dim gap = 1.0
            For i = 1 To allX.Count - 1
                gap = If(i = 1, allX(1) - allX(0), Math.Min(gap, allX(i) - allX(i - 1)))
            Next
            Dim xLo = allX.First() - gap / 2, xHi = allX.Last() + gap / 2

            ' X labels: the numbers themselves, or the X values of the longest series by index.
            Dim longest = plots.OrderByDescending(Function(p) p.X.Length).First()
            Dim labelOf = Function(x As Double) As String
                              If numericX Then Return x.ToString("G6", culture)
                              Dim index = CInt(x) - 1
                              If x <> Math.Floor(x) OrElse index < 0 OrElse index >= longest.X.Length Then Return ""
                              Return Convert.ToString(longest.Source.Points.Items(index).X, culture)
                          End Function
            Dim labels = If(numericX, {labelOf(allX.First()), labelOf(allX.Last())}, longest.X.Select(labelOf).ToArray())
            Dim widest = g.MeasureString(labels.OrderByDescending(Function(s) s.Length).First(), Font).Width
            ' Any nonzero label angle is drawn as a 90° turn, while the framework chart turns
            ' labels by the angle given.
            Dim vertical = axisX.LabelStyle.Angle <> 0 OrElse axisX.TextOrientation = TextOrientation.Rotated90
            Dim xLabelHeight = If(vertical, widest, lineHeight)

            ' Y range: always holds 0, rounded out to a step that gives about one label per 40 pixels.
            Dim values = plots.SelectMany(Function(p) p.Low.Concat(p.High)).Where(Function(v) Not Double.IsNaN(v)).ToList()
            Dim yLo = Math.Min(0, values.DefaultIfEmpty(0).Min()), yHi = Math.Max(0, values.DefaultIfEmpty(0).Max())
            If yHi = yLo Then yHi = yLo + 1
            Dim yStep = NiceStep((yHi - yLo) / Math.Max(1, (Height - top - xLabelHeight - 30) / 40))
            yLo = Math.Floor(yLo / yStep) * yStep
            yHi = Math.Ceiling(yHi / yStep) * yStep
            Dim yCount = CInt(Math.Round((yHi - yLo) / yStep))
            Dim yLabelWidth = Enumerable.Range(0, yCount + 1).Max(Function(k) g.MeasureString((yLo + k * yStep).ToString("G6", culture), Font).Width)

            Dim legendWidth = If(Legends.Count = 0, 0, plots.Max(Function(p) g.MeasureString(p.Source.Name, Font).Width) + 26)
            Dim yTitleWidth = If(String.IsNullOrEmpty(axisY.Title), 0, lineHeight + 4)
            Dim xTitleHeight = If(String.IsNullOrEmpty(axisX.Title), 0, lineHeight + 4)
            Dim area = RectangleF.FromLTRB(6 + yTitleWidth + yLabelWidth + 4, top + 8, Width - 10 - legendWidth, Height - 10 - xTitleHeight - xLabelHeight)
            If area.Width < 10 OrElse area.Height < 10 Then Return
            Dim px = Function(x As Double) CSng(area.Left + (x - xLo) / (xHi - xLo) * area.Width)
            Dim py = Function(y As Double) CSng(area.Bottom - (y - yLo) / (yHi - yLo) * area.Height)

            Using gridPen As New Pen(axisY.MajorGrid.LineColor), labelBrush As New SolidBrush(axisY.LabelStyle.ForeColor)
                For k = 0 To yCount
                    Dim y = yLo + k * yStep, text = y.ToString("G6", culture)
                    Dim size = g.MeasureString(text, Font)
                    g.DrawLine(gridPen, area.Left, py(y), area.Right, py(y))
                    g.DrawString(text, Font, labelBrush, area.Left - 4 - size.Width, py(y) - size.Height / 2)
                Next
            End Using

            ' X labels every Interval units, or as close as the labels fit when Interval is 0.
            Dim xStep = axisX.Interval
            If xStep <= 0 Then
                Dim fit = Math.Max(1, area.Width / (If(vertical, lineHeight, widest) + 6))
                xStep = If(numericX, NiceStep((xHi - xLo) / fit), Math.Max(1, Math.Ceiling((xHi - xLo) / fit)))
            End If
            Dim first = If(numericX, Math.Ceiling(xLo / xStep) * xStep, 1)
            Using gridPen As New Pen(axisX.MajorGrid.LineColor), labelBrush As New SolidBrush(axisX.LabelStyle.ForeColor)
                For k = 0 To CInt(Math.Min(10000, Math.Floor((xHi - first) / xStep)))
                    Dim x = first + k * xStep, text = labelOf(x)
                    g.DrawLine(gridPen, px(x), area.Top, px(x), area.Bottom)
                    If vertical Then
                        Dim state = g.Save()
                        g.TranslateTransform(px(x), area.Bottom + 4)
                        g.RotateTransform(90)
                        g.DrawString(text, Font, labelBrush, 0, -lineHeight / 2)
                        g.Restore(state)
                    Else
                        g.DrawString(text, Font, labelBrush, px(x) - g.MeasureString(text, Font).Width / 2, area.Bottom + 4)
                    End If
                Next
            End Using
            g.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
            g.DrawLine(Pens.Black, area.Left, py(0), area.Right, py(0))

            If yTitleWidth > 0 Then
                Dim state = g.Save()
                g.TranslateTransform(6, area.Top + area.Height / 2)
                g.RotateTransform(-90)
                g.DrawString(axisY.Title, Font, Brushes.Black, -g.MeasureString(axisY.Title, Font).Width / 2, 0)
                g.Restore(state)
            End If
            If xTitleHeight > 0 Then
                g.DrawString(axisX.Title, Font, Brushes.Black, area.Left + (area.Width - g.MeasureString(axisX.Title, Font).Width) / 2, Height - 4 - lineHeight)
            End If

            Dim gapWidth = CSng(gap / (xHi - xLo) * area.Width)
            For Each plot In plots
                Dim indexes = Enumerable.Range(0, plot.X.Length)
                Using brush As New SolidBrush(plot.Color), pen As New Pen(plot.Color, 2)
                    ' Only Line and StackedArea get shapes of their own. Every other chart type is
                    ' drawn as columns here, unlike the framework chart, which draws each type its
                    ' own way.
                    Select Case plot.Source.ChartType
                        Case SeriesChartType.Line
                            Dim points = indexes.Where(Function(i) Not Double.IsNaN(plot.High(i))).Select(Function(i) New PointF(px(plot.X(i)), py(plot.High(i)))).ToArray()
                            If points.Length > 1 Then g.DrawLines(pen, points)
                            If points.Length = 1 Then g.FillEllipse(brush, points(0).X - 2, points(0).Y - 2, 4, 4)
                        Case SeriesChartType.StackedArea
                            Dim upper = indexes.Select(Function(i) New PointF(px(plot.X(i)), py(plot.High(i))))
                            Dim lower = indexes.Reverse().Select(Function(i) New PointF(px(plot.X(i)), py(plot.Low(i))))
                            If plot.X.Length > 1 Then g.FillPolygon(brush, upper.Concat(lower).ToArray())
                        Case Else
                            ' Each column series is centred on its X at the full PointWidth, so
                            ' two column series at the same X overlap. The framework chart sets
                            ' them side by side in narrower columns.
                            Dim width = CSng(gapWidth * plot.Source.PointWidth)
                            For Each i In indexes.Where(Function(n) Not Double.IsNaN(plot.High(n)))
                                Dim y1 = py(Math.Max(plot.Low(i), plot.High(i))), y2 = py(Math.Min(plot.Low(i), plot.High(i)))
                                g.FillRectangle(brush, px(plot.X(i)) - width / 2, y1, width, y2 - y1)
                            Next
                    End Select
                End Using
                If plot.Source.IsValueShownAsLabel Then
                    For Each i In indexes.Where(Function(n) Not Double.IsNaN(plot.High(n)))
                        Dim text = (plot.High(i) - plot.Low(i)).ToString("G6", culture), size = g.MeasureString(text, Font)
                        Dim isColumn = plot.Source.ChartType = SeriesChartType.Column OrElse plot.Source.ChartType = SeriesChartType.StackedColumn
                        Dim y = If(isColumn, (py(plot.Low(i)) + py(plot.High(i)) - size.Height) / 2, py(plot.High(i)) - size.Height - 2)
                        g.DrawString(text, Font, Brushes.Black, px(plot.X(i)) - size.Width / 2, y)
                    Next
                End If
            Next

            If legendWidth > 0 Then
                Dim y = area.Top
                For Each plot In plots
                    Using brush As New SolidBrush(plot.Color)
                        g.FillRectangle(brush, Width - legendWidth, y + 3, 12, lineHeight - 6)
                    End Using
                    g.DrawString(plot.Source.Name, Font, Brushes.Black, Width - legendWidth + 16, y)
                    y += lineHeight + 2
                Next
            End If
        End Sub

    End Class

End Namespace
