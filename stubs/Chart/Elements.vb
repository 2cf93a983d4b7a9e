' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's copy throws
' NotImplementedException from ChartAreas.Add): the chart elements that the cafe program's chart
' screens set or read, and their collections (by index or by Name).
Imports System.Collections.ObjectModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting
    ''' <summary>
    ''' Only None exists here, while the real enum also names built-in palettes.
    ''' </summary>
    Public Enum ChartColorPalette
        None
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Owner As Chart
    End Class

    ''' <summary>Chart elements by index or by Name; a change repaints the chart.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each e In Me
                    If e.Name = name Then Return e
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Owner = _chart
            MyBase.SetItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    Public Class LabelStyle
        ''' <summary>
        ''' Interval is stored but nothing here reads it, so every slot gets its own label, while
        ''' the real axis spaces its labels by it.
        ''' </summary>
        Public Property Interval As Double
    End Class

    Public Class Axis
        Public ReadOnly Property LabelStyle As New LabelStyle
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Series
        Inherits ChartNamedElement
        ''' <summary>
        ''' ChartArea and Legend are kept but not used when drawing, so every series goes into one
        ''' plot, unlike the real chart, which places each series in its named area.
        ''' </summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}
        Public Property Label As String = ""
        Public Property AxisLabel As String = ""

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    ''' <summary>A series' points; a change repaints the chart that holds the series.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>A numeric X is the point's XValue; any other X (a product name) is its AxisLabel.</summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Dim p As New DataPoint()
            If TypeOf xValue Is String OrElse Not IsNumber(xValue) Then
                p.AxisLabel = Convert.ToString(xValue)
                p.XValue = Count + 1
            Else
                p.XValue = Convert.ToDouble(xValue)
            End If
            p.YValues = {If(IsNumber(yValue), Convert.ToDouble(yValue), 0.0)}
            Add(p)
            Return Count - 1
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso TypeOf v Is IConvertible AndAlso
                   Double.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture),
                                   Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Nothing)
        End Function

        Private Sub Changed()
            If _series.Owner IsNot Nothing Then _series.Owner.Invalidate()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            MyBase.SetItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub
    End Class
End Namespace
