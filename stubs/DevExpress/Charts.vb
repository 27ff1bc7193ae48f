' Stand-in for DevExpress: charts (DevExpress.XtraCharts). Drawing a chart is a renderer, so ChartControl is
' a plain control that keeps its series, titles and diagram and draws nothing. DevExpress is not served
' anywhere reachable.
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Enum ViewType
        Bar
        StackedBar
        Line
        StackedBar3D
        Line3D
        Pie3D
    End Enum

    Public Enum ScaleType
        Auto
        Qualitative
        Numerical
        DateTime
    End Enum

    Public Enum DateTimeMeasureUnit
        Millisecond
        Second
        Minute
        Hour
        Day
        Week
        Month
        Quarter
        Year
    End Enum

    Public Enum PieSweepDirection
        Counterclockwise
        Clockwise
    End Enum

    Public MustInherit Class ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class SeriesViewBase
        Inherits ChartElement
        Public Overridable ReadOnly Property Is3D As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class StackedBarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class LineSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class StackedBar3DSeriesView
        Inherits SeriesViewBase
        Public Overrides ReadOnly Property Is3D As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class Line3DSeriesView
        Inherits StackedBar3DSeriesView
    End Class

    Public Class Pie3DSeriesView
        Inherits StackedBar3DSeriesView
        Public Property SizeAsPercentage As Double
        Public Property SweepDirection As PieSweepDirection
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property TextPattern As String
    End Class

    Public Class StackedBar3DSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class ValueDataMemberCollection
        Inherits List(Of String)
    End Class

    Public Class SeriesBase
        Inherits ChartElement
        Public Property View As SeriesViewBase
        Public Property ArgumentDataMember As String
        Public Property ArgumentScaleType As ScaleType
        Public ReadOnly Property ValueDataMembers As New ValueDataMemberCollection()
        Public Property LabelsVisibility As DefaultBoolean
        Public Property Label As SeriesLabelBase
    End Class

    Public Class Series
        Inherits SeriesBase
        Public Sub New()
        End Sub
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            Select Case viewType
                Case ViewType.StackedBar : View = New StackedBarSeriesView()
                Case ViewType.Line : View = New LineSeriesView()
                Case ViewType.StackedBar3D : View = New StackedBar3DSeriesView()
                Case ViewType.Line3D : View = New Line3DSeriesView()
                Case ViewType.Pie3D : View = New Pie3DSeriesView()
                Case Else : View = New SideBySideBarSeriesView()
            End Select
        End Sub
        Public Property Name As String
        Public Property DataSource As Object
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Public Shadows Function Add(series As Series) As Integer
            MyBase.Add(series)
            Return Count - 1
        End Function
    End Class

    Public Class ChartTitle
        Public Property Text As String
    End Class

    Public Class ChartTitleCollection
        Inherits List(Of ChartTitle)
        Public Shadows Function Add(title As ChartTitle) As Integer
            MyBase.Add(title)
            Return Count - 1
        End Function
    End Class

    Public Class AxisTitle
        Public Property Text As String
    End Class

    Public Class DateTimeScaleOptions
        Public Property MeasureUnit As DateTimeMeasureUnit
    End Class

    Public Class Axis
        Public ReadOnly Property Title As New AxisTitle()
        Public ReadOnly Property DateTimeScaleOptions As New DateTimeScaleOptions()
        Public Property Interlaced As Boolean
    End Class

    Public MustInherit Class Diagram
        Inherits ChartElement
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
    End Class

    Public Class XYDiagram
        Inherits Diagram
    End Class

    Public Class XYDiagram3D
        Inherits Diagram
        Public Property RuntimeRotation As Boolean
        Public Property RuntimeZooming As Boolean
        Public Property ZoomPercent As Integer = 100
        Public Property PerspectiveAngle As Integer
        Public Property RotationMatrixSerializable As String
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private _diagram As Diagram

        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property Titles As New ChartTitleCollection()
        Public ReadOnly Property SeriesTemplate As New SeriesBase()
        Public ReadOnly Property OptionsPrint As New Printing.ChartOptionsPrint()

        ''' <summary>
        ''' As in a real chart, the diagram follows the first series' view: a 3D view gets a 3D diagram and a
        ''' flat one an XY diagram. With no series, the diagram set last is kept.
        ''' </summary>
        Public Property Diagram As Diagram
            Get
                If Series.Count > 0 AndAlso Series(0).View IsNot Nothing Then
                    If Series(0).View.Is3D Then
                        If Not TypeOf _diagram Is XYDiagram3D Then _diagram = New XYDiagram3D()
                    ElseIf Not TypeOf _diagram Is XYDiagram Then
                        _diagram = New XYDiagram()
                    End If
                End If
                Return _diagram
            End Get
            Set(value As Diagram)
                _diagram = value
            End Set
        End Property

        Public WriteOnly Property SeriesSerializable As Series()
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        ''' <summary>Print preview is printing, which the stand-in leaves out.</summary>
        Public Sub ShowPrintPreview()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Printing

    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
    End Enum

    Public Class ChartOptionsPrint
        Public Property SizeMode As PrintSizeMode
    End Class

End Namespace
