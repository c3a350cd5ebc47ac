' Stand-in for the reporting library's DevExpress.XtraCharts namespace, which can't be had here.
' Only the types and members that the report library calls: chart settings are stored values, and
' the series, points, palettes and drawing events are real (XRChart prints them).
Imports System.ComponentModel

Namespace DevExpress.XtraCharts

    Public Enum ScaleType
        Qualitative
        Numerical
        DateTime
    End Enum

    Public Enum SeriesPointKey
        Argument
        Value_1
    End Enum

    Public Enum RangeBarLabelKind
        AllValues
        NextSeriesMinValue
    End Enum

    Public Enum RangeBarLabelPosition
        Inside
        Outside
    End Enum

    Public Enum PointView
        Values
        ArgumentAndValues
    End Enum

    Public Enum PaletteScaleMode
        Repeat
    End Enum

    ''' <summary>Chart parts that the designer code initializes in a BeginInit/EndInit pair.</summary>
    Public MustInherit Class ChartElement
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Diagram
        Inherits ChartElement
    End Class

    Public Class SimpleDiagram3D
        Inherits Diagram
        Public Property RotationMatrixSerializable As String
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
    End Class

    Public Class GanttDiagram
        Inherits XYDiagram
    End Class

    Public Class Axis
        Public ReadOnly Property GridLines As New GridLines()
        Public Property MinorCount As Integer
        Public ReadOnly Property NumericScaleOptions As New NumericScaleOptions()
        Public ReadOnly Property Tickmarks As New Tickmarks()
        Public ReadOnly Property Title As New AxisTitle()
        Public Property VisibleInPanesSerializable As String
        Public ReadOnly Property VisualRange As New AxisRange()
        Public ReadOnly Property WholeRange As New AxisRange()
    End Class

    Public Class GridLines
        Public Property Color As Color
        Public Property MinorColor As Color
        Public Property MinorVisible As Boolean
        Public Property Visible As Boolean
    End Class

    Public Class NumericScaleOptions
        Public Property AutoGrid As Boolean = True
    End Class

    Public Class Tickmarks
        Public Property Visible As Boolean = True
    End Class

    Public Class AxisTitle
        Public Property Text As String
        Public Property Visible As Boolean
    End Class

    Public Class AxisRange
        Public Property Auto As Boolean = True
        Public Property AutoSideMargins As Boolean = True
        Public Property MaxValueSerializable As String
        Public Property MinValueSerializable As String
        Public Property SideMarginsValue As Double
    End Class

    Public Class ChartTitle
        Inherits ChartElement
    End Class

    Public Class Legend
        Public Property Visible As Boolean = True
        Public ReadOnly Property Shadow As New Shadow()
    End Class

    Public Class Shadow
        Public Property Visible As Boolean
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
    End Class

    Public Class PieSeriesView
        Inherits SeriesViewBase
        Public Property RuntimeExploding As Boolean
    End Class

    Public Class Pie3DSeriesView
        Inherits PieSeriesView
    End Class

    Public Class PointSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SideBySideGanttSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property PointOptions As PointOptions
    End Class

    Public Class PieSeriesLabel
        Inherits SeriesLabelBase
        Public Property LineVisible As Boolean
    End Class

    Public Class Pie3DSeriesLabel
        Inherits PieSeriesLabel
    End Class

    Public Class RangeBarSeriesLabel
        Inherits SeriesLabelBase
        Public Property Kind As RangeBarLabelKind
        Public Property Position As RangeBarLabelPosition
    End Class

    Public Class PointOptions
        Public Property PointView As PointView
    End Class

    Public Class PiePointOptions
        Inherits PointOptions
        Public ReadOnly Property PercentOptions As New PercentOptions()
    End Class

    Public Class PercentOptions
        Public Property ValueAsPercent As Boolean = True
    End Class

    Public Class RangeBarPointOptions
        Inherits PointOptions
    End Class

    Public Class Series
        Inherits ChartElement

        Public Property Name As String
        ''' <summary>"Table.Column" of the argument; empty for a series whose points code adds.</summary>
        Public Property ArgumentDataMember As String
        ''' <summary>"Table.Column" of each value, separated by ";".</summary>
        Public Property ValueDataMembersSerializable As String
        Public Property ArgumentScaleType As ScaleType
        Public Property ValueScaleType As ScaleType
        Public Property SeriesPointsSortingKey As SeriesPointKey
        Public Property Label As SeriesLabelBase
        Public Property View As SeriesViewBase
        Public Property LegendPointOptions As PointOptions
        Public Property SynchronizePointOptions As Boolean = True
        Public ReadOnly Property Points As New List(Of SeriesPoint)
    End Class

    Public Class SeriesPoint
        Public Sub New(argument As Object, ParamArray values() As Object)
            Me.Argument = argument
            Me.Values = values
        End Sub

        Public ReadOnly Property Argument As Object
        Public ReadOnly Property Values As Object()
        Public Property Tag As Object
    End Class

    Public Class PaletteEntry
        Public Sub New(color As Color, color2 As Color)
            Me.Color = color
        End Sub

        Public ReadOnly Property Color As Color
    End Class

    Public Class Palette
        Inherits List(Of PaletteEntry)

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Sub New(name As String, scaleMode As PaletteScaleMode, entries As PaletteEntry())
            Me.New(name)
            AddRange(entries)
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Public Class PaletteRepository
        Inherits Dictionary(Of String, Palette)

        Public Sub RegisterPalette(palette As Palette)
            Me(palette.Name) = palette
        End Sub
    End Class

    Public Class CustomDrawSeriesEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawSeriesPointEventArgs
        Inherits EventArgs

        Public Sub New(point As SeriesPoint, labelText As String)
            SeriesPoint = point
            Me.LabelText = labelText
        End Sub

        Public ReadOnly Property SeriesPoint As SeriesPoint
        Public Property LabelText As String
    End Class

    Public Delegate Sub CustomDrawSeriesEventHandler(sender As Object, e As CustomDrawSeriesEventArgs)
    Public Delegate Sub CustomDrawSeriesPointEventHandler(sender As Object, e As CustomDrawSeriesPointEventArgs)

End Namespace
