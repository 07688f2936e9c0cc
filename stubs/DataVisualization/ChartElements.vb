' Stand-in for the framework's charting assembly (Mono's System.Windows.Forms.DataVisualization
' throws NotImplementedException), holding only the members rs485 calls. This file holds the
' chart elements, their collections and the enums; Chart.vb holds the control that paints them.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Globalization

Namespace System.Windows.Forms.DataVisualization.Charting

    ' Only the enum members rs485 names, plus the defaults; the values match the framework's.
    Public Enum SeriesChartType
        Line = 3
        Column = 10
        StackedColumn = 11
        StackedArea = 15
    End Enum

    Public Enum ChartValueType
        Auto = 0
        [Single] = 2
        DateTime = 8
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
        DashDot = 2
        Solid = 5
    End Enum

    Public Enum TextOrientation
        Auto = 0
        Rotated90 = 2
    End Enum

    ''' <summary>An element that a collection can find by name; changes to it repaint its chart.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Chart As Chart

        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    ''' <summary>Elements indexable by position and by name; adding, removing or clearing repaints the chart.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the collection.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Chart = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Chart = owner
            MyBase.SetItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)

        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub

        Public Overloads Function Add(name As String) As ChartArea
            Dim area As New ChartArea With {.Name = name}
            Add(area)
            Return area
        End Function
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)

        Friend Sub New(owner As Chart)
            MyBase.New(owner)
        End Sub

        ''' <summary>Adds a title showing the given text (as the framework's Titles.Add does).</summary>
        Public Overloads Function Add(name As String) As Title
            Dim title As New Title With {.Name = name, .Text = name}
            Add(title)
            Return title
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property CursorX As New Cursor
    End Class

    Public Class Axis
        ''' <summary>Distance between labels along the axis; 0 picks one that fits.</summary>
        Public Property Interval As Double
        Public Property IsLabelAutoFit As Boolean = True
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto
        Public Property Title As String = ""
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property ScaleView As New AxisScaleView
        Public ReadOnly Property ScrollBar As New AxisScrollBar
    End Class

    Public Class LabelStyle
        ''' <summary>Any angle other than 0 draws the axis labels turned 90 degrees.</summary>
        Public Property Angle As Integer
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class

    ' Zooming, scroll bars and the cursor are kept as settings only; the stand-in does not use them.
    Public Class AxisScaleView
        Public Property Zoomable As Boolean = True
    End Class

    Public Class AxisScrollBar
        Public Property IsPositionedInside As Boolean = True
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
        Public Property LineWidth As Integer = 1
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property LineColor As Color = Color.Red
        Public Property SelectionColor As Color = Color.LightGray
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Friend Text As String = ""
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Private ReadOnly customProperties As New Dictionary(Of String, String)
        Private isEnabled As Boolean = True

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        ''' <summary>Empty picks a color by the series' place in the chart.</summary>
        Public Property Color As Color
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property IsValueShownAsLabel As Boolean
        Public ReadOnly Property Points As DataPointCollection

        Public Property Enabled As Boolean
            Get
                Return isEnabled
            End Get
            Set(value As Boolean)
                isEnabled = value
                Changed()
            End Set
        End Property

        ''' <summary>Custom properties such as "PointWidth"; an unset one reads as "".</summary>
        Default Public Property Item(name As String) As String
            Get
                Dim value As String = Nothing
                Return If(customProperties.TryGetValue(name, value), value, "")
            End Get
            Set(value As String)
                customProperties(name) = value
                Changed()
            End Set
        End Property

        ''' <summary>Column width as a share of the space between points: "PointWidth", else 0.8.</summary>
        Friend ReadOnly Property PointWidth As Double
            Get
                Dim width As Double
                If Double.TryParse(Item("PointWidth"), NumberStyles.Float, CultureInfo.InvariantCulture, width) AndAlso width > 0 Then Return width
                Return 0.8
            End Get
        End Property
    End Class

    Public NotInheritable Class DataPointCollection
        Private ReadOnly owner As Series
        Friend ReadOnly Items As New List(Of DataPoint)

        Friend Sub New(owner As Series)
            Me.owner = owner
        End Sub

        ''' <summary>Adds a point and returns its index. X may be a number, a DateTime or a string;
        ''' Y is converted to Double (a string by the current culture), Nothing or DBNull make an empty point.</summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Dim y = If(yValue Is Nothing OrElse TypeOf yValue Is DBNull, Double.NaN, Convert.ToDouble(yValue, CultureInfo.CurrentCulture))
            Items.Add(New DataPoint(xValue, y))
            owner.Changed()
            Return Items.Count - 1
        End Function

        Public Sub Clear()
            Items.Clear()
            owner.Changed()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    Friend NotInheritable Class DataPoint
        Friend ReadOnly X As Object
        Friend ReadOnly Y As Double

        Friend Sub New(x As Object, y As Double)
            Me.X = x
            Me.Y = y
        End Sub
    End Class

End Namespace
