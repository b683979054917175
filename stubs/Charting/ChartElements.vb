' Plain stand-in for the chart control, because Mono's chart assembly
' (System.Windows.Forms.DataVisualization) is not implemented.
' This file holds the parts a chart is built from: series and their points,
' chart areas and axes, legends, titles, their collections and enumerations.
' They only keep the values they are given; Chart.vb draws them.

Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Globalization

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartValueType
        Auto
        Int32
        Int64
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum Docking
        Top
        Bottom
    End Enum

    Public Enum GradientStyle
        None
        Center
    End Enum

    <Flags()>
    Public Enum LabelAlignmentStyles
        ''' <summary>
        ''' Left is 1 and Right 2 in this stub, while the library's flags give Top 1, Bottom 2,
        ''' Right 4 and Left 8 and add corner and centre members.
        ''' </summary>
        Left = 1
        Right = 2
    End Enum

    Public Enum LineAnchorCapStyle
        None
    End Enum

    Public Enum MarkerStyle
        None
        Circle
    End Enum

    Public Enum SeriesChartType
        Column
        Spline
    End Enum

    Public Enum TextOrientation
        Auto
        Rotated270
    End Enum

    ''' <summary>One point of a series: a number for X and Y, and the text shown under it.</summary>
    Public Class DataPoint
        ''' <summary>
        ''' The library's DataPoint has a public constructor, public XValue and AxisLabel properties
        ''' and a YValues array; here the members are Friend and each point keeps a single Y value.
        ''' </summary>
        Friend XValue As Double
        Friend YValue As Double
        Friend AxisLabel As String = ""

        Friend Sub New()
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(ByVal owner As Series)
            _series = owner
        End Sub

        ''' <summary>
        ''' Adds a point. Values may be numbers or text such as "$1,234.00" or "12,345";
        ''' text is read as a number under the current culture, and as 0 if it is not one.
        ''' </summary>
        Public Sub AddXY(ByVal xValue As Object, ByVal yValue As Object)
            ' Unlike the library's AddXY, which takes any number of Y values and returns the new
            ' point's index, this one takes exactly one Y value and returns nothing.
            Dim point As New DataPoint()
            If xValue Is Nothing Then
                point.XValue = Count + 1
            ElseIf TypeOf xValue Is String Then
                point.AxisLabel = CStr(xValue)
                Dim number As Double
                If Double.TryParse(point.AxisLabel, NumberStyles.Any, CultureInfo.CurrentCulture, number) Then
                    point.XValue = number
                Else
                    point.XValue = Count + 1
                End If
            Else
                point.AxisLabel = Convert.ToString(xValue, CultureInfo.CurrentCulture)
                point.XValue = ToNumber(xValue)
            End If
            point.YValue = ToNumber(yValue)
            Add(point)
        End Sub

        Friend Shared Function ToNumber(ByVal value As Object) As Double
            If value Is Nothing Then Return 0
            Dim number As Double
            If TypeOf value Is String Then
                If Double.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then
                    Return number
                End If
                Return 0
            End If
            Try
                number = Convert.ToDouble(value, CultureInfo.CurrentCulture)
            Catch ex As InvalidCastException
                number = 0
            Catch ex As FormatException
                number = 0
            Catch ex As OverflowException
                number = 0
            End Try
            If Double.IsNaN(number) OrElse Double.IsInfinity(number) Then Return 0
            Return number
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _series.Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Redraw()
        End Sub
    End Class

    Public Class SmartLabelStyle
        Public Property CalloutLineAnchorCapStyle As LineAnchorCapStyle = LineAnchorCapStyle.None
        Public Property MovingDirection As LabelAlignmentStyles
    End Class

    Public Class Series
        Friend Owner As Chart
        Private ReadOnly _points As DataPointCollection
        Private ReadOnly _smartLabelStyle As New SmartLabelStyle()

        Public Sub New()
            _points = New DataPointCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelBackColor As Color = Color.Empty
        Public Property LabelFormat As String = ""
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property MarkerColor As Color = Color.Empty
        Public Property MarkerBorderColor As Color = Color.Empty
        Public Property YValueType As ChartValueType = ChartValueType.Auto

        Public ReadOnly Property SmartLabelStyle As SmartLabelStyle
            Get
                Return _smartLabelStyle
            End Get
        End Property

        Public ReadOnly Property Points As DataPointCollection
            Get
                Return _points
            End Get
        End Property

        Friend Sub Redraw()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' This stub offers no lookup by name: the library's collection adds an indexer by name,
    ''' Add(name) and FindByName, while here series are reached only by position.
    ''' </summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal owner As Chart)
            _chart = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Owner = _chart
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Series)
            MyBase.SetItem(index, item)
            If item IsNot Nothing Then item.Owner = _chart
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Empty in this stub; the library's CustomLabel carries Text, FromPosition and ToPosition.
    ''' </summary>
    Public Class CustomLabel
    End Class

    Public Class CustomLabelsCollection
        Inherits Collection(Of CustomLabel)

        Friend Sub New()
        End Sub
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class Axis
        Private ReadOnly _customLabels As New CustomLabelsCollection()
        Private ReadOnly _majorGrid As New Grid()
        Private ReadOnly _majorTickMark As New TickMark()
        Private ReadOnly _labelStyle As New LabelStyle()

        Friend Sub New()
        End Sub

        ''' <summary>Step between labels on a number scale; 0 picks one.</summary>
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Auto
        ''' <summary>Ends of the scale; NaN fits them to the data.</summary>
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto

        Public ReadOnly Property CustomLabels As CustomLabelsCollection
            Get
                Return _customLabels
            End Get
        End Property

        Public ReadOnly Property MajorGrid As Grid
            Get
                Return _majorGrid
            End Get
        End Property

        Public ReadOnly Property MajorTickMark As TickMark
            Get
                Return _majorTickMark
            End Get
        End Property

        Public ReadOnly Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
        End Property
    End Class

    Public Class ChartArea
        Private ReadOnly _axisX As New Axis()
        Private ReadOnly _axisY As New Axis()

        Public Property Name As String = ""

        Public ReadOnly Property AxisX As Axis
            Get
                Return _axisX
            End Get
        End Property

        Public ReadOnly Property AxisY As Axis
            Get
                Return _axisY
            End Get
        End Property
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)

        Friend Sub New()
        End Sub
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Title As String = ""
        ''' <summary>
        ''' Legends dock at Bottom by default here, while the library docks them at Right, a value
        ''' this stub's Docking does not have.
        ''' </summary>
        Public Property Docking As Docking = Docking.Bottom
        Public Property Alignment As StringAlignment = StringAlignment.Center
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)

        Friend Sub New()
        End Sub
    End Class

    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        ''' <summary>Nothing draws the title in the chart's own font.</summary>
        Public Property Font As Font
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle = GradientStyle.None
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)

        Friend Sub New()
        End Sub
    End Class

End Namespace
