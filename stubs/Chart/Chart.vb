' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart (Mono's copy throws
' NotImplementedException from ChartAreas.Add): a double-buffered control that draws each series'
' points as columns scaled to the largest value, labelled under each column, with a legend.
Imports System.ComponentModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Fallback As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen}
        Private _colors As Color() = {}
        Private _initializing As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        ''' <summary>
        ''' Palette is stored but never read here, since ColorOf takes colors from
        ''' PaletteCustomColors or Fallback, while the real chart colors its series from Palette.
        ''' </summary>
        Public Property Palette As ChartColorPalette

        Public Property PaletteCustomColors As Color()
            Get
                Return _colors
            End Get
            Set(value As Color())
                _colors = If(value, {})
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Invalidate()
        End Sub

        ''' <summary>The height at the top hidden by siblings in front of the chart (a header docked over it).</summary>
        Private Function HiddenTop() As Integer
            Dim h = 0
            If Parent Is Nothing Then Return 0
            For i = 0 To Parent.Controls.GetChildIndex(Me) - 1
                Dim c = Parent.Controls(i)
                If c.Visible AndAlso c.Bounds.IntersectsWith(Bounds) AndAlso c.Top <= Top Then h = Math.Max(h, c.Bottom - Top)
            Next
            Return h
        End Function

        Private Function ColorOf(i As Integer) As Color
            Return If(_colors.Length > 0, _colors(i Mod _colors.Length), Fallback(i Mod Fallback.Length))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _initializing Then Return
            Dim g = e.Graphics, f = Font, lineH = f.Height, y0 = 20 + HiddenTop()
            ' Legend on the right: a swatch and the name of each series.
            Dim legendW = 0
            ' A legend entry is drawn for every series even when Legends is empty, while the real
            ' chart shows a legend only for a Legend in that collection.
            For Each s In Series
                legendW = Math.Max(legendW, TextRenderer.MeasureText(s.Name, f).Width + 40)
            Next
            For k = 0 To Series.Count - 1
                Dim y = y0 + k * (lineH + 6)
                Using b As New SolidBrush(ColorOf(k))
                    g.FillRectangle(b, Width - legendW, y, 14, lineH)
                End Using
                TextRenderer.DrawText(g, Series(k).Name, f, New Point(Width - legendW + 20, y), ForeColor)
            Next
            Dim plot As New Rectangle(60, y0, Width - 80 - legendW, Height - y0 - 20 - 2 * lineH)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            Dim n = 0, max = 0.0
            For Each s In Series
                n = Math.Max(n, s.Points.Count)
                For Each p In s.Points
                    max = Math.Max(max, p.YValues(0))
                Next
            Next
            If max <= 0 Then max = 1
            ' Value axis: five grid lines from 0 to the largest value.
            Using grid As New Pen(Color.Gainsboro), axis As New Pen(Color.DimGray)
                For i = 0 To 4
                    Dim y = plot.Bottom - plot.Height * i \ 4
                    g.DrawLine(If(i = 0, axis, grid), plot.Left, y, plot.Right, y)
                    TextRenderer.DrawText(g, (max * i / 4).ToString("0.##"), f, New Rectangle(0, y - lineH \ 2, plot.Left - 5, lineH),
                                          ForeColor, TextFormatFlags.Right)
                Next
                g.DrawLine(axis, plot.Left, plot.Top, plot.Left, plot.Bottom)
            End Using
            If n = 0 Then Return
            Dim slot = plot.Width / n, colW = slot * 0.7 / Math.Max(1, Series.Count)
            Dim labelled(n - 1) As Boolean
            For k = 0 To Series.Count - 1
                Using b As New SolidBrush(ColorOf(k))
                    For j = 0 To Series(k).Points.Count - 1
                        Dim p = Series(k).Points(j), v = p.YValues(0)
                        ' Negative values become zero-height columns, while the real chart draws
                        ' them below the zero line.
                        Dim h = CInt(plot.Height * Math.Max(0, v) / max)
                        Dim x = CInt(plot.Left + j * slot + slot * 0.15 + k * colW)
                        g.FillRectangle(b, x, plot.Bottom - h, CInt(Math.Max(1, colW)), h)
                        ' Each column's value is printed above it, which the real chart does only
                        ' when the series asks for value labels.
                        TextRenderer.DrawText(g, v.ToString("0.##"), f, New Rectangle(x - 20, plot.Bottom - h - lineH - 2, CInt(colW) + 40, lineH),
                                              ForeColor, TextFormatFlags.HorizontalCenter)
                        If Not labelled(j) Then
                            labelled(j) = True
                            Dim text = If(p.Label <> "", p.Label, If(p.AxisLabel <> "", p.AxisLabel, p.XValue.ToString("0.##")))
                            TextRenderer.DrawText(g, text, f, New Rectangle(CInt(plot.Left + j * slot), plot.Bottom + 4, CInt(slot), 2 * lineH),
                                                  ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)
                        End If
                    Next
                End Using
            Next
        End Sub
    End Class
End Namespace
