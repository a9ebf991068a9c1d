<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APCosts
    Inherits TorveTo.ReportLibrary.BaseReport

    'Report esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione report di Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione report di Windows Form
    'È possibile modificarla in Progettazione report.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APCosts))
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.DsActionPlanReport1 = New TorveTo.ReportLibrary.dsActionPlanReport
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCellBEY1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCellBEY2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCellBEY3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCellBEY4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCellBEY5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPicIsImplemented = New DevExpress.XtraReports.UI.XRPictureBox
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.DsAPFull1 = New TorveTo.ReportLibrary.dsAPFull
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("CostSummary", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrTable1, Me.XrLabel4})
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.StyleName = "TableHeader"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell6, Me.XrTableCell2, Me.XrTableCell5, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell7})
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        Me.XrTableRow1.Name = "XrTableRow1"
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell1, "XrTableCell1")
        '
        'XrTableCell6
        '
        resources.ApplyResources(Me.XrTableCell6, "XrTableCell6")
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.StyleName = "TableHeader"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell5, "XrTableCell5")
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.StyleName = "TableHeader"
        resources.ApplyResources(Me.XrTableCell7, "XrTableCell7")
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "Title"
        '
        'DsActionPlanReport1
        '
        Me.DsActionPlanReport1.DataSetName = "dsActionPlanReport"
        Me.DsActionPlanReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrTable4
        '
        Me.XrTable4.EvenStyleName = "EvenRow"
        resources.ApplyResources(Me.XrTable4, "XrTable4")
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.OddStyleName = "OddRow"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCellBEY1, Me.XrTableCellBEY2, Me.XrTableCellBEY3, Me.XrTableCellBEY4, Me.XrTableCellBEY5, Me.XrTableCell8})
        Me.XrTableRow10.EvenStyleName = "EvenRow"
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.OddStyleName = "OddRow"
        resources.ApplyResources(Me.XrTableRow10, "XrTableRow10")
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.MeasureDescription")})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCell20, "XrTableCell20")
        '
        'XrTableCellBEY1
        '
        Me.XrTableCellBEY1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.BEY1", "{0:n0}")})
        Me.XrTableCellBEY1.Name = "XrTableCellBEY1"
        Me.XrTableCellBEY1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCellBEY1, "XrTableCellBEY1")
        '
        'XrTableCellBEY2
        '
        Me.XrTableCellBEY2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.BEY2", "{0:n0}")})
        Me.XrTableCellBEY2.Name = "XrTableCellBEY2"
        Me.XrTableCellBEY2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCellBEY2, "XrTableCellBEY2")
        '
        'XrTableCellBEY3
        '
        Me.XrTableCellBEY3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.BEY3", "{0:n0}")})
        Me.XrTableCellBEY3.Name = "XrTableCellBEY3"
        Me.XrTableCellBEY3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCellBEY3, "XrTableCellBEY3")
        '
        'XrTableCellBEY4
        '
        Me.XrTableCellBEY4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.BEY4", "{0:n0}")})
        Me.XrTableCellBEY4.Name = "XrTableCellBEY4"
        Me.XrTableCellBEY4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCellBEY4, "XrTableCellBEY4")
        '
        'XrTableCellBEY5
        '
        Me.XrTableCellBEY5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ActionPlanLines.BEY5", "{0:n0}")})
        Me.XrTableCellBEY5.Name = "XrTableCellBEY5"
        Me.XrTableCellBEY5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCellBEY5, "XrTableCellBEY5")
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPicIsImplemented})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        resources.ApplyResources(Me.XrTableCell8, "XrTableCell8")
        '
        'XrPicIsImplemented
        '
        Me.XrPicIsImplemented.BorderWidth = 0
        Me.XrPicIsImplemented.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Tag", Nothing, "ActionPlanLines.IsImplemented"), New DevExpress.XtraReports.UI.XRBinding("Image", Nothing, "ActionPlanLines.IsImplemented")})
        Me.XrPicIsImplemented.Image = CType(resources.GetObject("XrPicIsImplemented.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XrPicIsImplemented, "XrPicIsImplemented")
        Me.XrPicIsImplemented.Name = "XrPicIsImplemented"
        '
        'GroupFooter1
        '
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'DsAPFull1
        '
        Me.DsAPFull1.DataSetName = "dsAPFull"
        Me.DsAPFull1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'APCosts
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataMember = "ActionPlanLines"
        Me.DataSource = Me.DsActionPlanReport1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 140, 67)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.Version = "12.2"
        Me.Controls.SetChildIndex(Me.GroupFooter1, 0)
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DsActionPlanReport1 As dsActionPlanReport
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPicIsImplemented As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents DsAPFull1 As TorveTo.ReportLibrary.dsAPFull
End Class
