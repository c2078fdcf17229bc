<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports Designer uses the following method to create a document.
    'Modification of the following procedure using the code editor is not recommended.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderEnrollmentReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.City = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EnrollmentCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line159 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalEnrollmentPercent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtmaxEnrollTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtActualEnrollTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line234 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnrollmentCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEnrollmentPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmaxEnrollTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActualEnrollTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.City, Me.EnrollmentCount, Me.TextBox1, Me.TextBox2})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 1.5!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 2.5!
        '
        'City
        '
        Me.City.DataField = "ProviderID"
        Me.City.Height = 0.1666667!
        Me.City.Left = 0.187!
        Me.City.Name = "City"
        Me.City.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.City.Tag = ""
        Me.City.Text = "Provider ID"
        Me.City.Top = 0.0!
        Me.City.Width = 1.313!
        '
        'EnrollmentCount
        '
        Me.EnrollmentCount.DataField = "MaximumEnrollment"
        Me.EnrollmentCount.Height = 0.1666667!
        Me.EnrollmentCount.Left = 4.047!
        Me.EnrollmentCount.Name = "EnrollmentCount"
        Me.EnrollmentCount.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 0"
        Me.EnrollmentCount.Tag = ""
        Me.EnrollmentCount.Text = "EnrollmentCount"
        Me.EnrollmentCount.Top = 0.01!
        Me.EnrollmentCount.Width = 0.9375!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ActualEnrollment"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Actual Enrollment"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.5!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "PercentOfMaxEnrollment"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.557!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Actual Enrollment"
        Me.TextBox2.Top = 0.01!
        Me.TextBox2.Width = 2.067!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "GroupByLabel"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.1512918!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-style: italic; font-weight: normal; text-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CARE"
        Me.TextBox3.Top = 0.02083333!
        Me.TextBox3.Width = 7.848708!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.1512918!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02916667!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.021!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Line2})
        Me.ReportHeader1.Height = 0.4305556!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.375!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Enrollment Count Report"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 5.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.375!
        Me.Line1.Width = 8.625!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.625!
        Me.Line1.Y1 = 0.375!
        Me.Line1.Y2 = 0.375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.4166667!
        Me.Line2.Width = 8.625!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 8.625!
        Me.Line2.Y1 = 0.4166667!
        Me.Line2.Y2 = 0.4166667!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line159, Me.Line160, Me.Label158, Me.txtTotalEnrollmentPercent, Me.txtmaxEnrollTotal, Me.txtActualEnrollTotal})
        Me.ReportFooter1.Height = 0.5525415!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Line159
        '
        Me.Line159.Height = 0.0!
        Me.Line159.Left = 1.54!
        Me.Line159.LineWeight = 2.0!
        Me.Line159.Name = "Line159"
        Me.Line159.Tag = ""
        Me.Line159.Top = 0.112!
        Me.Line159.Width = 7.073!
        Me.Line159.X1 = 1.54!
        Me.Line159.X2 = 8.613!
        Me.Line159.Y1 = 0.112!
        Me.Line159.Y2 = 0.112!
        '
        'Line160
        '
        Me.Line160.Height = 0.0!
        Me.Line160.Left = 1.54!
        Me.Line160.LineWeight = 2.0!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 0.06199998!
        Me.Line160.Width = 7.073!
        Me.Line160.X1 = 1.54!
        Me.Line160.X2 = 8.613!
        Me.Line160.Y1 = 0.06199998!
        Me.Line160.Y2 = 0.06199998!
        '
        'Label158
        '
        Me.Label158.Height = 0.2083333!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 2.464!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label158.Tag = ""
        Me.Label158.Text = "Report Total:"
        Me.Label158.Top = 0.208!
        Me.Label158.Width = 1.583333!
        '
        'txtTotalEnrollmentPercent
        '
        Me.txtTotalEnrollmentPercent.DataField = ""
        Me.txtTotalEnrollmentPercent.Height = 0.2083333!
        Me.txtTotalEnrollmentPercent.Left = 7.0!
        Me.txtTotalEnrollmentPercent.Name = "txtTotalEnrollmentPercent"
        Me.txtTotalEnrollmentPercent.OutputFormat = resources.GetString("txtTotalEnrollmentPercent.OutputFormat")
        Me.txtTotalEnrollmentPercent.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtTotalEnrollmentPercent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalEnrollmentPercent.Tag = ""
        Me.txtTotalEnrollmentPercent.Text = "ActualEnrollmentTotal"
        Me.txtTotalEnrollmentPercent.Top = 0.208!
        Me.txtTotalEnrollmentPercent.Width = 1.613!
        '
        'txtmaxEnrollTotal
        '
        Me.txtmaxEnrollTotal.DataField = "MaximumEnrollment"
        Me.txtmaxEnrollTotal.DistinctField = ""
        Me.txtmaxEnrollTotal.Height = 0.208!
        Me.txtmaxEnrollTotal.Left = 4.297!
        Me.txtmaxEnrollTotal.Name = "txtmaxEnrollTotal"
        Me.txtmaxEnrollTotal.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold" &
    "; text-align: center; ddo-char-set: 0"
        Me.txtmaxEnrollTotal.SummaryGroup = ""
        Me.txtmaxEnrollTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtmaxEnrollTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtmaxEnrollTotal.Tag = ""
        Me.txtmaxEnrollTotal.Text = "=Nz([Balance],0)"
        Me.txtmaxEnrollTotal.Top = 0.208!
        Me.txtmaxEnrollTotal.Width = 0.5416665!
        '
        'txtActualEnrollTotal
        '
        Me.txtActualEnrollTotal.DataField = "ActualEnrollment"
        Me.txtActualEnrollTotal.DistinctField = ""
        Me.txtActualEnrollTotal.Height = 0.208!
        Me.txtActualEnrollTotal.Left = 5.5!
        Me.txtActualEnrollTotal.Name = "txtActualEnrollTotal"
        Me.txtActualEnrollTotal.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold" &
    "; text-align: center; ddo-char-set: 0"
        Me.txtActualEnrollTotal.SummaryGroup = ""
        Me.txtActualEnrollTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtActualEnrollTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtActualEnrollTotal.Tag = ""
        Me.txtActualEnrollTotal.Text = "=Nz([Balance],0)"
        Me.txtActualEnrollTotal.Top = 0.208!
        Me.txtActualEnrollTotal.Width = 0.5416667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label214, Me.Label215, Me.Label219, Me.Label220, Me.Label222, Me.Line234})
        Me.GroupHeader1.Height = 0.5!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label214
        '
        Me.Label214.Height = 0.1659722!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.5!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label214.Tag = ""
        Me.Label214.Text = "Provider Name"
        Me.Label214.Top = 0.302!
        Me.Label214.Width = 2.5!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.187!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Provider ID"
        Me.Label215.Top = 0.302!
        Me.Label215.Width = 1.353472!
        '
        'Label219
        '
        Me.Label219.Height = 0.423!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 4.047!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; vertical-ali" &
    "gn: middle"
        Me.Label219.Tag = ""
        Me.Label219.Text = "Maximum Enrollment    "
        Me.Label219.Top = 0.115!
        Me.Label219.Width = 0.9479167!
        '
        'Label220
        '
        Me.Label220.Height = 0.423!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 5.0!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Actual Enrollment Count"
        Me.Label220.Top = 0.18!
        Me.Label220.Width = 1.484!
        '
        'Label222
        '
        Me.Label222.Height = 0.4270833!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 6.557!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Percentage of Max Enrollment to Monthly Enrollment"
        Me.Label222.Top = 0.18!
        Me.Label222.Width = 2.067792!
        '
        'Line234
        '
        Me.Line234.Height = 0.0003333092!
        Me.Line234.Left = 0.119792!
        Me.Line234.LineWeight = 0.0!
        Me.Line234.Name = "Line234"
        Me.Line234.Tag = ""
        Me.Line234.Top = 0.458!
        Me.Line234.Width = 8.505208!
        Me.Line234.X1 = 0.119792!
        Me.Line234.X2 = 8.625!
        Me.Line234.Y1 = 0.4583333!
        Me.Line234.Y2 = 0.458!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderEnrollmentReport
        '
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.624792!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnrollmentCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEnrollmentPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmaxEnrollTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualEnrollTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line234 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents City As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents EnrollmentCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line159 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line160 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotalEnrollmentPercent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtmaxEnrollTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActualEnrollTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
