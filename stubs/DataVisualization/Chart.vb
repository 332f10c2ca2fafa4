' Stand-in for the charting library System.Windows.Forms.DataVisualization: a control that draws
' its titles, its legend and its first chart area with the series' columns.
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' In this stub only the first chart area is drawn, in the space left of the legends. The
    ''' library's Chart lays out and draws every chart area in ChartAreas.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Printing As PrintingManager

        Public Sub New()
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Titles = New ChartNamedElementCollection(Of Title)(Me)
            Series = New SeriesCollection(Me)
            Printing = New PrintingManager(Me)
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics)
        End Sub

        ''' <summary>Draws the whole chart in the coordinates of its client area.</summary>
        Friend Sub Draw(g As Graphics)
            Dim bounds As RectangleF = ClientRectangle
            Using brush As New SolidBrush(BackColor)
                g.FillRectangle(brush, bounds)
            End Using

            Dim top = bounds.Top + 4
            For Each title In Titles
                Dim size = g.MeasureString(title.Text, title.Font)
                Using brush As New SolidBrush(title.ForeColor)
                    g.DrawString(title.Text, title.Font, brush, bounds.Left + (bounds.Width - size.Width) / 2, top)
                End Using
                top += size.Height
            Next

            Dim right = bounds.Right
            For Each legend In Legends
                Dim texts = Series.Select(Function(s) If(s.LegendText = "", s.Name, s.LegendText)).ToList()
                right -= texts.Concat({legend.Title}).Max(Function(text) g.MeasureString(text, Font).Width) + 32
                Dim y = top + 8
                g.DrawString(legend.Title, Font, Brushes.Black, right, y)
                For i = 0 To Series.Count - 1
                    y += Font.Height + 4
                    Using brush As New SolidBrush(Series(i).Color)
                        g.FillRectangle(brush, right, y, 16, Font.Height)
                    End Using
                    g.DrawString(texts(i), Font, Brushes.Black, right + 20, y)
                Next
            Next

            If ChartAreas.Count > 0 Then DrawArea(g, ChartAreas(0), RectangleF.FromLTRB(bounds.Left + 4, top, right - 8, bounds.Bottom - 4))
        End Sub

        Private Sub DrawArea(g As Graphics, area As ChartArea, bounds As RectangleF)
            Dim yMax = area.AxisY.Maximum
            If Double.IsNaN(yMax) Then yMax = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).DefaultIfEmpty(0).Max()
            Dim xMax = area.AxisX.Maximum
            If Double.IsNaN(xMax) Then xMax = Series.Select(Function(s) s.Points.Count).DefaultIfEmpty(0).Max() + 1
            Dim yValues = Steps(area.AxisY.Interval, yMax).ToList()
            Dim yLabels = yValues.Select(Function(v) v.ToString()).ToList()

            Dim yTitle = g.MeasureString(area.AxisY.Title, area.AxisY.TitleFont)
            Dim xTitle = g.MeasureString(area.AxisX.Title, area.AxisX.TitleFont)
            Dim labelWidth = yLabels.Select(Function(text) g.MeasureString(text, Font).Width).DefaultIfEmpty(0).Max()
            Dim plot = RectangleF.FromLTRB(bounds.Left + yTitle.Height + labelWidth + 8, bounds.Top + 8,
                                           bounds.Right, bounds.Bottom - xTitle.Height - Font.Height - 8)

            Dim state = g.Save()
            g.TranslateTransform(bounds.Left, plot.Top + (plot.Height + yTitle.Width) / 2)
            g.RotateTransform(-90)
            Using brush As New SolidBrush(area.AxisY.TitleForeColor)
                g.DrawString(area.AxisY.Title, area.AxisY.TitleFont, brush, 0, 0)
            End Using
            g.Restore(state)
            Using brush As New SolidBrush(area.AxisX.TitleForeColor)
                g.DrawString(area.AxisX.Title, area.AxisX.TitleFont, brush, plot.Left + (plot.Width - xTitle.Width) / 2, bounds.Bottom - xTitle.Height)
            End Using

            Dim slot = plot.Width / CSng(xMax)
            If area.AxisX.MajorGrid.LineWidth > 0 Then
                Using pen As New Pen(Color.Gray, area.AxisX.MajorGrid.LineWidth)
                    For Each x In Steps(area.AxisX.Interval, xMax)
                        g.DrawLine(pen, plot.Left + CSng(x) * slot, plot.Top, plot.Left + CSng(x) * slot, plot.Bottom)
                    Next
                End Using
            End If
            If yMax > 0 Then
                Using pen As New Pen(Color.Gray, area.AxisY.MajorGrid.LineWidth)
                    For i = 0 To yValues.Count - 1
                        Dim y = plot.Bottom - CSng(yValues(i) / yMax) * plot.Height
                        If area.AxisY.MajorGrid.LineWidth > 0 Then g.DrawLine(pen, plot.Left, y, plot.Right, y)
                        g.DrawString(yLabels(i), Font, Brushes.Black, plot.Left - 4 - g.MeasureString(yLabels(i), Font).Width, y - Font.Height / 2.0F)
                    Next
                End Using

                Dim width = slot * 0.8F / Series.Count
                For s = 0 To Series.Count - 1
                    For i = 0 To Series(s).Points.Count - 1
                        Dim point = Series(s).Points(i)
                        Dim center = plot.Left + (i + 1) * slot
                        Dim column = RectangleF.FromLTRB(center - slot * 0.4F + s * width, plot.Bottom - CSng(point.YValues(0) / yMax) * plot.Height,
                                                         center - slot * 0.4F + (s + 1) * width, plot.Bottom)
                        column.Intersect(plot)
                        Using brush As New SolidBrush(Series(s).Color)
                            g.FillRectangle(brush, column)
                        End Using
                        Dim label = g.MeasureString(point.AxisLabel, Font)
                        g.DrawString(point.AxisLabel, Font, Brushes.Black, center - label.Width / 2, plot.Bottom + 4)
                    Next
                Next
            End If
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
        End Sub

        ''' <summary>0, interval, 2 × interval… up to maximum; none without an interval.</summary>
        Private Shared Function Steps(interval As Double, maximum As Double) As IEnumerable(Of Double)
            ' An Interval of 0 gives no gridlines or labels in this stub. In the library, 0 on an
            ' axis means the interval is chosen automatically, so gridlines and labels still
            ' appear.
            If Not interval > 0 OrElse Not maximum > 0 Then Return Enumerable.Empty(Of Double)()
            Return Enumerable.Range(0, CInt(Math.Floor(maximum / interval)) + 1).Select(Function(k) k * interval)
        End Function

    End Class

End Namespace
