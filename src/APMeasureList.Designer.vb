<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APMeasureList
    Inherits TorveTo.ReportLibrary.BaseReport

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APMeasureList))
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.xrTableIPName = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrCellIpName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTableDeficiency = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrCellDeficiency = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrLblDeficiencyComment = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrTableMeasure = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrCellMeasure = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrCellMeasureValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.xrTableMeasureList = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrCellMeasureList = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrCellMeasureValueList = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport3 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DsAPFull1 = New TorveTo.ReportLibrary.dsAPFull()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        CType(Me.xrTableIPName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTableDeficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTableMeasure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrTableMeasureList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTableDeficiency})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.KeepTogether = True
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "Title"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        '
        'xrTableIPName
        '
        resources.ApplyResources(Me.xrTableIPName, "xrTableIPName")
        Me.xrTableIPName.Name = "xrTableIPName"
        Me.xrTableIPName.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.xrTableIPName.StyleName = "TableHeader"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCellIpName})
        Me.XrTableRow1.Name = "XrTableRow1"
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        '
        'xrCellIpName
        '
        Me.xrCellIpName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DeficiencyValueList.relDeficiencyIndexAnswer.InspectionPointName")})
        Me.xrCellIpName.Name = "xrCellIpName"
        resources.ApplyResources(Me.xrCellIpName, "xrCellIpName")
        '
        'xrTableDeficiency
        '
        resources.ApplyResources(Me.xrTableDeficiency, "xrTableDeficiency")
        Me.xrTableDeficiency.Name = "xrTableDeficiency"
        Me.xrTableDeficiency.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.xrTableDeficiency.StyleName = "ClassText"
        Me.xrTableDeficiency.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCellDeficiency})
        Me.XrTableRow2.Name = "XrTableRow2"
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        '
        'xrCellDeficiency
        '
        Me.xrCellDeficiency.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DeficiencyValueList.DeficiencyText")})
        Me.xrCellDeficiency.Name = "xrCellDeficiency"
        resources.ApplyResources(Me.xrCellDeficiency, "xrCellDeficiency")
        '
        'xrLblDeficiencyComment
        '
        resources.ApplyResources(Me.xrLblDeficiencyComment, "xrLblDeficiencyComment")
        Me.xrLblDeficiencyComment.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLblDeficiencyComment.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DeficiencyValueList.relDeficiencyIndexAnswer.AnalysisAnswerDeficiencyComment")})
        Me.xrLblDeficiencyComment.Multiline = True
        Me.xrLblDeficiencyComment.Name = "xrLblDeficiencyComment"
        Me.xrLblDeficiencyComment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrLblDeficiencyComment.StyleName = "DataField"
        Me.xrLblDeficiencyComment.StylePriority.UseBackColor = False
        '
        'xrTableMeasure
        '
        resources.ApplyResources(Me.xrTableMeasure, "xrTableMeasure")
        Me.xrTableMeasure.Name = "xrTableMeasure"
        Me.xrTableMeasure.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.xrTableMeasure.StyleName = "HeaderMeasure"
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCellMeasure, Me.xrCellMeasureValue})
        Me.XrTableRow3.Name = "XrTableRow3"
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        '
        'xrCellMeasure
        '
        Me.xrCellMeasure.Name = "xrCellMeasure"
        resources.ApplyResources(Me.xrCellMeasure, "xrCellMeasure")
        '
        'xrCellMeasureValue
        '
        Me.xrCellMeasureValue.Name = "xrCellMeasureValue"
        resources.ApplyResources(Me.xrCellMeasureValue, "xrCellMeasureValue")
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReport2})
        Me.DetailReport.DataMember = "DeficiencyValueList.relDeficiencyIndexAnswer"
        Me.DetailReport.DataSource = Me.DsAPFull1
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTableMeasure, Me.xrLblDeficiencyComment, Me.xrTableIPName})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.DetailReport3})
        Me.DetailReport2.DataMember = "DeficiencyValueList.relDeficiencyIndexAnswer.relDeficiencyMeasure"
        Me.DetailReport2.DataSource = Me.DsAPFull1
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTableMeasureList})
        resources.ApplyResources(Me.Detail3, "Detail3")
        Me.Detail3.KeepTogether = True
        Me.Detail3.Name = "Detail3"
        '
        'xrTableMeasureList
        '
        Me.xrTableMeasureList.EvenStyleName = "EvenRow"
        resources.ApplyResources(Me.xrTableMeasureList, "xrTableMeasureList")
        Me.xrTableMeasureList.Name = "xrTableMeasureList"
        Me.xrTableMeasureList.OddStyleName = "OddRow"
        Me.xrTableMeasureList.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.xrTableMeasureList.StyleName = "TableData"
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrCellMeasureList, Me.xrCellMeasureValueList})
        Me.XrTableRow4.Name = "XrTableRow4"
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        '
        'xrCellMeasureList
        '
        Me.xrCellMeasureList.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DeficiencyValueList.relDeficiencyIndexAnswer.relDeficiencyMeasure.AAMeasureDescripti" & _
                        "on")})
        Me.xrCellMeasureList.Name = "xrCellMeasureList"
        resources.ApplyResources(Me.xrCellMeasureList, "xrCellMeasureList")
        '
        'xrCellMeasureValueList
        '
        Me.xrCellMeasureValueList.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DeficiencyValueList.relDeficiencyIndexAnswer.relDeficiencyMeasure.AAMeasureValue")})
        Me.xrCellMeasureValueList.Name = "xrCellMeasureValueList"
        resources.ApplyResources(Me.xrCellMeasureValueList, "xrCellMeasureValueList")
        '
        'DetailReport3
        '
        Me.DetailReport3.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4})
        Me.DetailReport3.DataMember = "DeficiencyValueList.relDeficiencyIndexAnswer.relDeficiencyMeasure"
        Me.DetailReport3.DataSource = Me.DsAPFull1
        Me.DetailReport3.Level = 0
        Me.DetailReport3.Name = "DetailReport3"
        '
        'Detail4
        '
        resources.ApplyResources(Me.Detail4, "Detail4")
        Me.Detail4.KeepTogether = True
        Me.Detail4.Name = "Detail4"
        '
        'DsAPFull1
        '
        Me.DsAPFull1.DataSetName = "dsAPFull"
        Me.DsAPFull1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'APMeasureList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.DetailReport, Me.GroupHeader1})
        resources.ApplyResources(Me, "$this")
        Me.DataMember = "DeficiencyValueList"
        Me.DataSource = Me.DsAPFull1
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.DetailReport, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.xrTableIPName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTableDeficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTableMeasure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrTableMeasureList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents xrTableIPName As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCellIpName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrLblDeficiencyComment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrTableDeficiency As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCellDeficiency As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrTableMeasure As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCellMeasure As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCellMeasureValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents xrTableMeasureList As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrCellMeasureList As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrCellMeasureValueList As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents DsAPFull1 As TorveTo.ReportLibrary.dsAPFull
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport3 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail4 As DevExpress.XtraReports.UI.DetailBand
End Class
