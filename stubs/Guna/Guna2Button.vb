' Stand-in for Guna.UI2.WinForms.Guna2Button (Guna UI is not served by NuGet): a Button that paints
' its FillColor (rounded by BorderRadius), border, Image (ImageSize, ImageAlign) and Text (TextAlign).
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Guna.UI2.WinForms
    Public Class Guna2Button
        Inherits Button

        Private _fill As Color = Color.FromArgb(94, 148, 255)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
            ForeColor = Color.White
            Font = New Font("Segoe UI", 9.0!)
        End Sub

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color = Color.FromArgb(213, 218, 223)
        Public Property BorderThickness As Integer
        Public Property BorderRadius As Integer
        Public Property AutoRoundedCorners As Boolean
        ''' <summary>
        ''' Animated is only stored: this stub changes no colours on hover or press and plays no
        ''' transition, unlike Guna's button, which animates between its states when this is set.
        ''' </summary>
        Public Property Animated As Boolean
        ''' <summary>
        ''' This flag is ignored here; the corners outside the rounded fill always show the colour
        ''' BackOf finds behind the button.
        ''' </summary>
        Public Property UseTransparentBackground As Boolean
        Public Property DisabledState As New StateColors
        Public Property ImageSize As New Size(20, 20)
        Public Shadows Property ImageAlign As HorizontalAlignment = HorizontalAlignment.Center
        Public Shadows Property TextAlign As HorizontalAlignment = HorizontalAlignment.Center

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            e.Graphics.Clear(BackOf(Me))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim fill = _fill, fore = ForeColor, border = BorderColor
            If Not Enabled Then
                fill = Pick(DisabledState.FillColor, fill)
                fore = Pick(DisabledState.ForeColor, fore)
                border = Pick(DisabledState.BorderColor, border)
            End If
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim radius = If(AutoRoundedCorners, Height \ 2 - 1, BorderRadius)
            Using path = RoundRect(New Rectangle(0, 0, Width - 1, Height - 1), radius), b As New SolidBrush(fill)
                g.FillPath(b, path)
                If BorderThickness > 0 Then
                    Using p As New Pen(border, BorderThickness)
                        g.DrawPath(p, path)
                    End Using
                End If
            End Using
            ' Image and text share the width inside a 10-pixel margin.
            Dim area As New Rectangle(10, 0, Width - 20, Height)
            Dim img = Image
            If img IsNot Nothing Then
                Dim s = ImageSize, x As Integer
                Select Case ImageAlign
                    Case HorizontalAlignment.Left
                        x = area.Left
                        area = New Rectangle(x + s.Width + 5, 0, area.Right - x - s.Width - 5, Height)
                    Case HorizontalAlignment.Right
                        x = area.Right - s.Width
                        area.Width -= s.Width + 5
                    Case Else ' centred together with the text
                        Dim tw = If(Text = "", 0, TextRenderer.MeasureText(Text, Font).Width + 5)
                        x = (Width - s.Width - tw) \ 2
                        area = New Rectangle(x + s.Width + 5, 0, tw, Height)
                End Select
                g.DrawImage(img, x, (Height - s.Height) \ 2, s.Width, s.Height)
                If ImageAlign = HorizontalAlignment.Center Then
                    TextRenderer.DrawText(g, Text, Font, area, fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                    Return
                End If
            End If
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or
                If(TextAlign = HorizontalAlignment.Left, TextFormatFlags.Left,
                   If(TextAlign = HorizontalAlignment.Right, TextFormatFlags.Right, TextFormatFlags.HorizontalCenter))
            TextRenderer.DrawText(g, Text, Font, area, fore, flags)
        End Sub
    End Class
End Namespace
