<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CCB18Report_DetailListing
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: This procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCB18Report_DetailListing))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemberID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text500 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ItemNumberHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line488 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtLineDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ItemNumberFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Item_SubCategoryHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtItem_SubCategoryDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Item_SubCategoryFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Item_SubSubCategoryHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtItem_SubSubCategoryDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Item_SubSubCategoryFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblMemberName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblMemberID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem_SubCategoryDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem_SubSubCategoryDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFirstName, Me.txtMemberID, Me.Text500})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "Name"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 0.9583333!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFirstName.Tag = ""
        Me.txtFirstName.Text = "Name"
        Me.txtFirstName.Top = 0.04166667!
        Me.txtFirstName.Width = 3.833667!
        '
        'txtMemberID
        '
        Me.txtMemberID.DataField = "ID"
        Me.txtMemberID.Height = 0.1666667!
        Me.txtMemberID.Left = 0.375!
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtMemberID.Tag = ""
        Me.txtMemberID.Text = "ID"
        Me.txtMemberID.Top = 0.04166667!
        Me.txtMemberID.Width = 0.5416667!
        '
        'Text500
        '
        Me.Text500.Height = 0.1666667!
        Me.Text500.Left = -0.0006944445!
        Me.Text500.Name = "Text500"
        Me.Text500.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.Text500.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text500.SummaryGroup = "ItemNumberHeader"
        Me.Text500.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text500.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text500.Tag = ""
        Me.Text500.Text = "=1"
        Me.Text500.Top = 0.04166667!
        Me.Text500.Width = 0.3333333!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label481
        '
        Me.Label481.DataField = "ReportTitle"
        Me.Label481.Height = 0.2916667!
        Me.Label481.Left = 0.0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: normal; text" &
    "-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "ReportTitle"
        Me.Label481.Top = 0.063!
        Me.Label481.Width = 7.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ItemNumberHeader
        '
        Me.ItemNumberHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line488, Me.txtLineDescription})
        Me.ItemNumberHeader.DataField = "LineDescription"
        Me.ItemNumberHeader.Height = 0.34375!
        Me.ItemNumberHeader.Name = "ItemNumberHeader"
        Me.ItemNumberHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Line488
        '
        Me.Line488.Height = 0.0!
        Me.Line488.Left = 0.0!
        Me.Line488.LineWeight = 2.0!
        Me.Line488.Name = "Line488"
        Me.Line488.Tag = ""
        Me.Line488.Top = 0.04166667!
        Me.Line488.Width = 7.916667!
        Me.Line488.X1 = 0.0!
        Me.Line488.X2 = 7.916667!
        Me.Line488.Y1 = 0.04166667!
        Me.Line488.Y2 = 0.04166667!
        '
        'txtLineDescription
        '
        Me.txtLineDescription.DataField = "ItemDescription"
        Me.txtLineDescription.Height = 0.198!
        Me.txtLineDescription.Left = 0.0!
        Me.txtLineDescription.Name = "txtLineDescription"
        Me.txtLineDescription.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text" &
    "-align: left"
        Me.txtLineDescription.Tag = ""
        Me.txtLineDescription.Text = "LineDescription"
        Me.txtLineDescription.Top = 0.125!
        Me.txtLineDescription.Width = 7.917!
        '
        'ItemNumberFooter
        '
        Me.ItemNumberFooter.CanGrow = False
        Me.ItemNumberFooter.Height = 0.0!
        Me.ItemNumberFooter.Name = "ItemNumberFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line81, Me.Label151, Me.txtFilterMonth, Me.Label54, Me.Label48, Me.Label3, Me.txtFilterProgramGroup, Me.Label17, Me.txtFilterDivision, Me.txtFilterYear})
        Me.CriteriaHeader.DataField = ""
        Me.CriteriaHeader.Height = 1.149639!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Line81
        '
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 0.0!
        Me.Line81.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 1.073!
        Me.Line81.Width = 8.0!
        Me.Line81.X1 = 0.0!
        Me.Line81.X2 = 8.0!
        Me.Line81.Y1 = 1.073!
        Me.Line81.Y2 = 1.073!
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0.0!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "FILTER CRITERIA"
        Me.Label151.Top = 0.0!
        Me.Label151.Width = 1.333333!
        '
        'txtFilterMonth
        '
        Me.txtFilterMonth.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterMonth.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterMonth.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterMonth.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterMonth.DataField = "FilterMonth"
        Me.txtFilterMonth.DistinctField = ""
        Me.txtFilterMonth.Height = 0.1666667!
        Me.txtFilterMonth.Left = 1.062!
        Me.txtFilterMonth.Name = "txtFilterMonth"
        Me.txtFilterMonth.OutputFormat = resources.GetString("txtFilterMonth.OutputFormat")
        Me.txtFilterMonth.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterMonth.SummaryGroup = ""
        Me.txtFilterMonth.Tag = ""
        Me.txtFilterMonth.Text = Nothing
        Me.txtFilterMonth.Top = 0.438!
        Me.txtFilterMonth.Width = 1.938!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.052!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Month:"
        Me.Label54.Top = 0.4383333!
        Me.Label54.Width = 0.948!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.052!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Division:"
        Me.Label48.Top = 0.23!
        Me.Label48.Width = 0.948!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.052!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Year:"
        Me.Label3.Top = 0.6466668!
        Me.Label3.Width = 0.948!
        '
        'txtFilterProgramGroup
        '
        Me.txtFilterProgramGroup.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterProgramGroup.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterProgramGroup.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterProgramGroup.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterProgramGroup.DataField = "FilterProgramGroup"
        Me.txtFilterProgramGroup.DistinctField = ""
        Me.txtFilterProgramGroup.Height = 0.1666667!
        Me.txtFilterProgramGroup.Left = 1.062!
        Me.txtFilterProgramGroup.Name = "txtFilterProgramGroup"
        Me.txtFilterProgramGroup.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterProgramGroup.SummaryGroup = ""
        Me.txtFilterProgramGroup.Tag = ""
        Me.txtFilterProgramGroup.Text = Nothing
        Me.txtFilterProgramGroup.Top = 0.855!
        Me.txtFilterProgramGroup.Width = 1.938!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.052!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Program Group:"
        Me.Label17.Top = 0.855!
        Me.Label17.Width = 0.948!
        '
        'txtFilterDivision
        '
        Me.txtFilterDivision.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDivision.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDivision.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDivision.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDivision.DataField = "FilterDivision"
        Me.txtFilterDivision.DistinctField = ""
        Me.txtFilterDivision.Height = 0.1666667!
        Me.txtFilterDivision.Left = 1.062!
        Me.txtFilterDivision.Name = "txtFilterDivision"
        Me.txtFilterDivision.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterDivision.SummaryGroup = ""
        Me.txtFilterDivision.Tag = ""
        Me.txtFilterDivision.Text = Nothing
        Me.txtFilterDivision.Top = 0.23!
        Me.txtFilterDivision.Width = 1.938!
        '
        'txtFilterYear
        '
        Me.txtFilterYear.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterYear.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterYear.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterYear.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterYear.DataField = "FilterYear"
        Me.txtFilterYear.DistinctField = ""
        Me.txtFilterYear.Height = 0.1666667!
        Me.txtFilterYear.Left = 1.062!
        Me.txtFilterYear.Name = "txtFilterYear"
        Me.txtFilterYear.OutputFormat = resources.GetString("txtFilterYear.OutputFormat")
        Me.txtFilterYear.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterYear.SummaryGroup = ""
        Me.txtFilterYear.Tag = ""
        Me.txtFilterYear.Text = Nothing
        Me.txtFilterYear.Top = 0.647!
        Me.txtFilterYear.Width = 1.938!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.025!
        Me.ReportInfo2.Width = 3.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.025!
        Me.ReportInfo1.Width = 4.552!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.34895!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.04967079!
        Me.Label15.Width = 1.3021!
        '
        'Item_SubCategoryHeader
        '
        Me.Item_SubCategoryHeader.CanShrink = True
        Me.Item_SubCategoryHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtItem_SubCategoryDescription})
        Me.Item_SubCategoryHeader.DataField = "Item_SubCategory"
        Me.Item_SubCategoryHeader.Height = 0.2286667!
        Me.Item_SubCategoryHeader.Name = "Item_SubCategoryHeader"
        '
        'txtItem_SubCategoryDescription
        '
        Me.txtItem_SubCategoryDescription.CanShrink = True
        Me.txtItem_SubCategoryDescription.DataField = "Item_SubCategoryDescription"
        Me.txtItem_SubCategoryDescription.Height = 0.1666667!
        Me.txtItem_SubCategoryDescription.Left = 0.0!
        Me.txtItem_SubCategoryDescription.Name = "txtItem_SubCategoryDescription"
        Me.txtItem_SubCategoryDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtItem_SubCategoryDescription.Tag = ""
        Me.txtItem_SubCategoryDescription.Text = "LineDescription"
        Me.txtItem_SubCategoryDescription.Top = 0.0!
        Me.txtItem_SubCategoryDescription.Width = 7.917!
        '
        'Item_SubCategoryFooter
        '
        Me.Item_SubCategoryFooter.Height = 0.0!
        Me.Item_SubCategoryFooter.Name = "Item_SubCategoryFooter"
        '
        'Item_SubSubCategoryHeader
        '
        Me.Item_SubSubCategoryHeader.CanShrink = True
        Me.Item_SubSubCategoryHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtItem_SubSubCategoryDescription})
        Me.Item_SubSubCategoryHeader.DataField = "Item_SubSubCategory"
        Me.Item_SubSubCategoryHeader.Name = "Item_SubSubCategoryHeader"
        '
        'txtItem_SubSubCategoryDescription
        '
        Me.txtItem_SubSubCategoryDescription.CanShrink = True
        Me.txtItem_SubSubCategoryDescription.DataField = "Item_SubSubCategoryDescription"
        Me.txtItem_SubSubCategoryDescription.Height = 0.1666667!
        Me.txtItem_SubSubCategoryDescription.Left = 0.0!
        Me.txtItem_SubSubCategoryDescription.Name = "txtItem_SubSubCategoryDescription"
        Me.txtItem_SubSubCategoryDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtItem_SubSubCategoryDescription.Tag = ""
        Me.txtItem_SubSubCategoryDescription.Text = "LineDescription"
        Me.txtItem_SubSubCategoryDescription.Top = 0.0!
        Me.txtItem_SubSubCategoryDescription.Width = 7.917!
        '
        'Item_SubSubCategoryFooter
        '
        Me.Item_SubSubCategoryFooter.Height = 0.0!
        Me.Item_SubSubCategoryFooter.Name = "Item_SubSubCategoryFooter"
        '
        'LabelHeader
        '
        Me.LabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblMemberName, Me.Line487, Me.lblMemberID})
        Me.LabelHeader.Height = 0.3230834!
        Me.LabelHeader.Name = "LabelHeader"
        '
        'lblMemberName
        '
        Me.lblMemberName.Height = 0.177!
        Me.lblMemberName.HyperLink = Nothing
        Me.lblMemberName.Left = 0.9583333!
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblMemberName.Tag = ""
        Me.lblMemberName.Text = "Name"
        Me.lblMemberName.Top = 0.094!
        Me.lblMemberName.Width = 1.666667!
        '
        'Line487
        '
        Me.Line487.Height = 0.0!
        Me.Line487.Left = 0.0!
        Me.Line487.LineWeight = 2.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 0.05233335!
        Me.Line487.Width = 7.875!
        Me.Line487.X1 = 0.0!
        Me.Line487.X2 = 7.875!
        Me.Line487.Y1 = 0.05233335!
        Me.Line487.Y2 = 0.05233335!
        '
        'lblMemberID
        '
        Me.lblMemberID.Height = 0.177!
        Me.lblMemberID.HyperLink = Nothing
        Me.lblMemberID.Left = 0.375!
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblMemberID.Tag = ""
        Me.lblMemberID.Text = "ID"
        Me.lblMemberID.Top = 0.094!
        Me.lblMemberID.Width = 0.542!
        '
        'LabelFooter
        '
        Me.LabelFooter.Height = 0.0!
        Me.LabelFooter.Name = "LabelFooter"
        '
        'CCB18Report_DetailListing
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith.CORP\Desktop\CARE R" &
    "eports v.5.27.2.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptCW115_DetailListing]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.030139!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.ItemNumberHeader)
        Me.Sections.Add(Me.Item_SubCategoryHeader)
        Me.Sections.Add(Me.Item_SubSubCategoryHeader)
        Me.Sections.Add(Me.LabelHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.LabelFooter)
        Me.Sections.Add(Me.Item_SubSubCategoryFooter)
        Me.Sections.Add(Me.Item_SubCategoryFooter)
        Me.Sections.Add(Me.ItemNumberFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: " &
            "1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem_SubCategoryDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem_SubSubCategoryDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemberID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text500 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ItemNumberHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line488 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtLineDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ItemNumberFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Item_SubCategoryHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Item_SubCategoryFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Item_SubSubCategoryHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Item_SubSubCategoryFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtItem_SubCategoryDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtItem_SubSubCategoryDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblMemberName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblMemberID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
