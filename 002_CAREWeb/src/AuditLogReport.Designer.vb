<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AuditLogReport
	Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuditLogReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtAuditLogDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAuditLogItem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAuditLogAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAuditLogDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalEncumb = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AuditLogCategory = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuditLogDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuditLogItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuditLogAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuditLogDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditLogCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line2, Me.Line3, Me.Label2, Me.Line4, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7})
        Me.PageHeader.Height = 0.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.4271!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Times New Roman; font-size: 24pt; ddo-char-set: 1"
        Me.Label1.Text = "Audit Log Report"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.4063!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.437!
        Me.Line2.Width = 10.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.0!
        Me.Line2.Y1 = 0.437!
        Me.Line2.Y2 = 0.437!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.4995!
        Me.Line3.Width = 10.0!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.0!
        Me.Line3.Y1 = 0.4995!
        Me.Line3.Y2 = 0.4995!
        '
        'Label2
        '
        Me.Label2.Height = 0.22!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label2.Text = "Log Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.Top = 0.5833!
        Me.Label2.Width = 1.5!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.844!
        Me.Line4.Width = 10.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.0!
        Me.Line4.Y1 = 0.844!
        Me.Line4.Y2 = 0.844!
        '
        'Label3
        '
        Me.Label3.Height = 0.22!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "Category/Item" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 0.583!
        Me.Label3.Width = 1.208!
        '
        'Label4
        '
        Me.Label4.Height = 0.22!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.708!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "Action" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label4.Top = 0.583!
        Me.Label4.Width = 0.9170001!
        '
        'Label5
        '
        Me.Label5.Height = 0.22!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.625!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "ID/Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.Top = 0.583!
        Me.Label5.Width = 1.792!
        '
        'Label6
        '
        Me.Label6.Height = 0.22!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.417!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label6.Text = "Detail" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Top = 0.583!
        Me.Label6.Width = 2.958!
        '
        'Label7
        '
        Me.Label7.Height = 0.22!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 8.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label7.Text = "User" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label7.Top = 0.583!
        Me.Label7.Width = 1.625!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAuditLogDate, Me.txtAuditLogItem, Me.txtAuditLogAction, Me.txtAuditLogDetail, Me.TotalEncumb, Me.txtUserName, Me.AuditLogCategory, Me.ID, Me.txtName, Me.Line29})
        Me.Detail1.Height = 0.4583333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtAuditLogDate
        '
        Me.txtAuditLogDate.DataField = "AuditLogDate"
        Me.txtAuditLogDate.Height = 0.1666667!
        Me.txtAuditLogDate.Left = 0.01041667!
        Me.txtAuditLogDate.Name = "txtAuditLogDate"
        Me.txtAuditLogDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtAuditLogDate.Tag = ""
        Me.txtAuditLogDate.Text = "AuditLogDate"
        Me.txtAuditLogDate.Top = 0.04166667!
        Me.txtAuditLogDate.Width = 1.489583!
        '
        'txtAuditLogItem
        '
        Me.txtAuditLogItem.DataField = "AuditLogItem"
        Me.txtAuditLogItem.Height = 0.1666667!
        Me.txtAuditLogItem.Left = 1.5!
        Me.txtAuditLogItem.Name = "txtAuditLogItem"
        Me.txtAuditLogItem.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtAuditLogItem.Tag = ""
        Me.txtAuditLogItem.Text = "AuditLogItem"
        Me.txtAuditLogItem.Top = 0.2083333!
        Me.txtAuditLogItem.Width = 1.208333!
        '
        'txtAuditLogAction
        '
        Me.txtAuditLogAction.DataField = "AuditLogAction"
        Me.txtAuditLogAction.Height = 0.1666667!
        Me.txtAuditLogAction.Left = 2.708333!
        Me.txtAuditLogAction.Name = "txtAuditLogAction"
        Me.txtAuditLogAction.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtAuditLogAction.Tag = ""
        Me.txtAuditLogAction.Text = "AuditLogAction"
        Me.txtAuditLogAction.Top = 0.04166667!
        Me.txtAuditLogAction.Width = 0.9166667!
        '
        'txtAuditLogDetail
        '
        Me.txtAuditLogDetail.DataField = "AuditLogDetail"
        Me.txtAuditLogDetail.Height = 0.3333333!
        Me.txtAuditLogDetail.Left = 5.416667!
        Me.txtAuditLogDetail.Name = "txtAuditLogDetail"
        Me.txtAuditLogDetail.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtAuditLogDetail.Tag = ""
        Me.txtAuditLogDetail.Text = "AuditLogDetail"
        Me.txtAuditLogDetail.Top = 0.04166667!
        Me.txtAuditLogDetail.Width = 2.958333!
        '
        'TotalEncumb
        '
        Me.TotalEncumb.DataField = "UserID"
        Me.TotalEncumb.Height = 0.1666667!
        Me.TotalEncumb.Left = 8.375!
        Me.TotalEncumb.Name = "TotalEncumb"
        Me.TotalEncumb.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.TotalEncumb.Tag = ""
        Me.TotalEncumb.Text = "UserID"
        Me.TotalEncumb.Top = 0.04166667!
        Me.TotalEncumb.Width = 0.5416667!
        '
        'txtUserName
        '
        Me.txtUserName.DataField = "UserName"
        Me.txtUserName.Height = 0.1666667!
        Me.txtUserName.Left = 8.375!
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtUserName.Tag = ""
        Me.txtUserName.Text = "=FixName([FirstName],[LastName],2)"
        Me.txtUserName.Top = 0.2083333!
        Me.txtUserName.Width = 1.625!
        '
        'AuditLogCategory
        '
        Me.AuditLogCategory.DataField = "AuditLogCategory"
        Me.AuditLogCategory.Height = 0.1666667!
        Me.AuditLogCategory.Left = 1.5!
        Me.AuditLogCategory.Name = "AuditLogCategory"
        Me.AuditLogCategory.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.AuditLogCategory.Tag = ""
        Me.AuditLogCategory.Text = "AuditLogCategory"
        Me.AuditLogCategory.Top = 0.04166667!
        Me.AuditLogCategory.Width = 1.208333!
        '
        'ID
        '
        Me.ID.DataField = "ID"
        Me.ID.Height = 0.1666667!
        Me.ID.Left = 3.625!
        Me.ID.Name = "ID"
        Me.ID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.ID.Tag = ""
        Me.ID.Text = "ID"
        Me.ID.Top = 0.04166667!
        Me.ID.Width = 1.791667!
        '
        'txtName
        '
        Me.txtName.DataField = "Name"
        Me.txtName.Height = 0.1666667!
        Me.txtName.Left = 3.625!
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtName.Tag = ""
        Me.txtName.Text = "Name"
        Me.txtName.Top = 0.2083333!
        Me.txtName.Width = 1.791667!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.0!
        Me.Line29.LineColor = System.Drawing.Color.Navy
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.4166667!
        Me.Line29.Width = 10.0!
        Me.Line29.X1 = 0.0!
        Me.Line29.X2 = 10.0!
        Me.Line29.Y1 = 0.4166667!
        Me.Line29.Y2 = 0.4166667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line1, Me.Label15})
        Me.PageFooter1.Height = 0.3542!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1875!
        Me.ReportInfo2.Left = 6.4583!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: righ" &
    "t; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.1667!
        Me.ReportInfo2.Width = 3.5!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1875!
        Me.ReportInfo1.Left = 0.0417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.1667!
        Me.ReportInfo1.Width = 3.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.052!
        Me.Line1.Width = 10.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.0!
        Me.Line1.Y1 = 0.052!
        Me.Line1.Y2 = 0.052!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text23, Me.Label24})
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text23
        '
        Me.Text23.DataField = "AuditLogItem"
        Me.Text23.Height = 0.1979167!
        Me.Text23.Left = 1.270833!
        Me.Text23.Name = "Text23"
        Me.Text23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text23.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text23.Tag = ""
        Me.Text23.Text = "=Count([AuditLogItem])"
        Me.Text23.Top = 0.0!
        Me.Text23.Width = 2.135417!
        '
        'Label24
        '
        Me.Label24.Height = 0.2291667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label24.Tag = "DetachedLabel"
        Me.Label24.Text = "Total Items:"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 1.239583!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.349!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.162!
        Me.Label15.Width = 1.3021!
        '
        'AuditLogReport
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CareRe" &
    "ports2000.mdb"
        oleDBDataSource1.SQL = "Select * from [qrptAuditLog]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuditLogDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuditLogItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuditLogAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuditLogDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditLogCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtAuditLogDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAuditLogItem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAuditLogAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAuditLogDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalEncumb As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AuditLogCategory As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
