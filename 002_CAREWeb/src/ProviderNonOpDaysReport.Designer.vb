<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNonOpDaysReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'This method is required by the Visual Studio ActiveReports Designer
    'It can be modified using the Visual Studio ActiveReports Designer.

    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNonOpDaysReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUpdateUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.500333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider Non Operational Days Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.723!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.427!
        Me.Line19.Width = 10.5!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 10.5!
        Me.Line19.Y1 = 0.427!
        Me.Line19.Y2 = 0.427!
        '
        'Line20
        '
        Me.Line20.Height = 0.0003333092!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.4686667!
        Me.Line20.Width = 10.5!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 10.5!
        Me.Line20.Y1 = 0.469!
        Me.Line20.Y2 = 0.4686667!
        '
        'Label2
        '
        Me.Label2.DataField = " Reimbursed"
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 9.469001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = " Reimbursed"
        Me.Label2.Text = " Reimbursed"
        Me.Label2.Top = 0.375!
        Me.Label2.Width = 0.8809986!
        '
        'Label0
        '
        Me.Label0.Height = 0.2083333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.108!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label0.Tag = "DetachedLabel"
        Me.Label0.Text = "Date"
        Me.Label0.Top = 0.375!
        Me.Label0.Width = 0.7916667!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 4.232!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Description"
        Me.Label25.Top = 0.375!
        Me.Label25.Width = 4.209999!
        '
        'Label34
        '
        Me.Label34.DataField = " Reimbursable"
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 8.454!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label34.Tag = " Reimbursable"
        Me.Label34.Text = " Reimbursable"
        Me.Label34.Top = 0.375!
        Me.Label34.Width = 1.014999!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.983!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Classroom"
        Me.Label1.Top = 0.375!
        Me.Label1.Width = 1.875!
        '
        'Line18
        '
        Me.Line18.Height = 0.0003330112!
        Me.Line18.Left = 2.235174E-08!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.599667!
        Me.Line18.Width = 10.409!
        Me.Line18.X1 = 2.235174E-08!
        Me.Line18.X2 = 10.409!
        Me.Line18.Y1 = 0.6!
        Me.Line18.Y2 = 0.599667!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.858!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Type"
        Me.Label4.Top = 0.375!
        Me.Label4.Width = 1.233!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text8, Me.Text31, Me.txtUpdateUserName, Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.Detail1.Height = 0.2673333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text8
        '
        Me.Text8.DataField = "NonOperationalDate"
        Me.Text8.DistinctField = ""
        Me.Text8.Height = 0.267!
        Me.Text8.Left = 0.108!
        Me.Text8.Name = "Text8"
        Me.Text8.OutputFormat = "M/d/yyyy"
        Me.Text8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text8.SummaryGroup = ""
        Me.Text8.Tag = ""
        Me.Text8.Text = "NonOperationalDate"
        Me.Text8.Top = 0!
        Me.Text8.Width = 0.7916667!
        '
        'Text31
        '
        Me.Text31.DataField = "Description"
        Me.Text31.DistinctField = ""
        Me.Text31.Height = 0.267!
        Me.Text31.Left = 4.232!
        Me.Text31.Name = "Text31"
        Me.Text31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text31.SummaryGroup = ""
        Me.Text31.Tag = ""
        Me.Text31.Text = "Description"
        Me.Text31.Top = 0!
        Me.Text31.Width = 4.222!
        '
        'txtUpdateUserName
        '
        Me.txtUpdateUserName.DataField = "NonOperationalPay"
        Me.txtUpdateUserName.DistinctField = ""
        Me.txtUpdateUserName.Height = 0.267!
        Me.txtUpdateUserName.Left = 8.512!
        Me.txtUpdateUserName.Name = "txtUpdateUserName"
        Me.txtUpdateUserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtUpdateUserName.SummaryGroup = ""
        Me.txtUpdateUserName.Tag = ""
        Me.txtUpdateUserName.Text = "NonOperationalPay"
        Me.txtUpdateUserName.Top = 0.000333339!
        Me.txtUpdateUserName.Width = 0.9569998!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Classrooms"
        Me.TextBox1.DistinctField = ""
        Me.TextBox1.Height = 0.267!
        Me.TextBox1.Left = 0.983!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = ""
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox1.SummaryGroup = ""
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Classrooms"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.875!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "NonOperationalDayReimbursed"
        Me.TextBox2.DistinctField = ""
        Me.TextBox2.Height = 0.267!
        Me.TextBox2.Left = 9.469001!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox2.SummaryGroup = ""
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "NonOperationalDayReimbursed"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.9400005!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "NonOperationDayType"
        Me.TextBox3.DistinctField = ""
        Me.TextBox3.Height = 0.267!
        Me.TextBox3.Left = 2.858!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = ""
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox3.SummaryGroup = ""
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "NonOperationDayType"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 1.233!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 10.5!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10.5!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 9.536743E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 2.426999!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.284!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008333344!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.042!
        Me.Label119.Width = 0.7565833!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label0, Me.Label25, Me.Label34, Me.Label1, Me.Label4, Me.Line18, Me.Label3, Me.txtSpecialistName, Me.Text26})
        Me.GroupHeader1.DataField = "ProviderID"
        Me.GroupHeader1.Height = 0.6503334!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label3
        '
        Me.Label3.Height = 0.25!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.108!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Provider:"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.84375!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.CanGrow = False
        Me.txtSpecialistName.DataField = "ProviderName"
        Me.txtSpecialistName.Height = 0.25!
        Me.txtSpecialistName.Left = 1.691!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 12pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "ProviderName"
        Me.txtSpecialistName.Top = 0!
        Me.txtSpecialistName.Width = 6.333667!
        '
        'Text26
        '
        Me.Text26.DataField = "ProviderID"
        Me.Text26.Height = 0.25!
        Me.Text26.Left = 0.983!
        Me.Text26.Name = "Text26"
        Me.Text26.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left"
        Me.Text26.Tag = ""
        Me.Text26.Text = "ProviderID"
        Me.Text26.Top = 0!
        Me.Text26.Width = 0.7083333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label5, Me.TextBox4})
        Me.GroupFooter1.Height = 0.2993333!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line1
        '
        Me.Line1.Height = 0.0003330708!
        Me.Line1.Left = 0.0539999!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0!
        Me.Line1.Width = 10.409!
        Me.Line1.X1 = 0.0539999!
        Me.Line1.X2 = 10.463!
        Me.Line1.Y1 = 0.0003330708!
        Me.Line1.Y2 = 0!
        '
        'Label5
        '
        Me.Label5.DataField = " Reimbursable"
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.235!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label5.Tag = " Reimbursable"
        Me.Label5.Text = "Total Non-op Days:"
        Me.Label5.Top = 0.09100001!
        Me.Label5.Width = 2.115!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TotalNonopDaysPerProvider"
        Me.TextBox4.DistinctField = ""
        Me.TextBox4.Height = 0.208!
        Me.TextBox4.Left = 8.512!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox4.SummaryGroup = ""
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TotalNonopDaysPerProvider"
        Me.TextBox4.Top = 0.09100001!
        Me.TextBox4.Width = 0.9569998!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.Label6, Me.TextBox5})
        Me.ReportFooter1.Height = 0.2503333!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Line2
        '
        Me.Line2.Height = 0.0003330708!
        Me.Line2.Left = 0.054!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0!
        Me.Line2.Width = 10.409!
        Me.Line2.X1 = 0.054!
        Me.Line2.X2 = 10.463!
        Me.Line2.Y1 = 0.0003330708!
        Me.Line2.Y2 = 0!
        '
        'Label6
        '
        Me.Label6.DataField = " Reimbursable"
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.235001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label6.Tag = " Reimbursable"
        Me.Label6.Text = "Grand Total Non-op Days:"
        Me.Label6.Top = 0.042!
        Me.Label6.Width = 2.115!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "GrandTotalNonOpDays"
        Me.TextBox5.DistinctField = ""
        Me.TextBox5.Height = 0.208!
        Me.TextBox5.Left = 8.512!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox5.SummaryGroup = ""
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "GrandTotalNonOpDays"
        Me.TextBox5.Top = 0.042!
        Me.TextBox5.Width = 0.957!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNonOpDays]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.517!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUpdateUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
