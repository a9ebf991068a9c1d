''' <summary>
''' Lays out a report, built on the shared base report, that prints a title once in its header, a
''' measure name in each Detail row, and a nested detail band listing deficiencies beside their
''' level text. InitializeComponent, run by the constructor, adds the measure label to the inherited
''' Detail band, stops several inherited controls from using parent borders or font, and adds the
''' header and nested bands to the report.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AUDuplicateMeasure
    Inherits TorveTo.ReportLibrary.BaseReport

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing until the designer adds a non-visual component.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de informes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de informes requiere el siguiente procedimiento
    'Puede modificarse mediante el Diseñador de informes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AUDuplicateMeasure))
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.DetailDeficiencies = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabelDeficiencyLevelText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelDeficiency = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelMeasure = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelMeasure})
        Me.Detail.Height = 33
        '
        'BottomMargin
        '
        Me.BottomMargin.ParentStyleUsing.UseBorders = False
        '
        'TopMargin
        '
        Me.TopMargin.ParentStyleUsing.UseBorders = False
        '
        'XRBaseLogoLabel
        '
        Me.XRBaseLogoLabel.ParentStyleUsing.UseFont = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.ParentStyleUsing.UseBorders = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.ReportHeader.Height = 40
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "Title"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.DetailDeficiencies})
        Me.DetailReport.Name = "DetailReport"
        '
        'DetailDeficiencies
        '
        Me.DetailDeficiencies.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelDeficiencyLevelText, Me.XrLabelDeficiency})
        Me.DetailDeficiencies.Height = 25
        Me.DetailDeficiencies.Name = "DetailDeficiencies"
        '
        'XrLabelDeficiencyLevelText
        '
        Me.XrLabelDeficiencyLevelText.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelDeficiencyLevelText.EvenStyleName = "EvenRow"
        resources.ApplyResources(Me.XrLabelDeficiencyLevelText, "XrLabelDeficiencyLevelText")
        Me.XrLabelDeficiencyLevelText.Name = "XrLabelDeficiencyLevelText"
        Me.XrLabelDeficiencyLevelText.OddStyleName = "OddRow"
        Me.XrLabelDeficiencyLevelText.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabelDeficiencyLevelText.ParentStyleUsing.UseBackColor = False
        Me.XrLabelDeficiencyLevelText.ParentStyleUsing.UseBorders = False
        Me.XrLabelDeficiencyLevelText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabelDeficiency
        '
        Me.XrLabelDeficiency.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelDeficiency.EvenStyleName = "EvenRow"
        resources.ApplyResources(Me.XrLabelDeficiency, "XrLabelDeficiency")
        Me.XrLabelDeficiency.Name = "XrLabelDeficiency"
        Me.XrLabelDeficiency.OddStyleName = "OddRow"
        Me.XrLabelDeficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabelDeficiency.ParentStyleUsing.UseBackColor = False
        Me.XrLabelDeficiency.ParentStyleUsing.UseBorders = False
        Me.XrLabelDeficiency.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelMeasure
        '
        resources.ApplyResources(Me.XrLabelMeasure, "XrLabelMeasure")
        Me.XrLabelMeasure.Name = "XrLabelMeasure"
        Me.XrLabelMeasure.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabelMeasure.ParentStyleUsing.UseBackColor = False
        Me.XrLabelMeasure.ParentStyleUsing.UseBorders = False
        Me.XrLabelMeasure.ParentStyleUsing.UseFont = False
        Me.XrLabelMeasure.StyleName = "TableHeader"
        Me.XrLabelMeasure.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'AUDuplicateMeasure
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.DetailReport})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Holds only the DetailDeficiencies band, so its rows print beneath each measure label of the
    ''' Detail band.
    ''' </summary>
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    ''' <summary>
    ''' In the nested detail rows, the deficiency label draws the left and bottom borders and the
    ''' level label draws the right and bottom, framing each row. Both alternate EvenRow and OddRow
    ''' styles.
    ''' </summary>
    Friend WithEvents DetailDeficiencies As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabelDeficiency As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Uses the TableHeader style and ignores the parent's font, back colour and borders, so it
    ''' reads as a heading over its group of deficiency rows.
    ''' </summary>
    Friend WithEvents XrLabelMeasure As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDeficiencyLevelText As DevExpress.XtraReports.UI.XRLabel
End Class
