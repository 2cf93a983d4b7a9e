' Stand-in for Guna UI (Guna.UI2.WinForms, not served by NuGet): Guna2TextBox, Guna2ComboBox and
' Guna2DateTimePicker as the plain Windows Forms inputs plus the members the cafe program sets.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Guna.UI2.WinForms
    ''' <summary>A TextBox (Text, Clear, ReadOnly, PasswordChar and its events are the base's) that
    ''' shows PlaceholderText greyed while it is empty.</summary>
    Public Class Guna2TextBox
        Inherits TextBox

        Private _placeholder As String = ""

        Public Sub New()
            AutoSize = False
            Font = New Font("Segoe UI", 9.0!)
        End Sub

        Public Property Animated As Boolean
        Public Property DisabledState As New StateColors
        Public Property FocusedState As New StateColors
        Public Property HoverState As New StateColors
        Public Property PlaceholderForeColor As Color = Color.FromArgb(193, 200, 207)

        Public Property PlaceholderText As String
            Get
                Return _placeholder
            End Get
            Set(value As String)
                _placeholder = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        ' The box paints itself natively, so the placeholder is drawn over it after each paint.
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso TextLength = 0 AndAlso _placeholder <> "" AndAlso IsHandleCreated Then
                Using g = CreateGraphics()
                    Dim fore = If(Enabled, PlaceholderForeColor, Pick(DisabledState.PlaceholderForeColor, PlaceholderForeColor))
                    TextRenderer.DrawText(g, _placeholder, Font, New Rectangle(1, 1, Width - 4, Height - 2), fore,
                                          TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A drop-down list that draws its items in FillColor and, once it has items, selects
    ''' StartIndex.</summary>
    Public Class Guna2ComboBox
        Inherits ComboBox

        Private _start As Integer = -1

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 30
            Font = New Font("Segoe UI", 10.0!)
        End Sub

        ''' <summary>A transparent colour (the designers set one for the corners) is ignored.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Public Property FocusedColor As Color = Color.FromArgb(94, 148, 255)
        Public Property FocusedState As New StateColors

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Property StartIndex As Integer
            Get
                Return _start
            End Get
            Set(value As Integer)
                _start = value
                If value >= 0 AndAlso value < Items.Count Then SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If SelectedIndex < 0 AndAlso _start >= 0 AndAlso _start < Items.Count Then SelectedIndex = _start
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim hot = (e.State And DrawItemState.Selected) <> 0 AndAlso (e.State And DrawItemState.ComboBoxEdit) = 0
            Using b As New SolidBrush(If(hot, FocusedColor, BackColor))
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds,
                                      If(hot, Color.White, ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>A DateTimePicker whose box is painted in FillColor with its text in ForeColor.</summary>
    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using b As New SolidBrush(_fill)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(8, 0, Width - 36, Height), ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            Dim x = Width - 20, y = Height \ 2 - 2
            Using b As New SolidBrush(ForeColor)
                e.Graphics.FillPolygon(b, {New Point(x, y), New Point(x + 10, y), New Point(x + 5, y + 5)})
            End Using
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            Invalidate()
        End Sub

        ''' <summary>
        ''' Mono's drop-down calendar draws its day names and days in cells as tall as its font's
        ''' Height with a LineLimit format, and libgdiplus leaves out a line laid out taller than that,
        ''' as at most sizes of DejaVu Sans. So the calendar takes the box's font at the first size,
        ''' from the box's own up, at which a day name fits its cell.
        ''' </summary>
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Dim format As New StringFormat(StringFormat.GenericTypographic)
            format.FormatFlags = format.FormatFlags Or StringFormatFlags.NoWrap
            Using image As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(image)
                For size As Single = Font.Size To Font.Size * 2 Step 0.5F
                    Dim calendar As New Font(Font.FontFamily, size, Font.Style)
                    Dim fitted, lines As Integer
                    g.MeasureString("Wed", calendar, New SizeF(1.8F * calendar.Height, calendar.Height), format, fitted, lines)
                    If lines > 0 Then
                        CalendarFont = calendar
                        Exit For
                    End If
                Next
            End Using
        End Sub

        Private _fill As Color = Color.White

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property
    End Class
End Namespace
