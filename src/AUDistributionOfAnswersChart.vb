''' <summary>
''' Lays out a landscape report, built on the shared base report, whose header holds a title and a
''' full-stacked bar chart bound to a dsAnalysisAnswerDiagram dataset. InitializeComponent, run by
''' the constructor, gives three series whole-percent labels, applies localized resources to
''' inherited bands and controls, and sets a three-colour palette that repeats for any further
''' series.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AUDistributionOfAnswersChart
    Inherits TorveTo.ReportLibrary.BaseReport

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AUDistributionOfAnswersChart))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim FullStackedBarSeriesLabel1 As DevExpress.XtraCharts.FullStackedBarSeriesLabel = New DevExpress.XtraCharts.FullStackedBarSeriesLabel()
        Dim FullStackedBarPointOptions1 As DevExpress.XtraCharts.FullStackedBarPointOptions = New DevExpress.XtraCharts.FullStackedBarPointOptions()
        Dim FullStackedBarSeriesView1 As DevExpress.XtraCharts.FullStackedBarSeriesView = New DevExpress.XtraCharts.FullStackedBarSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim FullStackedBarSeriesLabel2 As DevExpress.XtraCharts.FullStackedBarSeriesLabel = New DevExpress.XtraCharts.FullStackedBarSeriesLabel()
        Dim FullStackedBarPointOptions2 As DevExpress.XtraCharts.FullStackedBarPointOptions = New DevExpress.XtraCharts.FullStackedBarPointOptions()
        Dim FullStackedBarSeriesView2 As DevExpress.XtraCharts.FullStackedBarSeriesView = New DevExpress.XtraCharts.FullStackedBarSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim FullStackedBarSeriesLabel3 As DevExpress.XtraCharts.FullStackedBarSeriesLabel = New DevExpress.XtraCharts.FullStackedBarSeriesLabel()
        Dim FullStackedBarPointOptions3 As DevExpress.XtraCharts.FullStackedBarPointOptions = New DevExpress.XtraCharts.FullStackedBarPointOptions()
        Dim FullStackedBarSeriesView3 As DevExpress.XtraCharts.FullStackedBarSeriesView = New DevExpress.XtraCharts.FullStackedBarSeriesView()
        Dim FullStackedBarSeriesLabel4 As DevExpress.XtraCharts.FullStackedBarSeriesLabel = New DevExpress.XtraCharts.FullStackedBarSeriesLabel()
        Dim FullStackedBarSeriesView4 As DevExpress.XtraCharts.FullStackedBarSeriesView = New DevExpress.XtraCharts.FullStackedBarSeriesView()
        Me.lblChartHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.chartAllAnswers = New DevExpress.XtraReports.UI.XRChart()
        Me.DsAnalysisDistributionOfAnswersChart1 = New TorveTo.ReportLibrary.dsAnalysisAnswerDiagram()
        CType(Me.chartAllAnswers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnalysisDistributionOfAnswersChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'XrBaseLine1
        '
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        '
        'TopMargin
        '
        resources.ApplyResources(Me.TopMargin, "TopMargin")
        '
        'XrBaseLineTopLine
        '
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        '
        'XRBaseLogoLabel
        '
        resources.ApplyResources(Me.XRBaseLogoLabel, "XRBaseLogoLabel")
        '
        'XRPicBaseLogo
        '
        resources.ApplyResources(Me.XRPicBaseLogo, "XRPicBaseLogo")
        '
        'lblChartHeader
        '
        resources.ApplyResources(Me.lblChartHeader, "lblChartHeader")
        Me.lblChartHeader.Name = "lblChartHeader"
        Me.lblChartHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChartHeader.StyleName = "Title"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.chartAllAnswers, Me.lblChartHeader})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'chartAllAnswers
        '
        resources.ApplyResources(Me.chartAllAnswers, "chartAllAnswers")
        Me.chartAllAnswers.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.chartAllAnswers.DataSource = Me.DsAnalysisDistributionOfAnswersChart1
        XyDiagram1.AxisX.Label.Staggered = True
        XyDiagram1.AxisX.VisualRange.AutoSideMargins = True
        XyDiagram1.AxisX.Tickmarks.MinorVisible = False
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Label.NumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        XyDiagram1.AxisY.Label.NumericOptions.Precision = 0
        XyDiagram1.AxisY.VisualRange.Auto = False
        XyDiagram1.AxisY.VisualRange.MaxValueSerializable = "1"
        XyDiagram1.AxisY.VisualRange.MinValueSerializable = "0"
        XyDiagram1.AxisY.VisualRange.AutoSideMargins = True
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.chartAllAnswers.Diagram = XyDiagram1
        Me.chartAllAnswers.Name = "chartAllAnswers"
        Me.chartAllAnswers.PaletteName = "paletteAllAnswers"
        Me.chartAllAnswers.PaletteRepository.Add("paletteAllAnswers", New DevExpress.XtraCharts.Palette("paletteAllAnswers", DevExpress.XtraCharts.PaletteScaleMode.Repetitive, New DevExpress.XtraCharts.PaletteEntry() {New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(38, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(38, Byte), Integer))), New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))), New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer)))}))
        FullStackedBarPointOptions1.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        FullStackedBarPointOptions1.ValueNumericOptions.Precision = 0
        FullStackedBarSeriesLabel1.PointOptions = FullStackedBarPointOptions1
        Series1.Label = FullStackedBarSeriesLabel1
        resources.ApplyResources(Series1, "Series1")
        Series1.View = FullStackedBarSeriesView1
        FullStackedBarPointOptions2.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        FullStackedBarPointOptions2.ValueNumericOptions.Precision = 0
        FullStackedBarSeriesLabel2.PointOptions = FullStackedBarPointOptions2
        Series2.Label = FullStackedBarSeriesLabel2
        resources.ApplyResources(Series2, "Series2")
        Series2.View = FullStackedBarSeriesView2
        FullStackedBarPointOptions3.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Percent
        FullStackedBarPointOptions3.ValueNumericOptions.Precision = 0
        FullStackedBarSeriesLabel3.PointOptions = FullStackedBarPointOptions3
        Series3.Label = FullStackedBarSeriesLabel3
        resources.ApplyResources(Series3, "Series3")
        Series3.View = FullStackedBarSeriesView3
        Me.chartAllAnswers.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3}
        Me.chartAllAnswers.SeriesTemplate.Label = FullStackedBarSeriesLabel4
        Me.chartAllAnswers.SeriesTemplate.View = FullStackedBarSeriesView4
        '
        'DsAnalysisDistributionOfAnswersChart1
        '
        Me.DsAnalysisDistributionOfAnswersChart1.DataSetName = "dsAnalysisDistributionOfAnswersChart"
        Me.DsAnalysisDistributionOfAnswersChart1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AUDistributionOfAnswersChart
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 103, 140, 67)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartAllAnswers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnalysisDistributionOfAnswersChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents lblChartHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    ''' <summary>
    ''' The Y axis is fixed from 0 to 1 in whole percentages, so every full-stacked bar fills the
    ''' height. The three series take the palette colours in order.
    ''' </summary>
    Friend WithEvents chartAllAnswers As DevExpress.XtraReports.UI.XRChart
    ''' <summary>
    ''' Dataset the chart reads from, set as its DataSource during initialization.
    ''' </summary>
    Friend WithEvents DsAnalysisDistributionOfAnswersChart1 As dsAnalysisAnswerDiagram
End Class
