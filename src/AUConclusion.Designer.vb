<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AUConclusion
    Inherits TorveTo.ReportLibrary.BaseReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Обязательна для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AUConclusion))
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelAnalysisComment = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelAnalysisCommentInput = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabelRecommendationInput = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelRecommendation = New DevExpress.XtraReports.UI.XRLabel()
        Me.DsMainReport1 = New TorveTo.ReportLibrary.dsMainReport()
        CType(Me.DsMainReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelAnalysisCommentInput, Me.XrLabelAnalysisComment})
        resources.ApplyResources(Me.Detail, "Detail")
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
        'XrLabelAnalysisComment
        '
        resources.ApplyResources(Me.XrLabelAnalysisComment, "XrLabelAnalysisComment")
        Me.XrLabelAnalysisComment.Name = "XrLabelAnalysisComment"
        Me.XrLabelAnalysisComment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelAnalysisComment.StyleName = "FieldCaption"
        '
        'XrLabelAnalysisCommentInput
        '
        resources.ApplyResources(Me.XrLabelAnalysisCommentInput, "XrLabelAnalysisCommentInput")
        Me.XrLabelAnalysisCommentInput.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabelAnalysisCommentInput.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Analyses.AnalysisResult")})
        Me.XrLabelAnalysisCommentInput.Multiline = True
        Me.XrLabelAnalysisCommentInput.Name = "XrLabelAnalysisCommentInput"
        Me.XrLabelAnalysisCommentInput.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelAnalysisCommentInput.StyleName = "DataField"
        Me.XrLabelAnalysisCommentInput.StylePriority.UseBackColor = False
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.DataSource = Me.DsMainReport1
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelRecommendationInput, Me.XrLabelRecommendation})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.Name = "Detail1"
        '
        'XrLabelRecommendationInput
        '
        resources.ApplyResources(Me.XrLabelRecommendationInput, "XrLabelRecommendationInput")
        Me.XrLabelRecommendationInput.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabelRecommendationInput.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Analyses.AnalysisRecommendation")})
        Me.XrLabelRecommendationInput.Multiline = True
        Me.XrLabelRecommendationInput.Name = "XrLabelRecommendationInput"
        Me.XrLabelRecommendationInput.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelRecommendationInput.StyleName = "DataField"
        Me.XrLabelRecommendationInput.StylePriority.UseBackColor = False
        '
        'XrLabelRecommendation
        '
        resources.ApplyResources(Me.XrLabelRecommendation, "XrLabelRecommendation")
        Me.XrLabelRecommendation.Name = "XrLabelRecommendation"
        Me.XrLabelRecommendation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelRecommendation.StyleName = "FieldCaption"
        '
        'DsMainReport1
        '
        Me.DsMainReport1.DataSetName = "dsMainReport"
        Me.DsMainReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AUConclusion
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.DetailReport})
        Me.DataMember = "Analyses"
        Me.DataSource = Me.DsMainReport1
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.DetailReport, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DsMainReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelAnalysisComment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelAnalysisCommentInput As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabelRecommendation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelRecommendationInput As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DsMainReport1 As TorveTo.ReportLibrary.dsMainReport
End Class
