<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CD9608BReport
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
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9608BReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label237 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label240 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportPeriodEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVendorNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTelephoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.IIA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text209 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text213 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text216 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text226 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text238 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text241 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text244 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text247 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text251 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text252 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text253 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text254 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text255 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text256 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text257 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text258 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text259 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text262 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text263 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportPeriodEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendorNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IIA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label186})
        Me.PageHeader.Height = 0.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label186
        '
        Me.Label186.Height = 0.4583333!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.0!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Annual Summary of Eleven- and Twelve-Year-Old Children in Child Development Divi" &
    "sion Child Care Programs"
        Me.Label186.Top = 0.0!
        Me.Label186.Width = 8.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0})
        Me.ReportHeader.Height = 0.5416667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.4583333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Development Div" &
    "ision" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CD-9608B (New 6/06)"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 2.375!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label188, Me.Label250, Me.Label195, Me.Label13, Me.txtAgencyName, Me.Label246, Me.Label245, Me.Label221, Me.Label222, Me.Label223, Me.Label225, Me.Label234, Me.Label237, Me.Label240, Me.Label243, Me.Label224, Me.Label227, Me.Label229, Me.Label231, Me.Label217, Me.Label208, Me.Label212, Me.Label215, Me.Label210, Me.Label187, Me.Label189, Me.Label190, Me.Label191, Me.Label192, Me.Label15, Me.ReportPeriodEndDate, Me.Label197, Me.Label198, Me.txtVendorNumber, Me.txtAgencyContact, Me.txtTelephoneNumber, Me.Label206, Me.IIA, Me.Label205, Me.Text209, Me.Label211, Me.Text213, Me.Label214, Me.Text216, Me.Label218, Me.Label219, Me.Label220, Me.Text226, Me.Text228, Me.Text230, Me.Text232, Me.Label233, Me.Text235, Me.Label236, Me.Text238, Me.Label239, Me.Text241, Me.Label242, Me.Text244, Me.Text247, Me.Label249, Me.Text251, Me.Text252, Me.Text253, Me.Text254, Me.Text255, Me.Text256, Me.Text257, Me.Text258, Me.Text259, Me.Text262, Me.Text263})
        Me.GroupHeader1.Height = 9.208333!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label250
        '
        Me.Label250.Height = 0.2083333!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.2083333!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Total"
        Me.Label250.Top = 8.916667!
        Me.Label250.Width = 4.916667!
        '
        'Label195
        '
        Me.Label195.Height = 0.2083333!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 4.75!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label195.Tag = ""
        Me.Label195.Text = "Reporting Period Ending:"
        Me.Label195.Top = 0.0!
        Me.Label195.Width = 1.583333!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.8333333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Legal Name of Agency"
        Me.Label13.Top = 0.4583333!
        Me.Label13.Width = 2.875!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.4166667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.875!
        Me.txtAgencyName.Width = 2.875!
        '
        'Label246
        '
        Me.Label246.Height = 0.4166667!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.2083333!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Any other reason identified by the family: Attach an additional page, if necessary" &
    "."
        Me.Label246.Top = 8.5!
        Me.Label246.Width = 4.916667!
        '
        'Label245
        '
        Me.Label245.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Height = 0.4166667!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 0.0!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label245.Tag = ""
        Me.Label245.Text = "I."
        Me.Label245.Top = 8.5!
        Me.Label245.Width = 5.1667!
        '
        'Label221
        '
        Me.Label221.Height = 0.4166667!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 0.2083333!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label221.Tag = ""
        Me.Label221.Text = "The program does not provide services when needed during the day, such as in the e" &
    "arly morning, evening, or weekend hours."
        Me.Label221.Top = 5.791667!
        Me.Label221.Width = 4.916667!
        '
        'Label222
        '
        Me.Label222.Height = 0.4166667!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 0.2083333!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label222.Tag = ""
        Me.Label222.Text = "The program is too geographically distant from the child's school of attendance."
        Me.Label222.Top = 6.208333!
        Me.Label222.Width = 4.916667!
        '
        'Label223
        '
        Me.Label223.Height = 0.4166667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 0.2083333!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "The program is too geographically distant from the family's residence."
        Me.Label223.Top = 6.625!
        Me.Label223.Width = 4.916667!
        '
        'Label225
        '
        Me.Label225.Height = 0.4166667!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.2083333!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "The program does not provide services when needed during the year, such as during " &
    "the summer or school breaks."
        Me.Label225.Top = 5.375!
        Me.Label225.Width = 4.916667!
        '
        'Label234
        '
        Me.Label234.Height = 0.4166667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.2083333!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Use of the program would create substantial transportation obstacles for the famil" &
    "y."
        Me.Label234.Top = 7.041667!
        Me.Label234.Width = 4.916667!
        '
        'Label237
        '
        Me.Label237.Height = 0.4166667!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 0.2083333!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label237.Tag = ""
        Me.Label237.Text = "A ""before or after school program"" is not located at the child's school."
        Me.Label237.Top = 7.458333!
        Me.Label237.Width = 4.916667!
        '
        'Label240
        '
        Me.Label240.Height = 0.4166667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 0.2083333!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label240.Tag = ""
        Me.Label240.Text = "The ""before or after school program"" is full and does not have an opening for the " &
    "child."
        Me.Label240.Top = 7.875!
        Me.Label240.Width = 4.916667!
        '
        'Label243
        '
        Me.Label243.Height = 0.2083333!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.2083333!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "There is not a ""before or after school program"" in the county."
        Me.Label243.Top = 8.291667!
        Me.Label243.Width = 4.916667!
        '
        'Label224
        '
        Me.Label224.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label224.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label224.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label224.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label224.Height = 0.4166667!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 0.0!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label224.Tag = ""
        Me.Label224.Text = "B."
        Me.Label224.Top = 5.791667!
        Me.Label224.Width = 5.1667!
        '
        'Label227
        '
        Me.Label227.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label227.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label227.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label227.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label227.Height = 0.4166667!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "A."
        Me.Label227.Top = 5.375!
        Me.Label227.Width = 5.1667!
        '
        'Label229
        '
        Me.Label229.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label229.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label229.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label229.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label229.Height = 0.4166667!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.0!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label229.Tag = ""
        Me.Label229.Text = "C."
        Me.Label229.Top = 6.208333!
        Me.Label229.Width = 5.1667!
        '
        'Label231
        '
        Me.Label231.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label231.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label231.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label231.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label231.Height = 0.4166667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.0!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label231.Tag = ""
        Me.Label231.Text = "D."
        Me.Label231.Top = 6.625!
        Me.Label231.Width = 5.1667!
        '
        'Label217
        '
        Me.Label217.Height = 0.2083333!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 0.0!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label217.Tag = ""
        Me.Label217.Text = "Note: The total of Section II, B., C., and D. must equal the number reported in Se" &
    "ction II A."
        Me.Label217.Top = 3.833333!
        Me.Label217.Width = 8.0!
        '
        'Label208
        '
        Me.Label208.Height = 0.625!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 0.2083333!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label208.Tag = ""
        Me.Label208.Text = "Total number of eleven- and twelve-year-old children from Section II, A. that did " &
    "not transfer to a before or after school program for any part of their child car" &
    "e needs during the reporting period."
        Me.Label208.Top = 1.958333!
        Me.Label208.Width = 5.375!
        '
        'Label212
        '
        Me.Label212.Height = 0.625!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 0.2083333!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label212.Tag = ""
        Me.Label212.Text = "Total number of eleven- and twelve-year-old children from Section II, A. that trans" &
    "ferred to a before or after school program for part of their child care needs du" &
    "ring the reporting period."
        Me.Label212.Top = 2.583333!
        Me.Label212.Width = 5.375!
        '
        'Label215
        '
        Me.Label215.Height = 0.625!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.2083333!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Total number of eleven- and twelve-year-old children from Section II, A. that trans" &
    "ferred to a before or after school program for all of their child care needs duri" &
    "ng the reporting period."
        Me.Label215.Top = 3.208333!
        Me.Label215.Width = 5.375!
        '
        'Label210
        '
        Me.Label210.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label210.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label210.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label210.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label210.Height = 0.625!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.0!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "B."
        Me.Label210.Top = 1.958333!
        Me.Label210.Width = 5.625!
        '
        'Label187
        '
        Me.Label187.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Height = 0.25!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.0!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "background-color: #EFEFEF; color: Black; font-size: 13pt; font-weight: bold; text" &
    "-align: left"
        Me.Label187.Tag = ""
        Me.Label187.Text = "Section I"
        Me.Label187.Top = 0.2083333!
        Me.Label187.Width = 8.0!
        '
        'Label188
        '
        Me.Label188.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Height = 0.25!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 0.0!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label188.Tag = ""
        Me.Label188.Text = "Agency Information"
        Me.Label188.Top = 0.2083333!
        Me.Label188.Width = 8.0!
        '
        'Label189
        '
        Me.Label189.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Height = 0.25!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.0!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "background-color: #EFEFEF; color: Black; font-size: 13pt; font-weight: bold; text" &
    "-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "Section II"
        Me.Label189.Top = 1.291667!
        Me.Label189.Width = 8.0!
        '
        'Label190
        '
        Me.Label190.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Height = 0.25!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.0!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Number of Eleven- and Twelve-Year-Old Children"
        Me.Label190.Top = 1.291667!
        Me.Label190.Width = 8.0!
        '
        'Label191
        '
        Me.Label191.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Height = 0.25!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.0!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "background-color: #EFEFEF; color: Black; font-size: 13pt; font-weight: bold; text" &
    "-align: left"
        Me.Label191.Tag = ""
        Me.Label191.Text = "Section III"
        Me.Label191.Top = 4.041667!
        Me.Label191.Width = 8.0!
        '
        'Label192
        '
        Me.Label192.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Height = 0.25!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Reasons for Remaining in a Subsidized Child Development Program"
        Me.Label192.Top = 4.041667!
        Me.Label192.Width = 8.0!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.4166667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Vendor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
        Me.Label15.Top = 0.4583333!
        Me.Label15.Width = 0.9583333!
        '
        'ReportPeriodEndDate
        '
        Me.ReportPeriodEndDate.DataField = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.Height = 0.1666667!
        Me.ReportPeriodEndDate.Left = 6.333333!
        Me.ReportPeriodEndDate.Name = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.OutputFormat = resources.GetString("ReportPeriodEndDate.OutputFormat")
        Me.ReportPeriodEndDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.ReportPeriodEndDate.Tag = ""
        Me.ReportPeriodEndDate.Text = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.Top = 0.0!
        Me.ReportPeriodEndDate.Width = 1.666667!
        '
        'Label197
        '
        Me.Label197.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Height = 0.4166667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 3.833333!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Agency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contact:"
        Me.Label197.Top = 0.4583333!
        Me.Label197.Width = 0.9583333!
        '
        'Label198
        '
        Me.Label198.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label198.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label198.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label198.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label198.Height = 0.4166667!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 3.833333!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number:"
        Me.Label198.Top = 0.875!
        Me.Label198.Width = 0.9583333!
        '
        'txtVendorNumber
        '
        Me.txtVendorNumber.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVendorNumber.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVendorNumber.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVendorNumber.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVendorNumber.CanGrow = False
        Me.txtVendorNumber.DataField = "VendorNumber"
        Me.txtVendorNumber.Height = 0.4166667!
        Me.txtVendorNumber.Left = 2.875!
        Me.txtVendorNumber.Name = "txtVendorNumber"
        Me.txtVendorNumber.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtVendorNumber.Tag = ""
        Me.txtVendorNumber.Text = "VendorNumber"
        Me.txtVendorNumber.Top = 0.875!
        Me.txtVendorNumber.Width = 0.9583333!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyContact.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyContact.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyContact.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyContact.DataField = "AgencyContact"
        Me.txtAgencyContact.Height = 0.4166667!
        Me.txtAgencyContact.Left = 4.791667!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AgencyContact"
        Me.txtAgencyContact.Top = 0.4583333!
        Me.txtAgencyContact.Width = 3.208333!
        '
        'txtTelephoneNumber
        '
        Me.txtTelephoneNumber.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTelephoneNumber.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTelephoneNumber.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTelephoneNumber.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTelephoneNumber.DataField = "TelephoneNumber"
        Me.txtTelephoneNumber.Height = 0.4166667!
        Me.txtTelephoneNumber.Left = 4.791667!
        Me.txtTelephoneNumber.Name = "txtTelephoneNumber"
        Me.txtTelephoneNumber.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTelephoneNumber.Tag = ""
        Me.txtTelephoneNumber.Text = "TelephoneNumber"
        Me.txtTelephoneNumber.Top = 0.875!
        Me.txtTelephoneNumber.Width = 3.208333!
        '
        'Label206
        '
        Me.Label206.Height = 0.4166667!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.2083333!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Total number of eleven- and twelve-year-old children in all subsidized child deve" &
    "lopment programs during the reporting period."
        Me.Label206.Top = 1.541667!
        Me.Label206.Width = 5.375!
        '
        'IIA
        '
        Me.IIA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.IIA.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.IIA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.IIA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.IIA.DataField = "IIA"
        Me.IIA.Height = 0.4166667!
        Me.IIA.Left = 5.625!
        Me.IIA.Name = "IIA"
        Me.IIA.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.IIA.Tag = ""
        Me.IIA.Text = "IIA"
        Me.IIA.Top = 1.541667!
        Me.IIA.Width = 2.375!
        '
        'Label205
        '
        Me.Label205.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label205.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label205.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label205.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label205.Height = 0.4166667!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.0!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label205.Tag = ""
        Me.Label205.Text = "A."
        Me.Label205.Top = 1.541667!
        Me.Label205.Width = 5.625!
        '
        'Text209
        '
        Me.Text209.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text209.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text209.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text209.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text209.DataField = "IIB"
        Me.Text209.Height = 0.625!
        Me.Text209.Left = 5.625!
        Me.Text209.Name = "Text209"
        Me.Text209.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text209.Tag = ""
        Me.Text209.Text = "IIB"
        Me.Text209.Top = 1.958333!
        Me.Text209.Width = 2.375!
        '
        'Label211
        '
        Me.Label211.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label211.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label211.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label211.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label211.Height = 0.625!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 0.0!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label211.Tag = ""
        Me.Label211.Text = "C."
        Me.Label211.Top = 2.583333!
        Me.Label211.Width = 5.625!
        '
        'Text213
        '
        Me.Text213.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text213.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text213.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text213.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text213.DataField = "IIC"
        Me.Text213.Height = 0.625!
        Me.Text213.Left = 5.625!
        Me.Text213.Name = "Text213"
        Me.Text213.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text213.Tag = ""
        Me.Text213.Text = "IIC"
        Me.Text213.Top = 2.583333!
        Me.Text213.Width = 2.375!
        '
        'Label214
        '
        Me.Label214.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label214.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label214.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label214.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label214.Height = 0.625!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.0!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label214.Tag = ""
        Me.Label214.Text = "D."
        Me.Label214.Top = 3.208333!
        Me.Label214.Width = 5.625!
        '
        'Text216
        '
        Me.Text216.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text216.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text216.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text216.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text216.DataField = "IID"
        Me.Text216.Height = 0.625!
        Me.Text216.Left = 5.625!
        Me.Text216.Name = "Text216"
        Me.Text216.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text216.Tag = ""
        Me.Text216.Text = "IID"
        Me.Text216.Top = 3.208333!
        Me.Text216.Width = 2.375!
        '
        'Label218
        '
        Me.Label218.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Height = 1.083333!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 0.0!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label218.Tag = ""
        Me.Label218.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reason"
        Me.Label218.Top = 4.291667!
        Me.Label218.Width = 5.166667!
        '
        'Label219
        '
        Me.Label219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label219.Height = 1.083333!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 5.166667!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label219.Tag = ""
        Me.Label219.Text = "Number of Children Remaining for Part of the Day Because:"
        Me.Label219.Top = 4.291667!
        Me.Label219.Width = 1.416667!
        '
        'Label220
        '
        Me.Label220.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label220.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label220.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label220.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label220.Height = 1.083333!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 6.583333!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Number of Children Remaining for All of the Day Because:"
        Me.Label220.Top = 4.291667!
        Me.Label220.Width = 1.416667!
        '
        'Text226
        '
        Me.Text226.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.CanGrow = False
        Me.Text226.DataField = "IIIAPart"
        Me.Text226.Height = 0.4166667!
        Me.Text226.Left = 5.166667!
        Me.Text226.Name = "Text226"
        Me.Text226.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text226.Tag = ""
        Me.Text226.Text = "IIIAPart"
        Me.Text226.Top = 5.375!
        Me.Text226.Width = 1.416667!
        '
        'Text228
        '
        Me.Text228.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.CanGrow = False
        Me.Text228.DataField = "IIIBPart"
        Me.Text228.Height = 0.4166667!
        Me.Text228.Left = 5.166667!
        Me.Text228.Name = "Text228"
        Me.Text228.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text228.Tag = ""
        Me.Text228.Text = "IIIBPart"
        Me.Text228.Top = 5.791667!
        Me.Text228.Width = 1.416667!
        '
        'Text230
        '
        Me.Text230.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.CanGrow = False
        Me.Text230.DataField = "IIICPart"
        Me.Text230.Height = 0.4166667!
        Me.Text230.Left = 5.166667!
        Me.Text230.Name = "Text230"
        Me.Text230.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text230.Tag = ""
        Me.Text230.Text = "IIICPart"
        Me.Text230.Top = 6.208333!
        Me.Text230.Width = 1.416667!
        '
        'Text232
        '
        Me.Text232.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.CanGrow = False
        Me.Text232.DataField = "IIIDPart"
        Me.Text232.Height = 0.4166667!
        Me.Text232.Left = 5.166667!
        Me.Text232.Name = "Text232"
        Me.Text232.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text232.Tag = ""
        Me.Text232.Text = "IIIDPart"
        Me.Text232.Top = 6.625!
        Me.Text232.Width = 1.416667!
        '
        'Label233
        '
        Me.Label233.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label233.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label233.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label233.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label233.Height = 0.4166667!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 0.0!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label233.Tag = ""
        Me.Label233.Text = "E."
        Me.Label233.Top = 7.041667!
        Me.Label233.Width = 5.1667!
        '
        'Text235
        '
        Me.Text235.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.CanGrow = False
        Me.Text235.DataField = "IIIEPart"
        Me.Text235.Height = 0.4166667!
        Me.Text235.Left = 5.166667!
        Me.Text235.Name = "Text235"
        Me.Text235.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text235.Tag = ""
        Me.Text235.Text = "IIIEPart"
        Me.Text235.Top = 7.041667!
        Me.Text235.Width = 1.416667!
        '
        'Label236
        '
        Me.Label236.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label236.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label236.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label236.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label236.Height = 0.4166667!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 0.0!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label236.Tag = ""
        Me.Label236.Text = "F."
        Me.Label236.Top = 7.458333!
        Me.Label236.Width = 5.1667!
        '
        'Text238
        '
        Me.Text238.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.CanGrow = False
        Me.Text238.DataField = "IIIFPart"
        Me.Text238.Height = 0.4166667!
        Me.Text238.Left = 5.166667!
        Me.Text238.Name = "Text238"
        Me.Text238.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text238.Tag = ""
        Me.Text238.Text = "IIIFPart"
        Me.Text238.Top = 7.458333!
        Me.Text238.Width = 1.416667!
        '
        'Label239
        '
        Me.Label239.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Height = 0.4166667!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 0.0!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label239.Tag = ""
        Me.Label239.Text = "G."
        Me.Label239.Top = 7.875!
        Me.Label239.Width = 5.1667!
        '
        'Text241
        '
        Me.Text241.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text241.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text241.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text241.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text241.CanGrow = False
        Me.Text241.DataField = "IIIGPart"
        Me.Text241.Height = 0.4166667!
        Me.Text241.Left = 5.166667!
        Me.Text241.Name = "Text241"
        Me.Text241.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text241.Tag = ""
        Me.Text241.Text = "IIIGPart"
        Me.Text241.Top = 7.875!
        Me.Text241.Width = 1.416667!
        '
        'Label242
        '
        Me.Label242.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label242.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label242.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label242.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label242.Height = 0.2083333!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0.0!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label242.Tag = ""
        Me.Label242.Text = "H."
        Me.Label242.Top = 8.291667!
        Me.Label242.Width = 5.1667!
        '
        'Text244
        '
        Me.Text244.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text244.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text244.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text244.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text244.CanGrow = False
        Me.Text244.DataField = "IIIHPart"
        Me.Text244.Height = 0.2083333!
        Me.Text244.Left = 5.166667!
        Me.Text244.Name = "Text244"
        Me.Text244.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text244.Tag = ""
        Me.Text244.Text = "IIIHPart"
        Me.Text244.Top = 8.291667!
        Me.Text244.Width = 1.416667!
        '
        'Text247
        '
        Me.Text247.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text247.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text247.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text247.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text247.CanGrow = False
        Me.Text247.DataField = "IIIIPart"
        Me.Text247.Height = 0.4166667!
        Me.Text247.Left = 5.166667!
        Me.Text247.Name = "Text247"
        Me.Text247.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text247.Tag = ""
        Me.Text247.Text = "IIIIPart"
        Me.Text247.Top = 8.5!
        Me.Text247.Width = 1.416667!
        '
        'Label249
        '
        Me.Label249.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Height = 0.2083333!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 0.0!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label249.Tag = ""
        Me.Label249.Text = "J."
        Me.Label249.Top = 8.916667!
        Me.Label249.Width = 5.166667!
        '
        'Text251
        '
        Me.Text251.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text251.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text251.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text251.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text251.CanGrow = False
        Me.Text251.DataField = "IIIAAll"
        Me.Text251.Height = 0.4166667!
        Me.Text251.Left = 6.583333!
        Me.Text251.Name = "Text251"
        Me.Text251.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text251.Tag = ""
        Me.Text251.Text = "IIIAAll"
        Me.Text251.Top = 5.375!
        Me.Text251.Width = 1.416667!
        '
        'Text252
        '
        Me.Text252.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text252.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text252.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text252.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text252.CanGrow = False
        Me.Text252.DataField = "IIIBAll"
        Me.Text252.Height = 0.4166667!
        Me.Text252.Left = 6.583333!
        Me.Text252.Name = "Text252"
        Me.Text252.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text252.Tag = ""
        Me.Text252.Text = "IIIBAll"
        Me.Text252.Top = 5.791667!
        Me.Text252.Width = 1.416667!
        '
        'Text253
        '
        Me.Text253.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text253.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text253.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text253.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text253.CanGrow = False
        Me.Text253.DataField = "IIICAll"
        Me.Text253.Height = 0.4166667!
        Me.Text253.Left = 6.583333!
        Me.Text253.Name = "Text253"
        Me.Text253.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text253.Tag = ""
        Me.Text253.Text = "IIICAll"
        Me.Text253.Top = 6.208333!
        Me.Text253.Width = 1.416667!
        '
        'Text254
        '
        Me.Text254.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text254.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text254.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text254.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text254.CanGrow = False
        Me.Text254.DataField = "IIIDAll"
        Me.Text254.Height = 0.4166667!
        Me.Text254.Left = 6.583333!
        Me.Text254.Name = "Text254"
        Me.Text254.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text254.Tag = ""
        Me.Text254.Text = "IIIDAll"
        Me.Text254.Top = 6.625!
        Me.Text254.Width = 1.416667!
        '
        'Text255
        '
        Me.Text255.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text255.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text255.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text255.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text255.CanGrow = False
        Me.Text255.DataField = "IIIEAll"
        Me.Text255.Height = 0.4166667!
        Me.Text255.Left = 6.583333!
        Me.Text255.Name = "Text255"
        Me.Text255.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text255.Tag = ""
        Me.Text255.Text = "IIIEAll"
        Me.Text255.Top = 7.041667!
        Me.Text255.Width = 1.416667!
        '
        'Text256
        '
        Me.Text256.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text256.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text256.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text256.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text256.CanGrow = False
        Me.Text256.DataField = "IIIFAll"
        Me.Text256.Height = 0.4166667!
        Me.Text256.Left = 6.583333!
        Me.Text256.Name = "Text256"
        Me.Text256.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text256.Tag = ""
        Me.Text256.Text = "IIIFAll"
        Me.Text256.Top = 7.458333!
        Me.Text256.Width = 1.416667!
        '
        'Text257
        '
        Me.Text257.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text257.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text257.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text257.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text257.CanGrow = False
        Me.Text257.DataField = "IIIGAll"
        Me.Text257.Height = 0.4166667!
        Me.Text257.Left = 6.583333!
        Me.Text257.Name = "Text257"
        Me.Text257.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text257.Tag = ""
        Me.Text257.Text = "IIIGAll"
        Me.Text257.Top = 7.875!
        Me.Text257.Width = 1.416667!
        '
        'Text258
        '
        Me.Text258.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text258.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text258.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text258.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text258.CanGrow = False
        Me.Text258.DataField = "IIIHAll"
        Me.Text258.Height = 0.2083333!
        Me.Text258.Left = 6.583333!
        Me.Text258.Name = "Text258"
        Me.Text258.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text258.Tag = ""
        Me.Text258.Text = "IIIHAll"
        Me.Text258.Top = 8.291667!
        Me.Text258.Width = 1.416667!
        '
        'Text259
        '
        Me.Text259.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text259.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text259.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text259.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text259.CanGrow = False
        Me.Text259.DataField = "IIIIAll"
        Me.Text259.Height = 0.4166667!
        Me.Text259.Left = 6.583333!
        Me.Text259.Name = "Text259"
        Me.Text259.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text259.Tag = ""
        Me.Text259.Text = "IIIIAll"
        Me.Text259.Top = 8.5!
        Me.Text259.Width = 1.416667!
        '
        'Text262
        '
        Me.Text262.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text262.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text262.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text262.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text262.CanGrow = False
        Me.Text262.DataField = "=IIIAPart+IIIBPart+IIICPart+IIIDPart+IIIEPart+IIIFPart+IIIGPart+IIIHPart+IIIIPa" &
    "rt"
        Me.Text262.Height = 0.2083333!
        Me.Text262.Left = 5.166667!
        Me.Text262.Name = "Text262"
        Me.Text262.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text262.Tag = ""
        Me.Text262.Text = "=[IIIAPart]+[IIIBPart]+[IIICPart]+[IIIDPart]+[IIIEPart]+[IIIFPart]+[IIIGPart]+[II" &
    "IHPart]+[IIIIPart]"
        Me.Text262.Top = 8.916667!
        Me.Text262.Width = 1.416667!
        '
        'Text263
        '
        Me.Text263.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text263.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text263.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text263.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text263.CanGrow = False
        Me.Text263.DataField = "=IIIAAll+IIIBAll+IIICAll+IIIDAll+IIIEAll+IIIFAll+IIIGAll+IIIHAll+IIIIAll"
        Me.Text263.Height = 0.2083333!
        Me.Text263.Left = 6.583333!
        Me.Text263.Name = "Text263"
        Me.Text263.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.Text263.Tag = ""
        Me.Text263.Text = "=[IIIAAll]+[IIIBAll]+[IIICAll]+[IIIDAll]+[IIIEAll]+[IIIFAll]+[IIIGAll]+[IIIHAll]" &
    "+[IIIIAll]"
        Me.Text263.Top = 8.916667!
        Me.Text263.Width = 1.416667!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TextBox1})
        Me.GroupFooter1.Height = 3.625!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: #EFEFEF; color: Black; font-size: 13pt; font-weight: bold; text" &
    "-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Section IV"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 8.0!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Total Estimated Savings"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 8.0!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 3.375!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Top = 0.25!
        Me.Label3.Width = 8.0!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.5416667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.333333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Section IV  Total Estimated Savings"
        Me.Label4.Top = 2.958333!
        Me.Label4.Width = 3.166667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "TotalEstimatedSavings"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 4.375!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "TotalEstimatedSavings"
        Me.TextBox1.Top = 3.208333!
        Me.TextBox1.Width = 3.083333!
        '
        'CD9608BReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9608B]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportPeriodEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendorNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IIA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label237 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label208 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ReportPeriodEndDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtVendorNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTelephoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents IIA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text209 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text213 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text216 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text226 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text228 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text230 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text232 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text235 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text238 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text241 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text244 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text247 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text251 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text252 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text253 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text254 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text255 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text256 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text257 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text258 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text259 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text262 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text263 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
