' Stand-in for the framework's charting library (System.Windows.Forms.DataVisualization), which
' Mono doesn't implement: the chart's elements (chart areas and their axes, series and their
' points, legends, titles) and their named collections, holding what the program sets for the
' chart to draw.

Imports System.Collections.ObjectModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>An element of a chart that its collection finds by name.</summary>
    Public MustInherit Class ChartNamedElement

        Private _name As String = ""
        Friend OwnerChart As Chart

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>Has the chart that holds this element drawn again.</summary>
        Friend Sub Changed()
            If OwnerChart IsNot Nothing Then OwnerChart.Invalidate()
        End Sub

    End Class

    ''' <summary>The chart's areas, series, legends or titles, indexed by position or by name.</summary>
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits Collection(Of T)

        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim found = FindByName(name)
                If found Is Nothing Then Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the " & GetType(T).Name & " collection.")
                Return found
            End Get
        End Property

        ''' <summary>Adds a new element of that name and answers it.</summary>
        Public Overloads Function Add(name As String) As T
            Dim element As New T()
            element.Name = name
            Add(element)
            Return element
        End Function

        Public Function FindByName(name As String) As T
            For Each element In Me
                If element.Name = name Then Return element
            Next
            Return Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            If item.Name = "" Then item.Name = GetType(T).Name & (Count + 1).ToString()
            If FindByName(item.Name) IsNot Nothing Then Throw New ArgumentException("A chart element with the name '" & item.Name & "' already exists in the " & GetType(T).Name & " collection.")
            item.OwnerChart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.OwnerChart = owner
            MyBase.SetItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).OwnerChart = Nothing
            MyBase.RemoveItem(index)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each element In Me
                element.OwnerChart = Nothing
            Next
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub

    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisX2 As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property AxisY2 As New Axis()

    End Class

    Public Class Axis

        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid(Color.Black)
        Public ReadOnly Property MinorGrid As New Grid(Color.Black)
        Public ReadOnly Property MajorTickMark As New TickMark()
        Public ReadOnly Property MinorTickMark As New TickMark()
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public Property TitleFont As Font = Chart.DefaultElementFont

        ''' <summary>The lowest value shown; NaN lets the chart take it from the data.</summary>
        Public Property Minimum As Double = Double.NaN
        ''' <summary>The highest value shown; NaN lets the chart take it from the data.</summary>
        Public Property Maximum As Double = Double.NaN

    End Class

    Public Class Grid

        Friend Sub New(color As Color)
            LineColor = color
        End Sub

        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid

    End Class

    Public Class TickMark
        Inherits Grid

        Friend Sub New()
            MyBase.New(Color.Black)
        End Sub

    End Class

    Public Class LabelStyle

        Public Property Font As Font = Chart.DefaultElementFont

    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Sub New()
            _points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub

        Private ReadOnly _points As DataPointCollection
        Private _chartType As SeriesChartType = SeriesChartType.Column
        Private _legendText As String = ""

        Public ReadOnly Property Points As DataPointCollection
            Get
                Return _points
            End Get
        End Property

        ''' <summary>The name of the chart area the series is drawn in; empty for the first.</summary>
        Public Property ChartArea As String = ""
        ''' <summary>The name of the legend the series is listed in; empty for the first.</summary>
        Public Property Legend As String = ""

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Changed()
            End Set
        End Property

        ''' <summary>The series' text in the legend; empty for its name.</summary>
        Public Property LegendText As String
            Get
                Return _legendText
            End Get
            Set(value As String)
                _legendText = If(value, "")
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelForeColor As Color = Color.Black
        ''' <summary>The format of the values shown as labels (a .NET format string).</summary>
        Public Property LabelFormat As String = ""
        Public Property Font As Font = Chart.DefaultElementFont
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property YAxisType As AxisType = AxisType.Primary
        Public Property YValuesPerPoint As Integer = 1

    End Class

    Public Class DataPoint

        ''' <summary>The X value; 0 where the point was given a text X value.</summary>
        Public Property XValue As Double
        Public Property YValues As Double() = New Double() {0}
        ''' <summary>The text X value the point was given, shown under the axis.</summary>
        Public Property AxisLabel As String = ""

        Friend Points As DataPointCollection

        Public Sub SetValueY(ParamArray yValue As Object())
            If yValue Is Nothing OrElse yValue.Length = 0 Then Throw New ArgumentException("At least one Y value is needed.")
            YValues = Array.ConvertAll(yValue, AddressOf ToDouble)
            If Points IsNot Nothing Then Points.Changed()
        End Sub

        Friend Shared Function ToDouble(value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
            If TypeOf value Is DateTime Then Return CDate(value).ToOADate()
            Return Convert.ToDouble(value, Globalization.CultureInfo.CurrentCulture)
        End Function

    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(series As Series)
            Me.series = series
        End Sub

        ''' <summary>Adds a point at X value xValue: a number or date is kept as the X value, any
        ''' other value as the point's axis label.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim point As New DataPoint()
            If xValue Is Nothing OrElse TypeOf xValue Is DBNull Then
                point.XValue = 0
            ElseIf TypeOf xValue Is String Then
                point.AxisLabel = CStr(xValue)
            ElseIf TypeOf xValue Is DateTime OrElse TypeOf xValue Is IConvertible AndAlso IsNumeric(xValue) Then
                point.XValue = DataPoint.ToDouble(xValue)
            Else
                point.AxisLabel = xValue.ToString()
            End If
            SetY(point, yValue)
            Add(point)
            Return Count - 1
        End Function

        Public Function AddY(ParamArray yValue As Object()) As Integer
            Dim point As New DataPoint()
            SetY(point, yValue)
            Add(point)
            Return Count - 1
        End Function

        Private Sub SetY(point As DataPoint, yValue As Object())
            If yValue Is Nothing OrElse yValue.Length = 0 Then Throw New ArgumentException("At least one Y value is needed.")
            If yValue.Length > Math.Max(1, series.YValuesPerPoint) Then Throw New ArgumentOutOfRangeException(NameOf(yValue), "The series takes " & series.YValuesPerPoint & " Y values per point.")
            point.YValues = Array.ConvertAll(yValue, AddressOf DataPoint.ToDouble)
        End Sub

        Friend Sub Changed()
            series.Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            item.Points = Me
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            item.Points = Me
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

    Public Class Legend
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        ''' <summary>Where the entries sit along the legend's side: Near, Center or Far.</summary>
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property Docking As Docking = Docking.Right

    End Class

    Public Class Title
        Inherits ChartNamedElement

        Private _text As String = ""

        Public Sub New()
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Font As Font = Chart.DefaultElementFont

    End Class

End Namespace
