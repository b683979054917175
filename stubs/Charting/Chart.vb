' Plain stand-in for the chart control, because Mono's chart assembly
' (System.Windows.Forms.DataVisualization) is not implemented.
' The Chart keeps what it is given and draws it plainly: its titles, a small
' legend, and each series as labelled bars, or as a line for a Spline series.

Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette() As Color = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen,
            Color.Firebrick, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SaddleBrown}

        Private ReadOnly _chartAreas As New ChartAreaCollection()
        Private ReadOnly _series As SeriesCollection
        Private ReadOnly _legends As New LegendCollection()
        Private ReadOnly _titles As New TitleCollection()

        Public Sub New()
            _series = New SeriesCollection(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property ChartAreas As ChartAreaCollection
            Get
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Public ReadOnly Property Legends As LegendCollection
            Get
                Return _legends
            End Get
        End Property

        Public ReadOnly Property Titles As TitleCollection
            Get
                Return _titles
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawChart(e.Graphics)
        End Sub

        ' ---- Drawing ----------------------------------------------------------

        Private Sub DrawChart(ByVal g As Graphics)
            g.Clear(BackColor)
            Dim area As Rectangle = ClientRectangle
            area.Inflate(-6, -6)
            If area.Width < 20 OrElse area.Height < 20 Then Return

            ' Titles, one under another at the top.
            Dim top As Integer = area.Top
            Using centre As New StringFormat()
                centre.Alignment = StringAlignment.Center
                centre.LineAlignment = StringAlignment.Center
                For Each t As Title In _titles
                    Dim titleFont As Font = If(t.Font, Font)
                    Dim height As Integer = CInt(Math.Ceiling(g.MeasureString(t.Text, titleFont).Height)) + 2
                    Dim box As New Rectangle(area.Left, top, area.Width, height)
                    If Not t.BackColor.IsEmpty Then
                        Using back As New SolidBrush(t.BackColor)
                            g.FillRectangle(back, box)
                        End Using
                    End If
                    Using fore As New SolidBrush(ForeColor)
                        g.DrawString(t.Text, titleFont, fore, box, centre)
                    End Using
                    top += height + 4
                Next
            End Using
            area = Rectangle.FromLTRB(area.Left, top, area.Right, area.Bottom)

            ' Legend, at the top or at the bottom.
            Dim lines As List(Of List(Of LegendItem)) = LayoutLegend(g, area.Width)
            If lines.Count > 0 Then
                Dim lineHeight As Integer = Font.Height + 4
                Dim legendHeight As Integer = lines.Count * lineHeight
                ' Any Docking other than Top puts the legend at the bottom in this stub, whereas
                ' the real chart places a legend docked Left or Right at that side, and Right is
                ' its default.
                If _legends.Count > 0 AndAlso _legends(0).Docking = Docking.Top Then
                    DrawLegend(g, lines, area.Left, area.Top, area.Width, lineHeight)
                    area = Rectangle.FromLTRB(area.Left, area.Top + legendHeight + 4, area.Right, area.Bottom)
                Else
                    DrawLegend(g, lines, area.Left, area.Bottom - legendHeight, area.Width, lineHeight)
                    area = Rectangle.FromLTRB(area.Left, area.Top, area.Right, area.Bottom - legendHeight - 4)
                End If
            End If

            DrawPlot(g, area)
        End Sub

        Private Function SeriesColor(ByVal index As Integer) As Color
            Dim s As Series = _series(index)
            If Not s.Color.IsEmpty Then Return s.Color
            ' A series with no colour of its own gets this stub's eight-colour cycle, not the real
            ' chart's default palette.
            Return Palette(index Mod Palette.Length)
        End Function

        Private Class LegendItem
            Public Text As String
            Public Swatch As Color          ' Color.Empty for a legend's title
            Public Width As Integer
        End Class

        ''' <summary>Lays the legend out in lines: each legend's title, then its series.</summary>
        Private Function LayoutLegend(ByVal g As Graphics, ByVal maxWidth As Integer) As List(Of List(Of LegendItem))
            Dim lines As New List(Of List(Of LegendItem))
            ' With an empty Legends collection this stub still draws one legend of all series,
            ' unlike the real chart, which draws no legend when it has no Legend objects.
            Dim groups As Integer = Math.Max(_legends.Count, 1)
            For group As Integer = 0 To groups - 1
                Dim items As New List(Of LegendItem)
                For i As Integer = 0 To _series.Count - 1
                    If LegendIndexOf(_series(i)) <> group Then Continue For
                    Dim text As String = If(_series(i).LegendText <> "", _series(i).LegendText, _series(i).Name)
                    items.Add(New LegendItem With {.Text = text, .Swatch = SeriesColor(i),
                        .Width = 14 + CInt(Math.Ceiling(g.MeasureString(text, Font).Width)) + 10})
                Next
                If items.Count = 0 Then Continue For
                ' Here a legend's title sits on the first line, before its items and followed by a
                ' colon; the real chart draws Legend.Title as a heading above the items.
                If _legends.Count > 0 AndAlso _legends(group).Title <> "" Then
                    Dim text As String = _legends(group).Title & ":"
                    items.Insert(0, New LegendItem With {.Text = text, .Swatch = Color.Empty,
                        .Width = CInt(Math.Ceiling(g.MeasureString(text, Font).Width)) + 6})
                End If

                Dim line As New List(Of LegendItem)
                Dim width As Integer = 0
                For Each item As LegendItem In items
                    If line.Count > 0 AndAlso width + item.Width > maxWidth Then
                        lines.Add(line)
                        line = New List(Of LegendItem)
                        width = 0
                    End If
                    line.Add(item)
                    width += item.Width
                Next
                lines.Add(line)
            Next
            Return lines
        End Function

        ''' <summary>The legend a series goes in: the one it names, or else the first.</summary>
        Private Function LegendIndexOf(ByVal s As Series) As Integer
            For i As Integer = 0 To _legends.Count - 1
                If _legends(i).Name = s.Legend Then Return i
            Next
            Return 0
        End Function

        Private Sub DrawLegend(ByVal g As Graphics, ByVal lines As List(Of List(Of LegendItem)),
                               ByVal left As Integer, ByVal top As Integer, ByVal width As Integer,
                               ByVal lineHeight As Integer)
            Using fore As New SolidBrush(ForeColor)
                For Each line As List(Of LegendItem) In lines
                    Dim total As Integer = 0
                    For Each item As LegendItem In line
                        total += item.Width
                    Next
                    Dim x As Integer = left + Math.Max(0, (width - total) \ 2)
                    Dim textTop As Single = top + (lineHeight - Font.Height) / 2.0F
                    For Each item As LegendItem In line
                        If item.Swatch.IsEmpty Then
                            g.DrawString(item.Text, Font, fore, x, textTop)
                        Else
                            Dim box As New Rectangle(x, top + (lineHeight - 10) \ 2, 10, 10)
                            Using swatch As New SolidBrush(item.Swatch)
                                g.FillRectangle(swatch, box)
                            End Using
                            g.DrawRectangle(Pens.Gray, box)
                            g.DrawString(item.Text, Font, fore, x + 14, textTop)
                        End If
                        x += item.Width
                    Next
                    top += lineHeight
                Next
            End Using
        End Sub

        ''' <summary>Formats a number with a .NET format string, or plainly if there is none.</summary>
        Private Shared Function FormatNumber(ByVal value As Double, ByVal format As String) As String
            If format <> "" Then
                Try
                    Return value.ToString(format, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString("#,##0.##", CultureInfo.CurrentCulture)
        End Function

        ''' <summary>A round step (1, 2 or 5 times a power of ten) near the given one.</summary>
        Private Shared Function NiceStep(ByVal rough As Double) As Double
            If rough <= 0 OrElse Double.IsNaN(rough) OrElse Double.IsInfinity(rough) Then Return 1
            Dim power As Double = Math.Pow(10, Math.Floor(Math.Log10(rough)))
            Dim fraction As Double = rough / power
            If fraction <= 1 Then Return power
            If fraction <= 2 Then Return 2 * power
            If fraction <= 5 Then Return 5 * power
            Return 10 * power
        End Function

        Private Sub DrawPlot(ByVal g As Graphics, ByVal area As Rectangle)
            If _series.Count = 0 Then Return
            Dim axisX As Axis, axisY As Axis
            ' Only the first chart area's axes are used, and all series share one plot, unlike the
            ' real chart, which draws each chart area separately.
            If _chartAreas.Count > 0 Then
                axisX = _chartAreas(0).AxisX
                axisY = _chartAreas(0).AxisY
            Else
                axisX = New Axis()
                axisY = New Axis()
            End If

            ' Bars stand in slots, one per X label; a chart of only Spline series
            ' puts X on a number scale instead.
            Dim onlyLines As Boolean = True
            Dim yLow As Double = 0, yHigh As Double = 0
            Dim xLow As Double = Double.MaxValue, xHigh As Double = Double.MinValue
            Dim slots As New List(Of String)
            For Each s As Series In _series
                If s.ChartType <> SeriesChartType.Spline Then onlyLines = False
                For Each p As DataPoint In s.Points
                    yLow = Math.Min(yLow, p.YValue)
                    yHigh = Math.Max(yHigh, p.YValue)
                    xLow = Math.Min(xLow, p.XValue)
                    xHigh = Math.Max(xHigh, p.XValue)
                    If Not slots.Contains(p.AxisLabel) Then slots.Add(p.AxisLabel)
                Next
            Next

            ' Y scale.
            If Not Double.IsNaN(axisY.Minimum) Then yLow = axisY.Minimum
            If Not Double.IsNaN(axisY.Maximum) Then yHigh = axisY.Maximum
            If yHigh <= yLow Then yHigh = yLow + 1
            ' The Y step is always derived from the range, so AxisY.Interval is ignored here,
            ' unlike the real chart, which uses it when it is set.
            Dim yStep As Double = NiceStep((yHigh - yLow) / 5)
            If Double.IsNaN(axisY.Minimum) Then yLow = Math.Floor(yLow / yStep) * yStep
            If Double.IsNaN(axisY.Maximum) Then yHigh = Math.Ceiling(yHigh / yStep) * yStep
            Dim yCount As Integer = CInt(Math.Floor((yHigh - yLow) / yStep + 0.000001))

            ' X scale, for lines.
            If Not Double.IsNaN(axisX.Minimum) Then xLow = axisX.Minimum
            If Not Double.IsNaN(axisX.Maximum) Then xHigh = axisX.Maximum
            If xLow > xHigh Then xLow = 0 : xHigh = 1
            If xHigh = xLow Then xHigh = xLow + 1

            ' Room for the axis labels and titles around the plot.
            Dim textHeight As Integer = Font.Height
            Dim labelWidth As Integer = 0
            For i As Integer = 0 To yCount
                Dim text As String = FormatNumber(yLow + i * yStep, axisY.LabelStyle.Format)
                labelWidth = Math.Max(labelWidth, CInt(Math.Ceiling(g.MeasureString(text, Font).Width)))
            Next
            Dim yTitleFont As Font = If(axisY.TitleFont, Font)
            Dim xTitleFont As Font = If(axisX.TitleFont, Font)
            Dim leftRoom As Integer = labelWidth + 8
            If axisY.Title <> "" Then leftRoom += yTitleFont.Height + 4
            Dim bottomRoom As Integer = textHeight + 8
            If axisX.Title <> "" Then bottomRoom += xTitleFont.Height + 4
            Dim plot As Rectangle = Rectangle.FromLTRB(area.Left + leftRoom, area.Top + textHeight + 4,
                                                       area.Right - 12, area.Bottom - bottomRoom)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            Dim yScale As Double = plot.Height / (yHigh - yLow)
            Dim xScale As Double = plot.Width / (xHigh - xLow)
            Using fore As New SolidBrush(ForeColor), right As New StringFormat(), centre As New StringFormat()
                right.Alignment = StringAlignment.Far
                right.LineAlignment = StringAlignment.Center
                centre.Alignment = StringAlignment.Center

                ' Y axis: grid lines, ticks and labels.
                For i As Integer = 0 To yCount
                    Dim y As Single = CSng(plot.Bottom - i * yStep * yScale)
                    If axisY.MajorGrid.Enabled AndAlso i > 0 Then g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y)
                    If axisY.MajorTickMark.Enabled Then g.DrawLine(Pens.Gray, plot.Left - 4, y, plot.Left, y)
                    g.DrawString(FormatNumber(yLow + i * yStep, axisY.LabelStyle.Format), Font, fore,
                                 New RectangleF(area.Left, y - textHeight, plot.Left - 6 - area.Left, textHeight * 2), right)
                Next

                ' X axis labels: at each interval on a number scale, else one per slot.
                Dim labelTop As Single = plot.Bottom + 4
                If onlyLines Then
                    Dim xStep As Double = axisX.Interval
                    If xStep <= 0 Then xStep = NiceStep((xHigh - xLow) / 5)
                    Dim xCount As Integer = CInt(Math.Floor((xHigh - xLow) / xStep + 0.000001))
                    For i As Integer = 0 To xCount
                        Dim x As Single = CSng(plot.Left + i * xStep * xScale)
                        If axisX.MajorGrid.Enabled AndAlso i > 0 Then g.DrawLine(Pens.Gainsboro, x, plot.Top, x, plot.Bottom)
                        If axisX.MajorTickMark.Enabled Then g.DrawLine(Pens.Gray, x, plot.Bottom, x, plot.Bottom + 4)
                        g.DrawString(FormatNumber(xLow + i * xStep, axisX.LabelStyle.Format), Font, fore, x, labelTop, centre)
                    Next
                Else
                    Dim slotWidth As Single = CSng(plot.Width / Math.Max(slots.Count, 1))
                    For i As Integer = 0 To slots.Count - 1
                        Dim x As Single = plot.Left + (i + 0.5F) * slotWidth
                        If axisX.MajorTickMark.Enabled Then g.DrawLine(Pens.Gray, x, plot.Bottom, x, plot.Bottom + 4)
                        g.DrawString(slots(i), Font, fore, x, labelTop, centre)
                    Next
                End If

                ' Axis titles: X under its labels, Y turned up the left side.
                If axisX.Title <> "" Then
                    Using titleBrush As New SolidBrush(axisX.TitleForeColor)
                        g.DrawString(axisX.Title, xTitleFont, titleBrush, (plot.Left + plot.Right) / 2.0F,
                                     area.Bottom - xTitleFont.Height, centre)
                    End Using
                End If
                If axisY.Title <> "" Then
                    Using titleBrush As New SolidBrush(axisY.TitleForeColor)
                        Dim saved As GraphicsState = g.Save()
                        g.TranslateTransform(area.Left, (plot.Top + plot.Bottom) / 2.0F)
                        g.RotateTransform(-90)
                        g.DrawString(axisY.Title, yTitleFont, titleBrush, 0, 0, centre)
                        g.Restore(saved)
                    End Using
                End If

                g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

                ' The series themselves.
                Dim zero As Single = CSng(plot.Bottom - (Math.Min(Math.Max(0, yLow), yHigh) - yLow) * yScale)
                For index As Integer = 0 To _series.Count - 1
                    Dim s As Series = _series(index)
                    Dim colour As Color = SeriesColor(index)
                    If s.ChartType = SeriesChartType.Spline Then
                        Dim points As New List(Of PointF)
                        For Each p As DataPoint In s.Points
                            Dim x As Single
                            If onlyLines Then
                                x = CSng(plot.Left + (p.XValue - xLow) * xScale)
                            Else
                                x = plot.Left + (slots.IndexOf(p.AxisLabel) + 0.5F) * plot.Width / slots.Count
                            End If
                            points.Add(New PointF(x, CSng(plot.Bottom - (p.YValue - yLow) * yScale)))
                        Next
                        DrawLine(g, s, colour, points)
                    Else
                        ' Every chart type other than Spline is drawn here as upright bars,
                        ' whereas the real chart draws Bar horizontally and gives types such as
                        ' Pie, Line or Point their own forms.
                        DrawBars(g, s, index, colour, plot, slots, zero, yLow, yScale, fore, centre)
                    End If
                Next
            End Using
        End Sub

        Private Sub DrawLine(ByVal g As Graphics, ByVal s As Series, ByVal colour As Color, ByVal points As List(Of PointF))
            Dim oldMode As SmoothingMode = g.SmoothingMode
            g.SmoothingMode = SmoothingMode.AntiAlias
            If points.Count > 1 Then
                Using pen As New Pen(colour, 2)
                    g.DrawCurve(pen, points.ToArray())
                End Using
            End If
            If s.MarkerStyle = MarkerStyle.Circle Then
                Dim fill As Color = If(s.MarkerColor.IsEmpty, colour, s.MarkerColor)
                Using brush As New SolidBrush(fill)
                    For Each pt As PointF In points
                        Dim dot As New RectangleF(pt.X - 4, pt.Y - 4, 8, 8)
                        g.FillEllipse(brush, dot)
                        If Not s.MarkerBorderColor.IsEmpty Then
                            Using border As New Pen(s.MarkerBorderColor)
                                g.DrawEllipse(border, dot)
                            End Using
                        End If
                    Next
                End Using
            End If
            g.SmoothingMode = oldMode
        End Sub

        ''' <summary>
        ''' Draws a series' points as bars, each in the slot of its X label, side by side
        ''' with the other series' bars in that slot, its value written above it.
        ''' </summary>
        Private Sub DrawBars(ByVal g As Graphics, ByVal s As Series, ByVal index As Integer, ByVal colour As Color,
                             ByVal plot As Rectangle, ByVal slots As List(Of String), ByVal zero As Single,
                             ByVal yLow As Double, ByVal yScale As Double, ByVal fore As Brush, ByVal centre As StringFormat)
            Dim slotWidth As Single = CSng(plot.Width / slots.Count)
            Using brush As New SolidBrush(colour)
                For Each p As DataPoint In s.Points
                    Dim slot As Integer = slots.IndexOf(p.AxisLabel)
                    ' Which of the bars in this slot is this one?
                    Dim position As Integer = 0, count As Integer = 0
                    For i As Integer = 0 To _series.Count - 1
                        If _series(i).ChartType = SeriesChartType.Spline Then Continue For
                        For Each other As DataPoint In _series(i).Points
                            If other.AxisLabel = p.AxisLabel Then
                                If other Is p Then position = count
                                count += 1
                            End If
                        Next
                    Next
                    Dim barWidth As Single = slotWidth * 0.7F / Math.Max(count, 1)
                    Dim x As Single = plot.Left + slot * slotWidth + slotWidth * 0.15F + position * barWidth
                    Dim y As Single = CSng(plot.Bottom - (p.YValue - yLow) * yScale)
                    Dim bar As New RectangleF(x, Math.Min(y, zero), barWidth, Math.Abs(zero - y))
                    g.FillRectangle(brush, bar)
                    If Not s.BorderColor.IsEmpty Then
                        Using border As New Pen(s.BorderColor)
                            g.DrawRectangle(border, bar.X, bar.Y, bar.Width, bar.Height)
                        End Using
                    End If

                    ' Each bar's value is always written above it in this stub, while the real
                    ' chart shows point values only when they are asked for, for example with
                    ' IsValueShownAsLabel.
                    Dim text As String = FormatNumber(p.YValue, s.LabelFormat)
                    Dim size As SizeF = g.MeasureString(text, Font)
                    Dim label As New RectangleF(x + barWidth / 2 - size.Width / 2, bar.Top - size.Height - 1, size.Width, size.Height)
                    If Not s.LabelBackColor.IsEmpty Then
                        Using back As New SolidBrush(s.LabelBackColor)
                            g.FillRectangle(back, label)
                        End Using
                    End If
                    g.DrawString(text, Font, fore, x + barWidth / 2, label.Top, centre)
                Next
            End Using
        End Sub

    End Class

End Namespace
