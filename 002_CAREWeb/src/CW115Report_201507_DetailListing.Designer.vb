<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CW115Report_201507_DetailListing
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBoxDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemberID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text500 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblMemberName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVoucherID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label486 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line488 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMemberID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtLineDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterPriorStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterPriorStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterInitialRevised As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterTwoParent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterCurrentStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterCurrentStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterVersion As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report_201507_DetailListing))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBoxDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemberID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text500 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMemberName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVoucherID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line488 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMemberID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLineDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterPriorStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterPriorStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterDataSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterInitialRevised = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterTwoParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterCurrentStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterCurrentStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterVersion = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoxDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterPriorStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterPriorStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterInitialRevised, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterTwoParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterCurrentStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterCurrentStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFirstName, Me.txtVoucherID, Me.txtTotal, Me.txtBoxDetail, Me.txtFamilyName, Me.txtMemberID, Me.txtFamilyID, Me.Text500})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "MemberName"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 0.9583333!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFirstName.Tag = ""
        Me.txtFirstName.Text = "MemberName"
        Me.txtFirstName.Top = 0.04166667!
        Me.txtFirstName.Width = 1.708333!
        '
        'txtVoucherID
        '
        Me.txtVoucherID.DataField = "VoucherID"
        Me.txtVoucherID.Height = 0.1666667!
        Me.txtVoucherID.Left = 5.625!
        Me.txtVoucherID.Name = "txtVoucherID"
        Me.txtVoucherID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherID.Tag = ""
        Me.txtVoucherID.Text = "VoucherID"
        Me.txtVoucherID.Top = 0.04166667!
        Me.txtVoucherID.Width = 0.6666667!
        '
        'txtTotal
        '
        Me.txtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 6.958333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = "$#,##0.00"
        Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.04166667!
        Me.txtTotal.Width = 0.6666667!
        '
        'txtBoxDetail
        '
        Me.txtBoxDetail.Border.BottomColor = System.Drawing.Color.FromArgb(0, 255, 0)
        Me.txtBoxDetail.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.LeftColor = System.Drawing.Color.FromArgb(0, 255, 0)
        Me.txtBoxDetail.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.RightColor = System.Drawing.Color.FromArgb(0, 255, 0)
        Me.txtBoxDetail.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.TopColor = System.Drawing.Color.FromArgb(0, 255, 0)
        Me.txtBoxDetail.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.DataField = "Box"
        Me.txtBoxDetail.Height = 0.1666667!
        Me.txtBoxDetail.Left = 6.541667!
        Me.txtBoxDetail.Name = "txtBoxDetail"
        Me.txtBoxDetail.Style = "background-color: White; color: Lime; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtBoxDetail.Tag = ""
        Me.txtBoxDetail.Text = "Box"
        Me.txtBoxDetail.Top = 0.08333334!
        Me.txtBoxDetail.Visible = False
        Me.txtBoxDetail.Width = 0.25!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.5!
        '
        'txtMemberID
        '
        Me.txtMemberID.DataField = "ID"
        Me.txtMemberID.Height = 0.1666667!
        Me.txtMemberID.Left = 0.375!
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtMemberID.Tag = ""
        Me.txtMemberID.Text = "ID"
        Me.txtMemberID.Top = 0.04166667!
        Me.txtMemberID.Width = 0.5416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 2.75!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'Text500
        '
        Me.Text500.Height = 0.1666667!
        Me.Text500.Left = -0.0006944445!
        Me.Text500.Name = "Text500"
        Me.Text500.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text500.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text500.SummaryGroup = "GroupHeader1"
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
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481, Me.Label1, Me.Label4})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label481
        '
        Me.Label481.DataField = "ReportTitle"
        Me.Label481.Height = 0.2916667!
        Me.Label481.Left = 0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: normal; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "ReportTitle"
        Me.Label481.Top = 0.08333334!
        Me.Label481.Width = 5.042!
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBox, Me.lblMemberName, Me.lblVoucherID, Me.lblTotal, Me.Label486, Me.Line487, Me.Line488, Me.lblFamilyName, Me.lblChildName, Me.lblMemberID, Me.txtLineDescription, Me.lblFamilyID})
        Me.GroupHeader1.DataField = "Box"
        Me.GroupHeader1.Height = 0.625!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'txtBox
        '
        Me.txtBox.DataField = "Box"
        Me.txtBox.Height = 0.1666667!
        Me.txtBox.Left = 0.5416667!
        Me.txtBox.Name = "txtBox"
        Me.txtBox.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtBox.Tag = ""
        Me.txtBox.Text = "Box"
        Me.txtBox.Top = 0.125!
        Me.txtBox.Width = 0.4583333!
        '
        'lblMemberName
        '
        Me.lblMemberName.Height = 0.2291667!
        Me.lblMemberName.HyperLink = Nothing
        Me.lblMemberName.Left = 0.9583333!
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblMemberName.Tag = ""
        Me.lblMemberName.Text = "Name"
        Me.lblMemberName.Top = 0.375!
        Me.lblMemberName.Width = 1.666667!
        '
        'lblVoucherID
        '
        Me.lblVoucherID.Height = 0.2291667!
        Me.lblVoucherID.HyperLink = Nothing
        Me.lblVoucherID.Left = 5.614583!
        Me.lblVoucherID.Name = "lblVoucherID"
        Me.lblVoucherID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblVoucherID.Tag = ""
        Me.lblVoucherID.Text = "Voucher ID"
        Me.lblVoucherID.Top = 0.375!
        Me.lblVoucherID.Width = 0.9375!
        '
        'lblTotal
        '
        Me.lblTotal.Height = 0.2291667!
        Me.lblTotal.HyperLink = Nothing
        Me.lblTotal.Left = 6.947917!
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblTotal.Tag = ""
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Top = 0.375!
        Me.lblTotal.Width = 0.4479167!
        '
        'Label486
        '
        Me.Label486.Height = 0.2291667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 0!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Box #"
        Me.Label486.Top = 0.08333334!
        Me.Label486.Width = 0.5104167!
        '
        'Line487
        '
        Me.Line487.Height = 0!
        Me.Line487.Left = 0!
        Me.Line487.LineWeight = 2.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 0.3333333!
        Me.Line487.Width = 7.875!
        Me.Line487.X1 = 0!
        Me.Line487.X2 = 7.875!
        Me.Line487.Y1 = 0.3333333!
        Me.Line487.Y2 = 0.3333333!
        '
        'Line488
        '
        Me.Line488.Height = 0!
        Me.Line488.Left = 0!
        Me.Line488.LineWeight = 2.0!
        Me.Line488.Name = "Line488"
        Me.Line488.Tag = ""
        Me.Line488.Top = 0.04166667!
        Me.Line488.Width = 7.916667!
        Me.Line488.X1 = 0!
        Me.Line488.X2 = 7.916667!
        Me.Line488.Y1 = 0.04166667!
        Me.Line488.Y2 = 0.04166667!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.2291667!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 3.958333!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyName.Tag = ""
        Me.lblFamilyName.Text = "Family Name"
        Me.lblFamilyName.Top = 0.375!
        Me.lblFamilyName.Width = 1.5!
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.2291667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0.9583333!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.375!
        Me.lblChildName.Width = 1.666667!
        '
        'lblMemberID
        '
        Me.lblMemberID.Height = 0.2291667!
        Me.lblMemberID.HyperLink = Nothing
        Me.lblMemberID.Left = 0.08333334!
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblMemberID.Tag = ""
        Me.lblMemberID.Text = "ID"
        Me.lblMemberID.Top = 0.375!
        Me.lblMemberID.Width = 0.8333333!
        '
        'txtLineDescription
        '
        Me.txtLineDescription.DataField = "LineDescription"
        Me.txtLineDescription.Height = 0.1666667!
        Me.txtLineDescription.Left = 1.125!
        Me.txtLineDescription.Name = "txtLineDescription"
        Me.txtLineDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtLineDescription.Tag = ""
        Me.txtLineDescription.Text = "LineDescription"
        Me.txtLineDescription.Top = 0.125!
        Me.txtLineDescription.Width = 3.916667!
        '
        'lblFamilyID
        '
        Me.lblFamilyID.Height = 0.2291667!
        Me.lblFamilyID.HyperLink = Nothing
        Me.lblFamilyID.Left = 2.75!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyID.Tag = ""
        Me.lblFamilyID.Text = "Family ID"
        Me.lblFamilyID.Top = 0.375!
        Me.lblFamilyID.Width = 1.083333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line81, Me.Label151, Me.txtFilterPriorStart, Me.Label27, Me.Label28, Me.txtFilterPriorStop, Me.txtFilterDataSource, Me.Label39, Me.txtFilterInitialRevised, Me.Label41, Me.txtFilterTwoParent, Me.Label47, Me.txtFilterStartDate, Me.Label54, Me.Label48, Me.Label3, Me.txtFilterCurrentStart, Me.Label5, Me.Label6, Me.txtFilterCurrentStop, Me.txtFilterVersion, Me.Label17, Me.txtFilterDivision, Me.txtFilterStopDate})
        Me.CriteriaHeader.DataField = ""
        Me.CriteriaHeader.Height = 1.441306!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Line81
        '
        Me.Line81.Height = 0!
        Me.Line81.Left = 0!
        Me.Line81.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 1.354!
        Me.Line81.Width = 8.0!
        Me.Line81.X1 = 0!
        Me.Line81.X2 = 8.0!
        Me.Line81.Y1 = 1.354!
        Me.Line81.Y2 = 1.354!
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "FILTER CRITERIA"
        Me.Label151.Top = 0!
        Me.Label151.Width = 1.333333!
        '
        'txtFilterPriorStart
        '
        Me.txtFilterPriorStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStart.DataField = "FilterPriorStart"
        Me.txtFilterPriorStart.DistinctField = ""
        Me.txtFilterPriorStart.Height = 0.1666667!
        Me.txtFilterPriorStart.Left = 4.718583!
        Me.txtFilterPriorStart.Name = "txtFilterPriorStart"
        Me.txtFilterPriorStart.OutputFormat = "M/d/yyyy"
        Me.txtFilterPriorStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterPriorStart.SummaryGroup = ""
        Me.txtFilterPriorStart.Tag = ""
        Me.txtFilterPriorStart.Text = Nothing
        Me.txtFilterPriorStart.Top = 0.8553334!
        Me.txtFilterPriorStart.Width = 0.8333333!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.677!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Prior Period:"
        Me.Label27.Top = 0.8553334!
        Me.Label27.Width = 0.9999166!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.57275!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "to:"
        Me.Label28.Top = 0.8553334!
        Me.Label28.Width = 0.25!
        '
        'txtFilterPriorStop
        '
        Me.txtFilterPriorStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterPriorStop.DataField = "FilterPriorStop"
        Me.txtFilterPriorStop.DistinctField = ""
        Me.txtFilterPriorStop.Height = 0.1666667!
        Me.txtFilterPriorStop.Left = 5.82275!
        Me.txtFilterPriorStop.Name = "txtFilterPriorStop"
        Me.txtFilterPriorStop.OutputFormat = "M/d/yyyy"
        Me.txtFilterPriorStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterPriorStop.SummaryGroup = ""
        Me.txtFilterPriorStop.Tag = ""
        Me.txtFilterPriorStop.Text = Nothing
        Me.txtFilterPriorStop.Top = 0.8553334!
        Me.txtFilterPriorStop.Width = 0.8333333!
        '
        'txtFilterDataSource
        '
        Me.txtFilterDataSource.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDataSource.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDataSource.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDataSource.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterDataSource.DataField = "FilerDataSource"
        Me.txtFilterDataSource.DistinctField = ""
        Me.txtFilterDataSource.Height = 0.1666667!
        Me.txtFilterDataSource.Left = 1.062!
        Me.txtFilterDataSource.Name = "txtFilterDataSource"
        Me.txtFilterDataSource.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterDataSource.SummaryGroup = ""
        Me.txtFilterDataSource.Tag = ""
        Me.txtFilterDataSource.Text = Nothing
        Me.txtFilterDataSource.Top = 1.063!
        Me.txtFilterDataSource.Width = 1.958!
        '
        'Label39
        '
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.052!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Data Source:"
        Me.Label39.Top = 1.063333!
        Me.Label39.Width = 0.948!
        '
        'txtFilterInitialRevised
        '
        Me.txtFilterInitialRevised.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterInitialRevised.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterInitialRevised.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterInitialRevised.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterInitialRevised.DistinctField = ""
        Me.txtFilterInitialRevised.Height = 0.1666667!
        Me.txtFilterInitialRevised.Left = 4.719!
        Me.txtFilterInitialRevised.Name = "txtFilterInitialRevised"
        Me.txtFilterInitialRevised.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterInitialRevised.SummaryGroup = ""
        Me.txtFilterInitialRevised.Tag = ""
        Me.txtFilterInitialRevised.Text = Nothing
        Me.txtFilterInitialRevised.Top = 0.167!
        Me.txtFilterInitialRevised.Width = 2.458333!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.677!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Initial /Revised:"
        Me.Label41.Top = 0.1670001!
        Me.Label41.Width = 0.8645833!
        '
        'txtFilterTwoParent
        '
        Me.txtFilterTwoParent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterTwoParent.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterTwoParent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterTwoParent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterTwoParent.DataField = "FilterTwoParent"
        Me.txtFilterTwoParent.DistinctField = ""
        Me.txtFilterTwoParent.Height = 0.1666667!
        Me.txtFilterTwoParent.Left = 4.719!
        Me.txtFilterTwoParent.Name = "txtFilterTwoParent"
        Me.txtFilterTwoParent.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterTwoParent.SummaryGroup = ""
        Me.txtFilterTwoParent.Tag = ""
        Me.txtFilterTwoParent.Text = Nothing
        Me.txtFilterTwoParent.Top = 0.397!
        Me.txtFilterTwoParent.Width = 0.8333333!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.677!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Two Parent:"
        Me.Label47.Top = 0.397!
        Me.Label47.Width = 0.7916667!
        '
        'txtFilterStartDate
        '
        Me.txtFilterStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStartDate.DataField = "FilterStartDate"
        Me.txtFilterStartDate.DistinctField = ""
        Me.txtFilterStartDate.Height = 0.1666667!
        Me.txtFilterStartDate.Left = 1.062!
        Me.txtFilterStartDate.Name = "txtFilterStartDate"
        Me.txtFilterStartDate.OutputFormat = "M/d/yyyy"
        Me.txtFilterStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterStartDate.SummaryGroup = ""
        Me.txtFilterStartDate.Tag = ""
        Me.txtFilterStartDate.Text = Nothing
        Me.txtFilterStartDate.Top = 0.438!
        Me.txtFilterStartDate.Width = 1.958!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.052!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Start Date:"
        Me.Label54.Top = 0.4383333!
        Me.Label54.Width = 0.948!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.052!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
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
        Me.Label3.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Stop Date:"
        Me.Label3.Top = 0.6466668!
        Me.Label3.Width = 0.948!
        '
        'txtFilterCurrentStart
        '
        Me.txtFilterCurrentStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStart.DataField = "FilterCurrentStart"
        Me.txtFilterCurrentStart.DistinctField = ""
        Me.txtFilterCurrentStart.Height = 0.1666667!
        Me.txtFilterCurrentStart.Left = 4.718583!
        Me.txtFilterCurrentStart.Name = "txtFilterCurrentStart"
        Me.txtFilterCurrentStart.OutputFormat = "M/d/yyyy"
        Me.txtFilterCurrentStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterCurrentStart.SummaryGroup = ""
        Me.txtFilterCurrentStart.Tag = ""
        Me.txtFilterCurrentStart.Text = Nothing
        Me.txtFilterCurrentStart.Top = 0.647!
        Me.txtFilterCurrentStart.Width = 0.8333333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.677!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Current Period:"
        Me.Label5.Top = 0.647!
        Me.Label5.Width = 0.9999166!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.57275!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "to:"
        Me.Label6.Top = 0.647!
        Me.Label6.Width = 0.25!
        '
        'txtFilterCurrentStop
        '
        Me.txtFilterCurrentStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterCurrentStop.DataField = "FilterCurrentStop"
        Me.txtFilterCurrentStop.DistinctField = ""
        Me.txtFilterCurrentStop.Height = 0.1666667!
        Me.txtFilterCurrentStop.Left = 5.82275!
        Me.txtFilterCurrentStop.Name = "txtFilterCurrentStop"
        Me.txtFilterCurrentStop.OutputFormat = "M/d/yyyy"
        Me.txtFilterCurrentStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterCurrentStop.SummaryGroup = ""
        Me.txtFilterCurrentStop.Tag = ""
        Me.txtFilterCurrentStop.Text = Nothing
        Me.txtFilterCurrentStop.Top = 0.647!
        Me.txtFilterCurrentStop.Width = 0.8333333!
        '
        'txtFilterVersion
        '
        Me.txtFilterVersion.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterVersion.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterVersion.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterVersion.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterVersion.DataField = "FilterVersion"
        Me.txtFilterVersion.DistinctField = ""
        Me.txtFilterVersion.Height = 0.1666667!
        Me.txtFilterVersion.Left = 1.062!
        Me.txtFilterVersion.Name = "txtFilterVersion"
        Me.txtFilterVersion.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterVersion.SummaryGroup = ""
        Me.txtFilterVersion.Tag = ""
        Me.txtFilterVersion.Text = Nothing
        Me.txtFilterVersion.Top = 0.855!
        Me.txtFilterVersion.Width = 1.958333!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.052!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Report Version:"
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
        Me.txtFilterDivision.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterDivision.SummaryGroup = ""
        Me.txtFilterDivision.Tag = ""
        Me.txtFilterDivision.Text = Nothing
        Me.txtFilterDivision.Top = 0.23!
        Me.txtFilterDivision.Width = 1.938!
        '
        'txtFilterStopDate
        '
        Me.txtFilterStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFilterStopDate.DataField = "FilterStop"
        Me.txtFilterStopDate.DistinctField = ""
        Me.txtFilterStopDate.Height = 0.1666667!
        Me.txtFilterStopDate.Left = 1.062!
        Me.txtFilterStopDate.Name = "txtFilterStopDate"
        Me.txtFilterStopDate.OutputFormat = "M/d/yyyy"
        Me.txtFilterStopDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFilterStopDate.SummaryGroup = ""
        Me.txtFilterStopDate.Tag = ""
        Me.txtFilterStopDate.Text = Nothing
        Me.txtFilterStopDate.Top = 0.647!
        Me.txtFilterStopDate.Width = 1.958!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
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
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.025!
        Me.ReportInfo2.Width = 3.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0.025!
        Me.ReportInfo1.Width = 4.552!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.34895!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.04967079!
        Me.Label15.Width = 1.3021!
        '
        'Label1
        '
        Me.Label1.DataField = "ReportMonthYear"
        Me.Label1.Height = 0.2396667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.906!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ReportMonthYear"
        Me.Label1.Top = 0.135!
        Me.Label1.Width = 1.094!
        '
        'Label4
        '
        Me.Label4.Height = 0.24!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.135!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Report Month/Year:"
        Me.Label4.Top = 0.135!
        Me.Label4.Width = 1.771!
        '
        'CW115Report_201507_DetailListing
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser\Desktop\CARE Reports v.5.27.2.mdb"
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoxDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterPriorStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterPriorStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterInitialRevised, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterTwoParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterCurrentStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterCurrentStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
