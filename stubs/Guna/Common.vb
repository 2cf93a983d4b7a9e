' Stand-in for Guna UI (Guna.UI2.WinForms, not served by NuGet): the state and shadow settings
' that the cafe program's designers set, and the painting helpers the stand-in controls share.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Guna.UI2.WinForms.Enums
    Public Enum ShadowMode
        Rectangle
        Circle
    End Enum
End Namespace

Namespace Guna.UI2.WinForms
    ''' <summary>Colours of a control in one state (disabled, focused, hover); Empty = unchanged.</summary>
    Public Class StateColors
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property ForeColor As Color
        Public Property PlaceholderForeColor As Color
    End Class

    Public Class ShadowDecoration
        Public Property Mode As Enums.ShadowMode
        Public Property Shadow As Padding
    End Class

    Friend Module Painting
        Function RoundRect(r As Rectangle, radius As Integer) As GraphicsPath
            Dim p As New GraphicsPath()
            Dim d = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d <= 1 Then
                p.AddRectangle(r)
            Else
                p.AddArc(r.X, r.Y, d, d, 180, 90)
                p.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                p.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                p.CloseFigure()
            End If
            Return p
        End Function

        ''' <summary>The colour seen behind a control: its own, or the first opaque one of its parents.</summary>
        Function BackOf(c As Control) As Color
            While c IsNot Nothing
                Dim sp = TryCast(c, Guna2ShadowPanel)
                If sp IsNot Nothing Then Return sp.FillColor
                If c.BackColor.A = 255 Then Return c.BackColor
                c = c.Parent
            End While
            Return SystemColors.Control
        End Function

        Function Pick(state As Color, normal As Color) As Color
            Return If(state.IsEmpty, normal, state)
        End Function
    End Module
End Namespace
