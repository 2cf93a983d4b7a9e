' Stand-in for Guna UI (Guna.UI2.WinForms, not served by NuGet): the panels, picture boxes, shadow
' form component and data grid that the cafe program uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Guna.UI2.WinForms
    ''' <summary>A Panel filled with FillColor (transparent by default) inside an optional border.</summary>
    Public Class Guna2Panel
        Inherits Panel

        Private _fill As Color = Color.Transparent

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Public Property BorderColor As Color
        Public Property BorderThickness As Integer
        ''' <summary>
        ''' ShadowDecoration is only stored here: this stub's OnPaint draws no shadow, whereas
        ''' Guna's panel paints one around itself when its decoration is enabled.
        ''' </summary>
        Public Property ShadowDecoration As New ShadowDecoration

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                If value.A > 0 Then BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BorderThickness > 0 Then
                Using p As New Pen(BorderColor, BorderThickness)
                    Dim h = BorderThickness \ 2
                    e.Graphics.DrawRectangle(p, h, h, Width - 1 - 2 * h, Height - 1 - 2 * h)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A Panel that draws a soft shadow (ShadowColor, ShadowDepth = its opacity) around an
    ''' inner area filled with FillColor.</summary>
    Public Class Guna2ShadowPanel
        Inherits Panel

        Public Enum ShadowMode
            Dropped
            Floating
        End Enum

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property FillColor As Color = Color.White
        Public Property ShadowColor As Color = Color.Black
        Public Property ShadowDepth As Integer = 100
        Public Property ShadowStyle As ShadowMode = ShadowMode.Dropped

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Const S = 6
            Dim inner = If(ShadowStyle = ShadowMode.Floating,
                           New Rectangle(S, S - 2, Width - 2 * S, Height - 2 * S),
                           New Rectangle(0, 0, Width - S, Height - S))
            Dim shadow = If(ShadowStyle = ShadowMode.Floating, inner, New Rectangle(S \ 2, S \ 2, inner.Width, inner.Height))
            shadow.Offset(0, 2)
            Dim alpha = Math.Max(0, Math.Min(255, ShadowDepth)) \ (2 * S)
            For i = S To 1 Step -1
                Using b As New SolidBrush(Color.FromArgb(alpha, ShadowColor))
                    Dim r = shadow
                    r.Inflate(i, i)
                    e.Graphics.FillRectangle(b, r)
                End Using
            Next
            Using b As New SolidBrush(FillColor)
                e.Graphics.FillRectangle(b, inner)
            End Using
        End Sub
    End Class

    Public Class Guna2PictureBox
        Inherits PictureBox

        ''' <summary>
        ''' ImageRotate is only stored in this stub and the image is painted unrotated, unlike
        ''' Guna's picture box, which turns its image by this angle.
        ''' </summary>
        Public Property ImageRotate As Single
    End Class

    ''' <summary>A picture box clipped to the circle that fits its size, filled with FillColor.</summary>
    Public Class Guna2CirclePictureBox
        Inherits Guna2PictureBox

        Public Property FillColor As Color = Color.Transparent
        Public Property UseTransparentBackground As Boolean
        ''' <summary>
        ''' This decoration is only stored as well, so no circular shadow is drawn around the
        ''' picture in this stub.
        ''' </summary>
        Public Property ShadowDecoration As New ShadowDecoration With {.Mode = Enums.ShadowMode.Circle}

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Using p As New GraphicsPath()
                p.AddEllipse(0, 0, Width, Height)
                Region = New Region(p)
            End Using
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If FillColor.A > 0 Then
                Using b As New SolidBrush(FillColor)
                    e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                    e.Graphics.FillEllipse(b, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Stands for the component that drops a shadow around a borderless form; it only keeps
    ''' its TargetForm.</summary>
    Public Class Guna2ShadowForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetForm As Form
    End Class

    ''' <summary>A read-only grid in a plain theme: whole-row selection of one row, no user-added rows,
    ''' columns filling the width.</summary>
    Public Class Guna2DataGridView
        Inherits DataGridView

        Public Sub New()
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            [ReadOnly] = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            RowHeadersVisible = False
            BackgroundColor = Color.White
            BorderStyle = BorderStyle.None
            GridColor = Color.FromArgb(231, 229, 255)
            EnableHeadersVisualStyles = False
            ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(34, 40, 49)
            ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            DefaultCellStyle.SelectionBackColor = Color.FromArgb(94, 148, 255)
            DefaultCellStyle.SelectionForeColor = Color.White
        End Sub
    End Class
End Namespace
