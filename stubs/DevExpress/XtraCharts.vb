' Stand-in for DevExpress.XtraCharts and XRChart (not the real product): chart settings are kept as
' set; ReportPrinter.vb prints each series' points from its data members.
Imports DevExpress.XtraCharts

Namespace DevExpress.XtraCharts

    Public Enum ScaleType
        Qualitative
        DateTime
    End Enum

    Public Enum RangeBarLabelKind
        Auto
    End Enum

    Public Enum RangeBarLabelPosition
        Outside
        Bottom
    End Enum

    Public Enum NumericFormat
        General
        Percent
    End Enum

    Public Enum PaletteScaleMode
        Repetitive
    End Enum

    Public Class CustomDrawSeriesPointEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub CustomDrawSeriesPointEventHandler(ByVal sender As Object, ByVal e As CustomDrawSeriesPointEventArgs)

    ''' <summary>Base of the chart parts that the designer code begins and ends initializing.</summary>
    Public Class ChartElement
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NumericOptions
        Public Property Format As NumericFormat
        Public Property Precision As Integer
    End Class

    Public Class AxisLabel
        Public Property Staggered As Boolean
        Public ReadOnly Property NumericOptions As New NumericOptions
    End Class

    Public Class Tickmarks
        Public Property MinorVisible As Boolean
    End Class

    Public Class VisualRange
        Public Property Auto As Boolean
        Public Property AutoSideMargins As Boolean
        Public Property MaxValueSerializable As String
        Public Property MinValueSerializable As String
    End Class

    Public Class Axis
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property Tickmarks As New Tickmarks
        Public ReadOnly Property VisualRange As New VisualRange
        Public Property VisibleInPanesSerializable As String
    End Class

    Public Class Diagram
        Inherits ChartElement
    End Class

    Public Class XYDiagram
        Inherits Diagram

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class GanttDiagram
        Inherits XYDiagram
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
    End Class

    Public Class SideBySideGanttSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class FullStackedBarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class PointOptions
        Public ReadOnly Property ValueNumericOptions As New NumericOptions
    End Class

    Public Class RangeBarPointOptions
        Inherits PointOptions
    End Class

    Public Class FullStackedBarPointOptions
        Inherits PointOptions
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
    End Class

    Public Class RangeBarSeriesLabel
        Inherits SeriesLabelBase

        Public Property Kind As RangeBarLabelKind
        Public Property Position As RangeBarLabelPosition
    End Class

    Public Class FullStackedBarSeriesLabel
        Inherits SeriesLabelBase

        Public Property PointOptions As PointOptions
    End Class

    Public Class Series
        Inherits ChartElement

        Public Property Name As String
        Public Property View As SeriesViewBase
        Public Property Label As SeriesLabelBase
        Public Property ValueScaleType As ScaleType
        Public Property ArgumentDataMember As String
        ''' <summary>The value columns, separated by ";".</summary>
        Public Property ValueDataMembersSerializable As String
    End Class

    Public Class SeriesTemplate
        Public Property View As SeriesViewBase
        Public Property Label As SeriesLabelBase
        Public Property LegendPointOptions As PointOptions
        Public Property SynchronizePointOptions As Boolean
    End Class

    Public Class PaletteEntry
        Public Sub New(ByVal color As Color, ByVal color2 As Color)
            Me.Color = color
            Me.Color2 = color2
        End Sub

        Public ReadOnly Property Color As Color
        Public ReadOnly Property Color2 As Color
    End Class

    Public Class Palette
        Public Sub New(ByVal name As String, ByVal scaleMode As PaletteScaleMode, ByVal entries As PaletteEntry())
            Me.Name = name
            Me.ScaleMode = scaleMode
            Me.Entries = entries
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property ScaleMode As PaletteScaleMode
        Public ReadOnly Property Entries As PaletteEntry()
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class XRChart
        Inherits XRControl
        Implements ISupportInitialize

        Public Event CustomDrawSeriesPoint As CustomDrawSeriesPointEventHandler

        Public Property Diagram As Diagram
        Public Property DataSource As Object
        Public Property PaletteName As String
        Public ReadOnly Property PaletteRepository As New Dictionary(Of String, Palette)
        Public Property SeriesSerializable As Series()
        Public ReadOnly Property SeriesTemplate As New SeriesTemplate

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub OnCustomDrawSeriesPoint(ByVal e As CustomDrawSeriesPointEventArgs)
            RaiseEvent CustomDrawSeriesPoint(Me, e)
        End Sub
    End Class

End Namespace
