Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AUDeficiencyInformation
    Inherits BaseReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AUDeficiencyInformation))
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReportDeficiencies = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTableRiskHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrRHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTableDeficiencyHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrDHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport3 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail5 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelAnalysisCommentInput = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DsAnalysisAnswers1 = New dsAnalysisAnswers()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnalysisAnswers1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.KeepTogether = True
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RiskValue", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        '
        'XrBaseLine1
        '
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        '
        'XrBaseLineTopLine
        '
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        '
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "Title"
        '
        'DetailReportDeficiencies
        '
        Me.DetailReportDeficiencies.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReport})
        Me.DetailReportDeficiencies.DataMember = "Deficiencies.Deficiencies_Categories.Categories_SubArea"
        Me.DetailReportDeficiencies.DataSource = Me.DsAnalysisAnswers1
        Me.DetailReportDeficiencies.Level = 0
        Me.DetailReportDeficiencies.Name = "DetailReportDeficiencies"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableRiskHeader})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.KeepTogether = True
        Me.Detail1.MultiColumn.ColumnCount = 2
        Me.Detail1.Name = "Detail1"
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ScenarioDeficiencies.DeficiencyDescription", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTableRiskHeader
        '
        resources.ApplyResources(Me.XrTableRiskHeader, "XrTableRiskHeader")
        Me.XrTableRiskHeader.KeepTogether = True
        Me.XrTableRiskHeader.Name = "XrTableRiskHeader"
        Me.XrTableRiskHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTableRiskHeader.StyleName = "ClassText"
        Me.XrTableRiskHeader.StylePriority.UseFont = False
        Me.XrTableRiskHeader.StylePriority.UseForeColor = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrRHTableCell2})
        Me.XrTableRow3.Name = "XrTableRow3"
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        '
        'XrRHTableCell2
        '
        Me.XrRHTableCell2.CanShrink = True
        Me.XrRHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreaName")})
        Me.XrRHTableCell2.Multiline = True
        Me.XrRHTableCell2.Name = "XrRHTableCell2"
        Me.XrRHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        resources.ApplyResources(Me.XrRHTableCell2, "XrRHTableCell2")
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.DetailReport1})
        Me.DetailReport.DataMember = "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters"
        Me.DetailReport.DataSource = Me.DsAnalysisAnswers1
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableDeficiencyHeader})
        resources.ApplyResources(Me.Detail2, "Detail2")
        Me.Detail2.KeepTogether = True
        Me.Detail2.Name = "Detail2"
        '
        'XrTableDeficiencyHeader
        '
        resources.ApplyResources(Me.XrTableDeficiencyHeader, "XrTableDeficiencyHeader")
        Me.XrTableDeficiencyHeader.Name = "XrTableDeficiencyHeader"
        Me.XrTableDeficiencyHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTableDeficiencyHeader.StyleName = "TableHeader"
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrDHTableCell2})
        Me.XrTableRow4.Name = "XrTableRow4"
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        '
        'XrDHTableCell2
        '
        Me.XrDHTableCell2.CanShrink = True
        Me.XrDHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.ChapterName")})
        Me.XrDHTableCell2.Multiline = True
        Me.XrDHTableCell2.Name = "XrDHTableCell2"
        Me.XrDHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        resources.ApplyResources(Me.XrDHTableCell2, "XrDHTableCell2")
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.DetailReport2})
        Me.DetailReport1.DataMember = "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections"
        Me.DetailReport1.DataSource = Me.DsAnalysisAnswers1
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        resources.ApplyResources(Me.Detail3, "Detail3")
        Me.Detail3.KeepTogether = True
        Me.Detail3.Name = "Detail3"
        '
        'XrTable1
        '
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.StyleName = "OddRow"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanShrink = True
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.SectionName")})
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell2.StyleName = "OddHeader"
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4, Me.DetailReport3})
        Me.DetailReport2.DataMember = "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.Sections_InspectionPoints"
        Me.DetailReport2.DataSource = Me.DsAnalysisAnswers1
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        resources.ApplyResources(Me.Detail4, "Detail4")
        Me.Detail4.KeepTogether = True
        Me.Detail4.Name = "Detail4"
        '
        'XrTable2
        '
        resources.ApplyResources(Me.XrTable2, "XrTable2")
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.StyleName = "OddInfo"
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanShrink = True
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.Sections_InspectionPoints.InspectionPointName")})
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell4.StylePriority.UseFont = False
        '
        'DetailReport3
        '
        Me.DetailReport3.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5})
        Me.DetailReport3.DataMember = "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.Sections_InspectionPoints.InspectionPoints_AnalysisAnswers"
        Me.DetailReport3.DataSource = Me.DsAnalysisAnswers1
        Me.DetailReport3.Level = 0
        Me.DetailReport3.Name = "DetailReport3"
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabelAnalysisCommentInput, Me.XrLabel4, Me.XrLabel2})
        resources.ApplyResources(Me.Detail5, "Detail5")
        Me.Detail5.KeepTogether = True
        Me.Detail5.Name = "Detail5"
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.StyleName = "DataField"
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        '
        'XrLabelAnalysisCommentInput
        '
        resources.ApplyResources(Me.XrLabelAnalysisCommentInput, "XrLabelAnalysisCommentInput")
        Me.XrLabelAnalysisCommentInput.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabelAnalysisCommentInput.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.Sections_InspectionPoints.InspectionPoints_AnalysisAnswers.AnalysisAnswerReplyComment")})
        Me.XrLabelAnalysisCommentInput.Multiline = True
        Me.XrLabelAnalysisCommentInput.Name = "XrLabelAnalysisCommentInput"
        Me.XrLabelAnalysisCommentInput.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelAnalysisCommentInput.StyleName = "DataField"
        Me.XrLabelAnalysisCommentInput.StylePriority.UseBackColor = False
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "DataField"
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.Deficiencies_Categories.Categories_SubArea.SubAreas_Chapters.Chapters_Sections.Sections_InspectionPoints.InspectionPoints_AnalysisAnswers.AnalysisAnswerDeficiencyComment")})
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.StyleName = "DataField"
        Me.XrLabel2.StylePriority.UseBackColor = False
        '
        'DsAnalysisAnswers1
        '
        Me.DsAnalysisAnswers1.DataSetName = "dsAnalysisAnswers"
        Me.DsAnalysisAnswers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrTable4
        '
        resources.ApplyResources(Me.XrTable4, "XrTable4")
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.StyleName = "ClassText"
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow6.Name = "XrTableRow6"
        resources.ApplyResources(Me.XrTableRow6, "XrTableRow6")
        '
        'XrTableCell3
        '
        Me.XrTableCell3.CanShrink = True
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Deficiencies.AnalysisAnswerDeficiency")})
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        '
        'AUDeficiencyInformation
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.DetailReportDeficiencies})
        Me.DataMember = "Deficiencies"
        Me.DataSource = Me.DsAnalysisAnswers1
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 0
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.DetailReportDeficiencies, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnalysisAnswers1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReportDeficiencies As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTableRiskHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrRHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableDeficiencyHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrDHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DsAnalysisAnswers1 As dsAnalysisAnswers
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelAnalysisCommentInput As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail4 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport3 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
End Class
