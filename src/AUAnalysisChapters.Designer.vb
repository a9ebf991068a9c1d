<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AUAnalysisChapters
    Inherits TorveTo.ReportLibrary.BaseReport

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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AUAnalysisChapters))
        Me.XrTableIncludedChapters = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellText = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellIncludedChapter = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelIncludedChapters = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReportSections = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellSections = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DsAnalysisAnswers1 = New dsAnalysisAnswers()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ChapterHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.SectionInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        CType(Me.XrTableIncludedChapters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAnalysisAnswers1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableIncludedChapters})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.KeepTogether = True
        '
        'BottomMargin
        '
        resources.ApplyResources(Me.BottomMargin, "BottomMargin")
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
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        '
        'XRPicBaseLogo
        '
        resources.ApplyResources(Me.XRPicBaseLogo, "XRPicBaseLogo")
        '
        'XrBasePageInfoDateTime
        '
        resources.ApplyResources(Me.XrBasePageInfoDateTime, "XrBasePageInfoDateTime")
        '
        'XrTableIncludedChapters
        '
        resources.ApplyResources(Me.XrTableIncludedChapters, "XrTableIncludedChapters")
        Me.XrTableIncludedChapters.Name = "XrTableIncludedChapters"
        Me.XrTableIncludedChapters.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellText, Me.XrTableCellIncludedChapter})
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        Me.XrTableRow1.Name = "XrTableRow1"
        '
        'XrTableCellText
        '
        resources.ApplyResources(Me.XrTableCellText, "XrTableCellText")
        Me.XrTableCellText.Name = "XrTableCellText"
        Me.XrTableCellText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellText.StyleName = "TableHeader"
        '
        'XrTableCellIncludedChapter
        '
        Me.XrTableCellIncludedChapter.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Chapters.ChapterName")})
        resources.ApplyResources(Me.XrTableCellIncludedChapter, "XrTableCellIncludedChapter")
        Me.XrTableCellIncludedChapter.Name = "XrTableCellIncludedChapter"
        Me.XrTableCellIncludedChapter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellIncludedChapter.StyleName = "TableHeader"
        '
        'XrLabelIncludedChapters
        '
        resources.ApplyResources(Me.XrLabelIncludedChapters, "XrLabelIncludedChapters")
        Me.XrLabelIncludedChapters.Name = "XrLabelIncludedChapters"
        Me.XrLabelIncludedChapters.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelIncludedChapters.StyleName = "Title"
        '
        'DetailReportSections
        '
        Me.DetailReportSections.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReportSections.DataMember = "Chapters.Chapters_Sections"
        Me.DetailReportSections.DataSource = Me.DsAnalysisAnswers1
        resources.ApplyResources(Me.DetailReportSections, "DetailReportSections")
        Me.DetailReportSections.Level = 0
        Me.DetailReportSections.Name = "DetailReportSections"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'XrTable1
        '
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellSections})
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        Me.XrTableRow2.Name = "XrTableRow2"
        '
        'XrTableCellSections
        '
        Me.XrTableCellSections.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Chapters.Chapters_Sections.SectionName")})
        resources.ApplyResources(Me.XrTableCellSections, "XrTableCellSections")
        Me.XrTableCellSections.EvenStyleName = "EvenRow"
        Me.XrTableCellSections.Name = "XrTableCellSections"
        Me.XrTableCellSections.OddStyleName = "OddRow"
        Me.XrTableCellSections.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellSections.StyleName = "TableData"
        '
        'DsAnalysisAnswers1
        '
        Me.DsAnalysisAnswers1.DataSetName = "dsAnalysisAnswers"
        Me.DsAnalysisAnswers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelIncludedChapters, Me.XrLabel1})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Categories.CategoryName")})
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "ClassText"
        '
        'ChapterHeader
        '
        Me.ChapterHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChapterHeader.Name = "ChapterHeader"
        '
        'SectionInfo
        '
        Me.SectionInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionInfo.Name = "SectionInfo"
        '
        'AUAnalysisChapters
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.DetailReportSections, Me.ReportHeader})
        Me.DataMember = "Chapters"
        Me.DataSource = Me.DsAnalysisAnswers1
        resources.ApplyResources(Me, "$this")
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.ChapterHeader, Me.SectionInfo})
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.DetailReportSections, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrTableIncludedChapters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAnalysisAnswers1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrTableIncludedChapters As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellText As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellIncludedChapter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelIncludedChapters As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReportSections As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellSections As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents DsAnalysisAnswers1 As TorveTo.ReportLibrary.dsAnalysisAnswers
    Friend WithEvents ChapterHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents SectionInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
