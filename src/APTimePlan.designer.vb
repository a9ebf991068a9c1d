<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APTimePlan
    Inherits BaseReport

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APTimePlan))
        Dim GanttDiagram2 As DevExpress.XtraCharts.GanttDiagram = New DevExpress.XtraCharts.GanttDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideGanttSeriesView2 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Dim RangeBarSeriesLabel2 As DevExpress.XtraCharts.RangeBarSeriesLabel = New DevExpress.XtraCharts.RangeBarSeriesLabel()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideGanttSeriesView3 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Dim SideBySideGanttSeriesView1 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Dim RangeBarPointOptions1 As DevExpress.XtraCharts.RangeBarPointOptions = New DevExpress.XtraCharts.RangeBarPointOptions()
        Me.DsActionPlanReport1 = New TorveTo.ReportLibrary.dsActionPlanReport()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTimeTableChart = New DevExpress.XtraReports.UI.XRChart()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTimeTableChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GanttDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RangeBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 12
        '
        'BottomMargin
        '
        Me.BottomMargin.ParentStyleUsing.UseBorders = False
        '
        'XrBaseLine1
        '
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        '
        'TopMargin
        '
        Me.TopMargin.Height = 140
        Me.TopMargin.ParentStyleUsing.UseBorders = False
        '
        'XrBaseLineTopLine
        '
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        '
        'XRBaseLogoLabel
        '
        resources.ApplyResources(Me.XRBaseLogoLabel, "XRBaseLogoLabel")
        Me.XRBaseLogoLabel.ParentStyleUsing.UseFont = False
        '
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.ParentStyleUsing.UseBorders = False
        '
        'XRPicBaseLogo
        '
        resources.ApplyResources(Me.XRPicBaseLogo, "XRPicBaseLogo")
        '
        'DsActionPlanReport1
        '
        Me.DsActionPlanReport1.DataSetName = "dsActionPlanReport"
        Me.DsActionPlanReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTimeTableChart})
        Me.GroupFooter1.Height = 567
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTimeTableChart
        '
        GanttDiagram2.AxisX.VisualRange.AutoSideMargins = True
        GanttDiagram2.AxisY.VisualRange.AutoSideMargins = True
        Me.XrTimeTableChart.Diagram = GanttDiagram2
        resources.ApplyResources(Me.XrTimeTableChart, "XrTimeTableChart")
        Me.XrTimeTableChart.Name = "XrTimeTableChart"
        Me.XrTimeTableChart.ParentStyleUsing.UseBackColor = False
        Me.XrTimeTableChart.ParentStyleUsing.UseBorderColor = False
        Me.XrTimeTableChart.ParentStyleUsing.UseBorders = False
        '
        'Series1
        '
        Series1.ArgumentDataMember = "MeasureDescription"
        Series1.Name = "Series 1"
        Series1.View = SideBySideGanttSeriesView2
        Series1.ValueDataMembersSerializable = "EstimatedProjectStart;EstimatedProjectEnd"
        Series1.ValueScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        RangeBarSeriesLabel2.Kind = DevExpress.XtraCharts.RangeBarLabelKind.Auto
        RangeBarSeriesLabel2.Position = DevExpress.XtraCharts.RangeBarLabelPosition.Bottom
        Series1.Label = RangeBarSeriesLabel2
        '
        'Series2
        '
        Series2.ArgumentDataMember = "MeasureDescription"
        Series2.Name = "Series 2"
        Series2.View = SideBySideGanttSeriesView3
        Series2.ValueDataMembersSerializable = "EstimatedProjectStart;ImplementedDate"
        Series2.ValueScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Me.XrTimeTableChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.XrTimeTableChart.SeriesTemplate.View = SideBySideGanttSeriesView1
        Me.XrTimeTableChart.SeriesTemplate.LegendPointOptions = RangeBarPointOptions1
        Me.XrTimeTableChart.SeriesTemplate.SynchronizePointOptions = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.GroupHeader1.Height = 33
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.ParentStyleUsing.UseFont = False
        Me.XrLabel4.StyleName = "Title"
        '
        'APTimePlan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupFooter1, Me.GroupHeader1})
        Me.DataMember = "ActionPlanLines"
        Me.DataSource = Me.DsActionPlanReport1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 140, 67)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GanttDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RangeBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTimeTableChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DsActionPlanReport1 As TorveTo.ReportLibrary.dsActionPlanReport
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTimeTableChart As DevExpress.XtraReports.UI.XRChart
End Class
