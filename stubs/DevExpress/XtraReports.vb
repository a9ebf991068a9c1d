' Stand-in for DevExpress.XtraReports.UI (not the real product): controls, bands, styles and bindings
' keep what is set; XtraReport.ExportToHtml (ReportPrinter.vb) prints them.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
    End Enum

    Public Enum PageBreak
        None
        BeforeBand
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    ''' <summary>Serves both StylePriority and the older ParentStyleUsing.</summary>
    Public Class StyleUsage
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseBorders As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UsePadding As Boolean
        Public Property UseTextAlignment As Boolean
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)

        Public Sub SetChildIndex(ByVal control As XRControl, ByVal index As Integer)
            If Remove(control) Then Insert(index, control)
        End Sub
    End Class

    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, Nothing)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class GroupField
        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub

        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
    End Class

    Public Class XRControlStyle
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class XRControl
        Inherits Component

        Public Event BeforePrint As PrintEventHandler

        Public Property Name As String
        Public Property Text As String
        Public Property Tag As Object
        Public Property ForeColor As Color
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property TextAlignment As TextAlignment
        Public Property StyleName As String
        Public Property EvenStyleName As String
        Public Property OddStyleName As String
        Public Property KeepTogether As Boolean
        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property Height As Integer
        Public ReadOnly Property StylePriority As New StyleUsage
        Public ReadOnly Property ParentStyleUsing As New StyleUsage
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public ReadOnly Property Controls As New XRControlCollection

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRPageInfo
        Inherits XRLabel

        Public Property PageInfo As PageInfo
    End Class

    Public Class XRLine
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Band
        Inherits XRControl

        Public Property PageBreak As PageBreak
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer
    End Class

    Public Class DetailBand
        Inherits Band

        Public ReadOnly Property SortFields As New List(Of GroupField)
        Public ReadOnly Property MultiColumn As New MultiColumn
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band

        Public Property Level As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class XtraReportBase
        Inherits Band

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase

        Public Property Level As Integer
    End Class

    Public Class ReportPrintOptions
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize

        Public Property Landscape As Boolean
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Prints the report once over its data and writes the result as a plain HTML page.</summary>
        Public Sub ExportToHtml(ByVal path As String)
            File.WriteAllText(path, New ReportPrinter(Me).Print())
        End Sub
    End Class

End Namespace
