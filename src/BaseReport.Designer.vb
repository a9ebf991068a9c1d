<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.MainTitle = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaption = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.PageInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DataField = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabelBaseClassHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelBaseClassText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBaseLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.TableHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrBasePageInfoDateTime = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XRPicBaseLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrBaseLineTopLine = New DevExpress.XtraReports.UI.XRLine()
        Me.XRBaseLogoLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.EvenInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.OddInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.EvenHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.OddHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.EvenRow = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.OddRow = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.BaseCompanyName = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableData = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.SubTitle = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.Title = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderScenario = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderDeficiency = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderMeasure = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaptionHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.NegativeNumber = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.ClassText = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelDesc = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelRightHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.Disclaimer = New DevExpress.XtraReports.UI.XRControlStyle()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'MainTitle
        '
        Me.MainTitle.BorderColor = System.Drawing.SystemColors.ControlText
        Me.MainTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MainTitle.BorderWidth = 1.0!
        Me.MainTitle.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTitle.ForeColor = System.Drawing.Color.Maroon
        Me.MainTitle.Name = "MainTitle"
        '
        'FieldCaption
        '
        Me.FieldCaption.BackColor = System.Drawing.Color.White
        Me.FieldCaption.BorderColor = System.Drawing.SystemColors.ControlText
        Me.FieldCaption.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FieldCaption.BorderWidth = 1.0!
        Me.FieldCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FieldCaption.ForeColor = System.Drawing.Color.Maroon
        Me.FieldCaption.Name = "FieldCaption"
        '
        'PageInfo
        '
        Me.PageInfo.BackColor = System.Drawing.Color.White
        Me.PageInfo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageInfo.BorderWidth = 1.0!
        Me.PageInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Name = "PageInfo"
        '
        'DataField
        '
        Me.DataField.BorderColor = System.Drawing.Color.Gray
        Me.DataField.BorderWidth = 1.0!
        Me.DataField.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataField.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataField.Name = "DataField"
        '
        'BottomMargin
        '
        Me.BottomMargin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelBaseClassHeader, Me.XrLabelBaseClassText, Me.XrBaseLine1, Me.XrPageInfo1})
        resources.ApplyResources(Me.BottomMargin, "BottomMargin")
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrLabelBaseClassHeader
        '
        resources.ApplyResources(Me.XrLabelBaseClassHeader, "XrLabelBaseClassHeader")
        Me.XrLabelBaseClassHeader.Name = "XrLabelBaseClassHeader"
        Me.XrLabelBaseClassHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrLabelBaseClassText
        '
        resources.ApplyResources(Me.XrLabelBaseClassText, "XrLabelBaseClassText")
        Me.XrLabelBaseClassText.Name = "XrLabelBaseClassText"
        Me.XrLabelBaseClassText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelBaseClassText.StyleName = "ClassText"
        '
        'XrBaseLine1
        '
        Me.XrBaseLine1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        Me.XrBaseLine1.Name = "XrBaseLine1"
        Me.XrBaseLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'TableHeader
        '
        Me.TableHeader.BackColor = System.Drawing.Color.Gainsboro
        Me.TableHeader.BorderColor = System.Drawing.Color.Gray
        Me.TableHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableHeader.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableHeader.Name = "TableHeader"
        '
        'TopMargin
        '
        Me.TopMargin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrBasePageInfoDateTime, Me.XRPicBaseLogo, Me.XrBaseLineTopLine, Me.XRBaseLogoLabel})
        resources.ApplyResources(Me.TopMargin, "TopMargin")
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XrBasePageInfoDateTime
        '
        resources.ApplyResources(Me.XrBasePageInfoDateTime, "XrBasePageInfoDateTime")
        Me.XrBasePageInfoDateTime.Name = "XrBasePageInfoDateTime"
        Me.XrBasePageInfoDateTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrBasePageInfoDateTime.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'XRPicBaseLogo
        '
        Me.XRPicBaseLogo.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XRPicBaseLogo.Image = CType(resources.GetObject("XRPicBaseLogo.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.XRPicBaseLogo, "XRPicBaseLogo")
        Me.XRPicBaseLogo.Name = "XRPicBaseLogo"
        Me.XRPicBaseLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XRPicBaseLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'XrBaseLineTopLine
        '
        Me.XrBaseLineTopLine.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        Me.XrBaseLineTopLine.Name = "XrBaseLineTopLine"
        Me.XrBaseLineTopLine.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        '
        'XRBaseLogoLabel
        '
        Me.XRBaseLogoLabel.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XRBaseLogoLabel.CanGrow = False
        resources.ApplyResources(Me.XRBaseLogoLabel, "XRBaseLogoLabel")
        Me.XRBaseLogoLabel.Name = "XRBaseLogoLabel"
        Me.XRBaseLogoLabel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XRBaseLogoLabel.StyleName = "BaseCompanyName"
        '
        'EvenInfo
        '
        Me.EvenInfo.BackColor = System.Drawing.Color.Transparent
        Me.EvenInfo.BorderColor = System.Drawing.Color.Gray
        Me.EvenInfo.BorderWidth = 1.0!
        Me.EvenInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvenInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EvenInfo.Name = "EvenInfo"
        '
        'OddInfo
        '
        Me.OddInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OddInfo.BorderColor = System.Drawing.Color.DimGray
        Me.OddInfo.BorderWidth = 1.0!
        Me.OddInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OddInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OddInfo.Name = "OddInfo"
        '
        'EvenHeader
        '
        Me.EvenHeader.BackColor = System.Drawing.Color.Silver
        Me.EvenHeader.BorderColor = System.Drawing.Color.Gray
        Me.EvenHeader.BorderWidth = 1.0!
        Me.EvenHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvenHeader.ForeColor = System.Drawing.Color.Black
        Me.EvenHeader.Name = "EvenHeader"
        '
        'OddHeader
        '
        Me.OddHeader.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OddHeader.BorderColor = System.Drawing.Color.Gray
        Me.OddHeader.BorderWidth = 1.0!
        Me.OddHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OddHeader.ForeColor = System.Drawing.Color.Black
        Me.OddHeader.Name = "OddHeader"
        '
        'EvenRow
        '
        Me.EvenRow.BackColor = System.Drawing.Color.Transparent
        Me.EvenRow.BorderColor = System.Drawing.Color.Gray
        Me.EvenRow.BorderWidth = 1.0!
        Me.EvenRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvenRow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EvenRow.Name = "EvenRow"
        '
        'OddRow
        '
        Me.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OddRow.BorderColor = System.Drawing.Color.Gray
        Me.OddRow.BorderWidth = 1.0!
        Me.OddRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OddRow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OddRow.Name = "OddRow"
        '
        'BaseCompanyName
        '
        Me.BaseCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.BaseCompanyName.BorderColor = System.Drawing.SystemColors.ControlText
        Me.BaseCompanyName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BaseCompanyName.BorderWidth = 1.0!
        Me.BaseCompanyName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseCompanyName.ForeColor = System.Drawing.Color.DarkGray
        Me.BaseCompanyName.Name = "BaseCompanyName"
        '
        'TableData
        '
        Me.TableData.BackColor = System.Drawing.Color.Transparent
        Me.TableData.BorderColor = System.Drawing.Color.Gray
        Me.TableData.BorderWidth = 1.0!
        Me.TableData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableData.Name = "TableData"
        '
        'SubTitle
        '
        Me.SubTitle.BackColor = System.Drawing.Color.Transparent
        Me.SubTitle.BorderColor = System.Drawing.SystemColors.ControlText
        Me.SubTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SubTitle.BorderWidth = 1.0!
        Me.SubTitle.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubTitle.Name = "SubTitle"
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.Transparent
        Me.Title.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Title.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Title.BorderWidth = 1.0!
        Me.Title.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.ForeColor = System.Drawing.Color.Maroon
        Me.Title.Name = "Title"
        '
        'HeaderScenario
        '
        Me.HeaderScenario.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.HeaderScenario.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.HeaderScenario.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.HeaderScenario.BorderWidth = 1.0!
        Me.HeaderScenario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderScenario.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HeaderScenario.Name = "HeaderScenario"
        '
        'HeaderDeficiency
        '
        Me.HeaderDeficiency.BackColor = System.Drawing.Color.Silver
        Me.HeaderDeficiency.BorderColor = System.Drawing.Color.Gray
        Me.HeaderDeficiency.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.HeaderDeficiency.BorderWidth = 1.0!
        Me.HeaderDeficiency.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderDeficiency.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HeaderDeficiency.Name = "HeaderDeficiency"
        '
        'HeaderMeasure
        '
        Me.HeaderMeasure.BackColor = System.Drawing.Color.Gainsboro
        Me.HeaderMeasure.BorderColor = System.Drawing.Color.Gray
        Me.HeaderMeasure.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.HeaderMeasure.BorderWidth = 1.0!
        Me.HeaderMeasure.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderMeasure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HeaderMeasure.Name = "HeaderMeasure"
        '
        'FieldCaptionHeader
        '
        Me.FieldCaptionHeader.BackColor = System.Drawing.Color.Transparent
        Me.FieldCaptionHeader.BorderColor = System.Drawing.Color.DimGray
        Me.FieldCaptionHeader.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.FieldCaptionHeader.BorderWidth = 1.0!
        Me.FieldCaptionHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldCaptionHeader.ForeColor = System.Drawing.Color.Maroon
        Me.FieldCaptionHeader.Name = "FieldCaptionHeader"
        '
        'NegativeNumber
        '
        Me.NegativeNumber.BackColor = System.Drawing.Color.Transparent
        Me.NegativeNumber.BorderColor = System.Drawing.SystemColors.ControlText
        Me.NegativeNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NegativeNumber.BorderWidth = 1.0!
        Me.NegativeNumber.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.NegativeNumber.ForeColor = System.Drawing.Color.Red
        Me.NegativeNumber.Name = "NegativeNumber"
        '
        'ClassText
        '
        Me.ClassText.BackColor = System.Drawing.Color.Transparent
        Me.ClassText.BorderColor = System.Drawing.SystemColors.ControlText
        Me.ClassText.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ClassText.BorderWidth = 1.0!
        Me.ClassText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassText.ForeColor = System.Drawing.Color.Maroon
        Me.ClassText.Name = "ClassText"
        '
        'TableLevelHeader
        '
        Me.TableLevelHeader.BackColor = System.Drawing.Color.Transparent
        Me.TableLevelHeader.BorderColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TableLevelHeader.BorderWidth = 1.0!
        Me.TableLevelHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLevelHeader.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelHeader.Name = "TableLevelHeader"
        Me.TableLevelHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.TableLevelHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TableLevelDesc
        '
        Me.TableLevelDesc.BackColor = System.Drawing.Color.Transparent
        Me.TableLevelDesc.BorderColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TableLevelDesc.BorderWidth = 1.0!
        Me.TableLevelDesc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLevelDesc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelDesc.Name = "TableLevelDesc"
        Me.TableLevelDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.TableLevelDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TableLevelRightHeader
        '
        Me.TableLevelRightHeader.BackColor = System.Drawing.Color.Transparent
        Me.TableLevelRightHeader.BorderColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelRightHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TableLevelRightHeader.BorderWidth = 1.0!
        Me.TableLevelRightHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLevelRightHeader.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLevelRightHeader.Name = "TableLevelRightHeader"
        Me.TableLevelRightHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 30, 0, 3, 100.0!)
        Me.TableLevelRightHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Disclaimer
        '
        Me.Disclaimer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disclaimer.Name = "Disclaimer"
        '
        'BaseReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin})
        resources.ApplyResources(Me, "$this")
        Me.Margins = New System.Drawing.Printing.Margins(100, 77, 99, 67)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.MainTitle, Me.FieldCaption, Me.PageInfo, Me.DataField, Me.TableHeader, Me.EvenInfo, Me.OddInfo, Me.EvenHeader, Me.OddHeader, Me.EvenRow, Me.OddRow, Me.BaseCompanyName, Me.TableData, Me.SubTitle, Me.Title, Me.HeaderScenario, Me.HeaderDeficiency, Me.HeaderMeasure, Me.FieldCaptionHeader, Me.NegativeNumber, Me.ClassText, Me.TableLevelHeader, Me.TableLevelDesc, Me.TableLevelRightHeader, Me.Disclaimer})
        Me.Version = "12.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents MainTitle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaption As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents PageInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DataField As DevExpress.XtraReports.UI.XRControlStyle
    Protected WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Protected WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents TableHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents EvenInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents OddInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents EvenHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents OddHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents EvenRow As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents OddRow As DevExpress.XtraReports.UI.XRControlStyle
    Protected WithEvents XrBaseLine1 As DevExpress.XtraReports.UI.XRLine
    Protected WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Protected WithEvents XrBaseLineTopLine As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents BaseCompanyName As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableData As DevExpress.XtraReports.UI.XRControlStyle
    Protected WithEvents XRBaseLogoLabel As DevExpress.XtraReports.UI.XRLabel
    Protected WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Protected WithEvents XRPicBaseLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents SubTitle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents Title As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderScenario As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderDeficiency As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderMeasure As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaptionHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents NegativeNumber As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrLabelBaseClassText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ClassText As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrLabelBaseClassHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TableLevelHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableLevelDesc As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableLevelRightHeader As DevExpress.XtraReports.UI.XRControlStyle
    Protected WithEvents XrBasePageInfoDateTime As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Disclaimer As DevExpress.XtraReports.UI.XRControlStyle
End Class
