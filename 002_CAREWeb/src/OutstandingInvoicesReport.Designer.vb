<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OutstandingInvoicesReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OutstandingInvoicesReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtServiceMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAmountOutstanding = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtReportOutstandingTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PrimaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountOutstanding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportOutstandingTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtScheduleID, Me.txtChildID, Me.txtChildName, Me.txtProviderID, Me.txtProviderName, Me.txtServiceMonth, Me.txtAmountOutstanding, Me.TextBox1, Me.TextBox2})
        Me.Detail.Height = 0.1753334!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtScheduleID
        '
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 0.124!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.0!
        Me.txtScheduleID.Width = 0.5833333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.7490003!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.4589998!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.25!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "Child Name"
        Me.txtChildName.Top = 2.980232E-08!
        Me.txtChildName.Width = 1.216333!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 2.466333!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0003333613!
        Me.txtProviderID.Width = 0.5236672!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 3.048333!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0003332421!
        Me.txtProviderName.Width = 1.199667!
        '
        'txtServiceMonth
        '
        Me.txtServiceMonth.DataField = "ServiceMonth"
        Me.txtServiceMonth.Height = 0.1666667!
        Me.txtServiceMonth.Left = 6.0!
        Me.txtServiceMonth.Name = "txtServiceMonth"
        Me.txtServiceMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtServiceMonth.Tag = ""
        Me.txtServiceMonth.Text = "ServiceMonth"
        Me.txtServiceMonth.Top = 0.0!
        Me.txtServiceMonth.Width = 0.5833333!
        '
        'txtAmountOutstanding
        '
        Me.txtAmountOutstanding.DataField = "Total"
        Me.txtAmountOutstanding.Height = 0.1666667!
        Me.txtAmountOutstanding.Left = 6.625!
        Me.txtAmountOutstanding.Name = "txtAmountOutstanding"
        Me.txtAmountOutstanding.OutputFormat = "$#,##0.00"
        Me.txtAmountOutstanding.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtAmountOutstanding.Tag = ""
        Me.txtAmountOutstanding.Text = "Total"
        Me.txtAmountOutstanding.Top = 0.0!
        Me.txtAmountOutstanding.Width = 0.8740005!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderEmail"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.248!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderEmail"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.9019995!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderPhone"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 5.15!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderPhone"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.8499994!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrintDate, Me.txtPageNumber, Me.Line2, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPrintDate
        '
        Me.txtPrintDate.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.txtPrintDate.Height = 0.2!
        Me.txtPrintDate.Left = 0.0!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.txtPrintDate.Top = 0.0!
        Me.txtPrintDate.Width = 3.114!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 3.937!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.txtPageNumber.Top = 0.0!
        Me.txtPageNumber.Width = 3.563!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.499306!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.499306!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.371708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line7, Me.Line8})
        Me.ReportHeader.Height = 0.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Outstanding Invoices"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 3.541667!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 7.499306!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 7.499306!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 7.499306!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 7.499306!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReportOutstandingTotal, Me.Label35})
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtReportOutstandingTotal
        '
        Me.txtReportOutstandingTotal.DataField = "Total"
        Me.txtReportOutstandingTotal.DistinctField = "Total"
        Me.txtReportOutstandingTotal.Height = 0.1666667!
        Me.txtReportOutstandingTotal.Left = 6.625!
        Me.txtReportOutstandingTotal.Name = "txtReportOutstandingTotal"
        Me.txtReportOutstandingTotal.OutputFormat = "$#,##0.00"
        Me.txtReportOutstandingTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: right"
        Me.txtReportOutstandingTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtReportOutstandingTotal.Tag = ""
        Me.txtReportOutstandingTotal.Text = "Grand Total"
        Me.txtReportOutstandingTotal.Top = 0.04166667!
        Me.txtReportOutstandingTotal.Width = 0.8740005!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.625!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Total Outstanding for Report:"
        Me.Label35.Top = 0.042!
        Me.Label35.Width = 1.958333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyID, Me.PrimaryName, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label10, Me.Label11, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.4559167!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0.583!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0.0!
        Me.FamilyID.Width = 0.5833333!
        '
        'PrimaryName
        '
        Me.PrimaryName.DataField = "FamilyName"
        Me.PrimaryName.Height = 0.1666667!
        Me.PrimaryName.Left = 1.208!
        Me.PrimaryName.Name = "PrimaryName"
        Me.PrimaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.PrimaryName.Tag = ""
        Me.PrimaryName.Text = "FamilyName"
        Me.PrimaryName.Top = 0.0!
        Me.PrimaryName.Width = 4.656!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.03200001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Family:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.5100001!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.124!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Sched. ID"
        Me.Label2.Top = 0.26!
        Me.Label2.Width = 0.5829999!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7069998!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child ID"
        Me.Label3.Top = 0.26!
        Me.Label3.Width = 0.5010003!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.208!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child Name"
        Me.Label4.Top = 0.26!
        Me.Label4.Width = 1.258!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.466!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Prov. ID"
        Me.Label5.Top = 0.2600001!
        Me.Label5.Width = 0.5240002!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.048!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Provider Name"
        Me.Label6.Top = 0.26!
        Me.Label6.Width = 1.2!
        '
        'Label7
        '
        Me.Label7.Height = 0.3226666!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Service Month"
        Me.Label7.Top = 0.104!
        Me.Label7.Width = 0.5829997!
        '
        'Label8
        '
        Me.Label8.Height = 0.3226666!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: " &
    "1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Amount Outstanding"
        Me.Label8.Top = 0.104!
        Me.Label8.Width = 0.9170003!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.248!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Prov. Email"
        Me.Label10.Top = 0.26!
        Me.Label10.Width = 1.017!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.15!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Prov. Phone"
        Me.Label11.Top = 0.26!
        Me.Label11.Width = 0.85!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.124!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.427!
        Me.Line1.Width = 7.375306!
        Me.Line1.X1 = 0.124!
        Me.Line1.X2 = 7.499306!
        Me.Line1.Y1 = 0.427!
        Me.Line1.Y2 = 0.427!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubTotal, Me.Label9, Me.Line16})
        Me.FamilyIDFooter.Height = 0.28125!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'SubTotal
        '
        Me.SubTotal.DataField = "Total"
        Me.SubTotal.DistinctField = "Total"
        Me.SubTotal.Height = 0.1666667!
        Me.SubTotal.Left = 6.583001!
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.OutputFormat = "$#,##0.00"
        Me.SubTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 1"
        Me.SubTotal.SummaryGroup = "FamilyIDHeader"
        Me.SubTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.SubTotal.Tag = ""
        Me.SubTotal.Text = "SubTotal"
        Me.SubTotal.Top = 0.052!
        Me.SubTotal.Width = 0.9160004!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: " &
    "1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Total Outstanding for Family:"
        Me.Label9.Top = 0.052!
        Me.Label9.Width = 1.916!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.219!
        Me.Line16.Width = 7.499306!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.499306!
        Me.Line16.Y1 = 0.219!
        Me.Line16.Y2 = 0.219!
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0.0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0.0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.DataField = "PrimaryFirstName"
        Me.PrimaryFirstNameHeader.Height = 0.0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0.0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'OutstandingInvoicesReport
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" &
    "ts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptOutstandingInvoices]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountOutstanding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportOutstandingTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtServiceMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAmountOutstanding As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtReportOutstandingTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PrimaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
