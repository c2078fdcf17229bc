Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export

Partial Public Class NineDataElementsReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NineDataElementsReport_TALREVAN))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryCell = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryCell = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line84 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line85 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line86 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line87 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line88 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line102 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.subChildHours = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subChildBirthday = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subEmploymentSchool = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.subEmploymentSchool2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.subProvider = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line213 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line216 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line219 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subRates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line228 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subIncome = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Line246 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line247 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label463 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkWorking = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Box110 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterText = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWorking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CheckBox9, Me.CheckBox7, Me.CheckBox5, Me.CheckBox6, Me.CheckBox8, Me.CheckBox2, Me.CheckBox1, Me.Label30, Me.Label31, Me.Label34, Me.txtPrimaryName, Me.txtSecondaryName, Me.Label38, Me.txtPrimaryHomePhone, Me.txtSecondaryHomePhone, Me.Label41, Me.txtPrimaryCell, Me.txtSecondaryCell, Me.txtAddress, Me.Label45, Me.Line46, Me.Line47, Me.Line48, Me.Line49, Me.Line50, Me.Line51, Me.Line52, Me.Label53, Me.Label54, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Line83, Me.Line84, Me.Line85, Me.Line86, Me.Line87, Me.Line88, Me.Label89, Me.Label90, Me.Label98, Me.Label99, Me.Line100, Me.Line102, Me.subChildHours, Me.Label105, Me.Label106, Me.Label107, Me.subChildBirthday, Me.txtFamilySize, Me.txtIncome, Me.Label101, Me.Label113, Me.Label114, Me.Label127, Me.Label128, Me.Label199, Me.subEmploymentSchool, Me.subEmploymentSchool2, Me.subProvider, Me.txtCity, Me.Line213, Me.Label214, Me.txtState, Me.Line216, Me.Label217, Me.txtZipCode, Me.Line219, Me.Label220, Me.subRates, Me.Label200, Me.Line97, Me.Label227, Me.Line228, Me.Label239, Me.txtFullTimeFee, Me.Label241, Me.txtPartTimeFee, Me.Label243, Me.Label468, Me.Label469, Me.Label470, Me.subIncome, Me.Line246, Me.Line247, Me.Label248, Me.Label42, Me.Label43, Me.Label44, Me.Label249, Me.Label46, Me.Label47, Me.Label100, Me.Label463, Me.chkWorking, Me.CheckBox3, Me.CheckBox4, Me.TextBox1, Me.Label1})
        Me.Detail.Height = 7.301389!
        Me.Detail.Name = "Detail"
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "IncapacitationSecondary"
        Me.CheckBox9.Height = 0.1660001!
        Me.CheckBox9.Left = 4.0!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox9.Text = " Incapacitation"
        Me.CheckBox9.Top = 4.167!
        Me.CheckBox9.Width = 1.0!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "WorkingSecondary"
        Me.CheckBox7.Height = 0.1660001!
        Me.CheckBox7.Left = 4.0!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox7.Text = " Working"
        Me.CheckBox7.Top = 3.417!
        Me.CheckBox7.Width = 1.0!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "OtherSecondary"
        Me.CheckBox5.Height = 0.1659999!
        Me.CheckBox5.Left = 4.0!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox5.Text = " Other"
        Me.CheckBox5.Top = 4.417!
        Me.CheckBox5.Width = 1.0!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "EducationTrainingSecondary"
        Me.CheckBox6.Height = 0.1660001!
        Me.CheckBox6.Left = 4.0!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox6.Text = " Education or Training"
        Me.CheckBox6.Top = 3.667!
        Me.CheckBox6.Width = 1.979!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "JobSearchSecondary"
        Me.CheckBox8.Height = 0.1660001!
        Me.CheckBox8.Left = 4.0!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox8.Text = " Job Search"
        Me.CheckBox8.Top = 3.917!
        Me.CheckBox8.Width = 1.0!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "OtherPrimary"
        Me.CheckBox2.Height = 0.1659998!
        Me.CheckBox2.Left = 0.51!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox2.Text = " Other"
        Me.CheckBox2.Top = 4.417!
        Me.CheckBox2.Width = 1.0!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "EducationTrainingPrimary"
        Me.CheckBox1.Height = 0.1660001!
        Me.CheckBox1.Left = 0.51!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox1.Text = " Education or Training"
        Me.CheckBox1.Top = 3.667!
        Me.CheckBox1.Width = 1.979!
        '
        'Label30
        '
        Me.Label30.Height = 0.1770833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.04166667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Parents Information"
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 1.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.2083333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "1."
        Me.Label31.Top = 0.2083333!
        Me.Label31.Width = 0.1458333!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.3854167!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Primary Parent Name:"
        Me.Label34.Top = 0.2083333!
        Me.Label34.Width = 1.197917!
        '
        'txtPrimaryName
        '
        Me.txtPrimaryName.DataField = "PrimaryParent"
        Me.txtPrimaryName.Height = 0.1666667!
        Me.txtPrimaryName.Left = 1.625!
        Me.txtPrimaryName.Name = "txtPrimaryName"
        Me.txtPrimaryName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPrimaryName.Tag = ""
        Me.txtPrimaryName.Text = "PrimaryParent"
        Me.txtPrimaryName.Top = 0.2083333!
        Me.txtPrimaryName.Width = 3.125!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryParent"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 1.625!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryParent"
        Me.txtSecondaryName.Top = 0.4166667!
        Me.txtSecondaryName.Width = 3.124305!
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.8125!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Phone (hm):"
        Me.Label38.Top = 0.2083333!
        Me.Label38.Width = 0.6041667!
        '
        'txtPrimaryHomePhone
        '
        Me.txtPrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Height = 0.1666667!
        Me.txtPrimaryHomePhone.Left = 5.457639!
        Me.txtPrimaryHomePhone.Name = "txtPrimaryHomePhone"
        Me.txtPrimaryHomePhone.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPrimaryHomePhone.Tag = ""
        Me.txtPrimaryHomePhone.Text = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Top = 0.2083333!
        Me.txtPrimaryHomePhone.Width = 0.78125!
        '
        'txtSecondaryHomePhone
        '
        Me.txtSecondaryHomePhone.DataField = "SecondaryHomePhone"
        Me.txtSecondaryHomePhone.Height = 0.1666667!
        Me.txtSecondaryHomePhone.Left = 5.457639!
        Me.txtSecondaryHomePhone.Name = "txtSecondaryHomePhone"
        Me.txtSecondaryHomePhone.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtSecondaryHomePhone.Tag = ""
        Me.txtSecondaryHomePhone.Text = "SecondaryHomePhone"
        Me.txtSecondaryHomePhone.Top = 0.4166667!
        Me.txtSecondaryHomePhone.Width = 0.7805555!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 6.375!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "(cell):"
        Me.Label41.Top = 0.2083333!
        Me.Label41.Width = 0.3125!
        '
        'txtPrimaryCell
        '
        Me.txtPrimaryCell.DataField = "PrimaryCellPhone"
        Me.txtPrimaryCell.Height = 0.1666667!
        Me.txtPrimaryCell.Left = 6.6875!
        Me.txtPrimaryCell.Name = "txtPrimaryCell"
        Me.txtPrimaryCell.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPrimaryCell.Tag = ""
        Me.txtPrimaryCell.Text = "PrimaryCellPhone"
        Me.txtPrimaryCell.Top = 0.2083333!
        Me.txtPrimaryCell.Width = 0.7708333!
        '
        'txtSecondaryCell
        '
        Me.txtSecondaryCell.DataField = "SecondaryCellPhone"
        Me.txtSecondaryCell.Height = 0.1666667!
        Me.txtSecondaryCell.Left = 6.6875!
        Me.txtSecondaryCell.Name = "txtSecondaryCell"
        Me.txtSecondaryCell.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtSecondaryCell.Tag = ""
        Me.txtSecondaryCell.Text = "SecondaryCellPhone"
        Me.txtSecondaryCell.Top = 0.4166667!
        Me.txtSecondaryCell.Width = 0.7708333!
        '
        'txtAddress
        '
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 0.9166667!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtAddress.Tag = ""
        Me.txtAddress.Text = "Address"
        Me.txtAddress.Top = 0.625!
        Me.txtAddress.Width = 2.582639!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.3847222!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Address:"
        Me.Label45.Top = 0.625!
        Me.Label45.Width = 0.4895833!
        '
        'Line46
        '
        Me.Line46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Height = 0.0!
        Me.Line46.Left = 1.625!
        Me.Line46.LineWeight = 0.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 0.375!
        Me.Line46.Width = 3.125!
        Me.Line46.X1 = 1.625!
        Me.Line46.X2 = 4.75!
        Me.Line46.Y1 = 0.375!
        Me.Line46.Y2 = 0.375!
        '
        'Line47
        '
        Me.Line47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Height = 0.0!
        Me.Line47.Left = 1.625!
        Me.Line47.LineWeight = 0.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 0.5833333!
        Me.Line47.Width = 3.125!
        Me.Line47.X1 = 1.625!
        Me.Line47.X2 = 4.75!
        Me.Line47.Y1 = 0.5833333!
        Me.Line47.Y2 = 0.5833333!
        '
        'Line48
        '
        Me.Line48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.9166667!
        Me.Line48.LineWeight = 0.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0.7916667!
        Me.Line48.Width = 2.582638!
        Me.Line48.X1 = 0.9166667!
        Me.Line48.X2 = 3.499305!
        Me.Line48.Y1 = 0.7916667!
        Me.Line48.Y2 = 0.7916667!
        '
        'Line49
        '
        Me.Line49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 5.457639!
        Me.Line49.LineWeight = 0.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 0.375!
        Me.Line49.Width = 0.7909718!
        Me.Line49.X1 = 5.457639!
        Me.Line49.X2 = 6.248611!
        Me.Line49.Y1 = 0.375!
        Me.Line49.Y2 = 0.375!
        '
        'Line50
        '
        Me.Line50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 5.457639!
        Me.Line50.LineWeight = 0.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.5833333!
        Me.Line50.Width = 0.7805548!
        Me.Line50.X1 = 5.457639!
        Me.Line50.X2 = 6.238194!
        Me.Line50.Y1 = 0.5833333!
        Me.Line50.Y2 = 0.5833333!
        '
        'Line51
        '
        Me.Line51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Height = 0.0!
        Me.Line51.Left = 6.6875!
        Me.Line51.LineWeight = 0.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 0.375!
        Me.Line51.Width = 0.7805562!
        Me.Line51.X1 = 6.6875!
        Me.Line51.X2 = 7.468056!
        Me.Line51.Y1 = 0.375!
        Me.Line51.Y2 = 0.375!
        '
        'Line52
        '
        Me.Line52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line52.Height = 0.0!
        Me.Line52.Left = 6.6875!
        Me.Line52.LineWeight = 0.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 0.5833333!
        Me.Line52.Width = 0.770833!
        Me.Line52.X1 = 6.6875!
        Me.Line52.X2 = 7.458333!
        Me.Line52.Y1 = 0.5833333!
        Me.Line52.Y2 = 0.5833333!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.2083333!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "2."
        Me.Label53.Top = 0.875!
        Me.Label53.Width = 0.1458333!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.3847222!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Name and child(ren) birthday living in home under 18 years old."
        Me.Label54.Top = 0.875!
        Me.Label54.Width = 4.197917!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2083333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "3."
        Me.Label79.Top = 1.375!
        Me.Label79.Width = 0.1458333!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.3847222!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Number of hours of child care needed each day for each child."
        Me.Label80.Top = 1.375!
        Me.Label80.Width = 5.197917!
        '
        'Label81
        '
        Me.Label81.Height = 0.1666667!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.2083333!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "4."
        Me.Label81.Top = 2.083333!
        Me.Label81.Width = 0.1458333!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.3847222!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Names of other family members in the household who are related by blood, marriage" &
    ", or adoption."
        Me.Label82.Top = 2.083333!
        Me.Label82.Width = 5.489583!
        '
        'Line83
        '
        Me.Line83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line83.Height = 0.0!
        Me.Line83.Left = 0.3854167!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 2.427083!
        Me.Line83.Width = 2.208333!
        Me.Line83.X1 = 0.3854167!
        Me.Line83.X2 = 2.59375!
        Me.Line83.Y1 = 2.427083!
        Me.Line83.Y2 = 2.427083!
        '
        'Line84
        '
        Me.Line84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line84.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line84.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line84.Height = 0.0!
        Me.Line84.Left = 0.3854167!
        Me.Line84.LineWeight = 0.0!
        Me.Line84.Name = "Line84"
        Me.Line84.Tag = ""
        Me.Line84.Top = 2.636111!
        Me.Line84.Width = 2.208333!
        Me.Line84.X1 = 0.3854167!
        Me.Line84.X2 = 2.59375!
        Me.Line84.Y1 = 2.636111!
        Me.Line84.Y2 = 2.636111!
        '
        'Line85
        '
        Me.Line85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line85.Height = 0.0!
        Me.Line85.Left = 0.3854167!
        Me.Line85.LineWeight = 0.0!
        Me.Line85.Name = "Line85"
        Me.Line85.Tag = ""
        Me.Line85.Top = 2.833333!
        Me.Line85.Width = 2.208333!
        Me.Line85.X1 = 0.3854167!
        Me.Line85.X2 = 2.59375!
        Me.Line85.Y1 = 2.833333!
        Me.Line85.Y2 = 2.833333!
        '
        'Line86
        '
        Me.Line86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line86.Height = 0.0!
        Me.Line86.Left = 3.459028!
        Me.Line86.LineWeight = 0.0!
        Me.Line86.Name = "Line86"
        Me.Line86.Tag = ""
        Me.Line86.Top = 2.427083!
        Me.Line86.Width = 2.208333!
        Me.Line86.X1 = 3.459028!
        Me.Line86.X2 = 5.667361!
        Me.Line86.Y1 = 2.427083!
        Me.Line86.Y2 = 2.427083!
        '
        'Line87
        '
        Me.Line87.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line87.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line87.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line87.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line87.Height = 0.0!
        Me.Line87.Left = 3.459028!
        Me.Line87.LineWeight = 0.0!
        Me.Line87.Name = "Line87"
        Me.Line87.Tag = ""
        Me.Line87.Top = 2.635417!
        Me.Line87.Width = 2.208333!
        Me.Line87.X1 = 3.459028!
        Me.Line87.X2 = 5.667361!
        Me.Line87.Y1 = 2.635417!
        Me.Line87.Y2 = 2.635417!
        '
        'Line88
        '
        Me.Line88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line88.Height = 0.0!
        Me.Line88.Left = 3.459028!
        Me.Line88.LineWeight = 0.0!
        Me.Line88.Name = "Line88"
        Me.Line88.Tag = ""
        Me.Line88.Top = 2.833333!
        Me.Line88.Width = 2.208333!
        Me.Line88.X1 = 3.459028!
        Me.Line88.X2 = 5.667361!
        Me.Line88.Y1 = 2.833333!
        Me.Line88.Y2 = 2.833333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.2083333!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "5."
        Me.Label89.Top = 2.916667!
        Me.Label89.Width = 0.1458333!
        '
        'Label90
        '
        Me.Label90.Height = 0.1666667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.3847222!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Reason for needing child care services:"
        Me.Label90.Top = 2.916667!
        Me.Label90.Width = 2.28125!
        '
        'Label98
        '
        Me.Label98.Height = 0.1666667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.2083333!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label98.Tag = ""
        Me.Label98.Text = "6."
        Me.Label98.Top = 4.667361!
        Me.Label98.Width = 0.1458333!
        '
        'Label99
        '
        Me.Label99.Height = 0.1666667!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.3847222!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Family size:"
        Me.Label99.Top = 4.667361!
        Me.Label99.Width = 0.6041667!
        '
        'Line100
        '
        Me.Line100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line100.Height = 0.0!
        Me.Line100.Left = 1.0!
        Me.Line100.LineWeight = 0.0!
        Me.Line100.Name = "Line100"
        Me.Line100.Tag = ""
        Me.Line100.Top = 4.834028!
        Me.Line100.Width = 0.260417!
        Me.Line100.X1 = 1.0!
        Me.Line100.X2 = 1.260417!
        Me.Line100.Y1 = 4.834028!
        Me.Line100.Y2 = 4.834028!
        '
        'Line102
        '
        Me.Line102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line102.Height = 0.0!
        Me.Line102.Left = 3.0!
        Me.Line102.LineWeight = 0.0!
        Me.Line102.Name = "Line102"
        Me.Line102.Tag = ""
        Me.Line102.Top = 4.834028!
        Me.Line102.Width = 0.760417!
        Me.Line102.X1 = 3.0!
        Me.Line102.X2 = 3.760417!
        Me.Line102.Y1 = 4.834028!
        Me.Line102.Y2 = 4.834028!
        '
        'subChildHours
        '
        Me.subChildHours.CloseBorder = False
        Me.subChildHours.Height = 0.2180556!
        Me.subChildHours.Left = 0.375!
        Me.subChildHours.Name = "subChildHours"
        Me.subChildHours.Report = Nothing
        Me.subChildHours.ReportName = "NineDataElementsReport_TALREVAN_ChildHours"
        Me.subChildHours.Top = 1.791667!
        Me.subChildHours.Width = 7.083333!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.3854167!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Secondary Parent Name:"
        Me.Label105.Top = 0.4166667!
        Me.Label105.Width = 1.197917!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 4.8125!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Phone (hm):"
        Me.Label106.Top = 0.4159722!
        Me.Label106.Width = 0.6458333!
        '
        'Label107
        '
        Me.Label107.Height = 0.1666667!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 6.375!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label107.Tag = ""
        Me.Label107.Text = "(cell):"
        Me.Label107.Top = 0.4166667!
        Me.Label107.Width = 0.3125!
        '
        'subChildBirthday
        '
        Me.subChildBirthday.CloseBorder = False
        Me.subChildBirthday.Height = 0.2180556!
        Me.subChildBirthday.Left = 0.375!
        Me.subChildBirthday.Name = "subChildBirthday"
        Me.subChildBirthday.Report = Nothing
        Me.subChildBirthday.ReportName = "NineDataElementsReport_TALREVAN_ChildBirthday"
        Me.subChildBirthday.Top = 1.083333!
        Me.subChildBirthday.Width = 7.083333!
        '
        'txtFamilySize
        '
        Me.txtFamilySize.DataField = "FamilySize"
        Me.txtFamilySize.Height = 0.1666667!
        Me.txtFamilySize.Left = 1.0!
        Me.txtFamilySize.Name = "txtFamilySize"
        Me.txtFamilySize.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtFamilySize.Tag = ""
        Me.txtFamilySize.Text = "FamilySize"
        Me.txtFamilySize.Top = 4.667361!
        Me.txtFamilySize.Width = 0.25!
        '
        'txtIncome
        '
        Me.txtIncome.DataField = "FamilyIncome"
        Me.txtIncome.Height = 0.1666667!
        Me.txtIncome.Left = 3.041667!
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.OutputFormat = resources.GetString("txtIncome.OutputFormat")
        Me.txtIncome.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtIncome.Tag = ""
        Me.txtIncome.Text = "FamilyIncome"
        Me.txtIncome.Top = 4.667361!
        Me.txtIncome.Width = 0.75!
        '
        'Label101
        '
        Me.Label101.Height = 0.1666667!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 1.458333!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label101.Tag = ""
        Me.Label101.Text = "Adjusted gross monthly income:"
        Me.Label101.Top = 4.666667!
        Me.Label101.Width = 1.583333!
        '
        'Label113
        '
        Me.Label113.Height = 0.1666667!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.2083333!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label113.Tag = ""
        Me.Label113.Text = "7."
        Me.Label113.Top = 5.375!
        Me.Label113.Width = 0.1458333!
        '
        'Label114
        '
        Me.Label114.Height = 0.3333333!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.3854167!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Employment or training information for parent(s) including name and address of em" &
    "ployer(s) or training institution(s) and days and hours of employment or trainin" &
    "g."
        Me.Label114.Top = 5.375!
        Me.Label114.Width = 7.072917!
        '
        'Label127
        '
        Me.Label127.Height = 0.1770833!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.04166667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Provider Information"
        Me.Label127.Top = 6.333333!
        Me.Label127.Width = 1.375!
        '
        'Label128
        '
        Me.Label128.Height = 0.1666667!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 0.2083333!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "9."
        Me.Label128.Top = 7.083333!
        Me.Label128.Width = 0.1458333!
        '
        'Label199
        '
        Me.Label199.Height = 0.1666667!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.2083333!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label199.Tag = ""
        Me.Label199.Text = "8."
        Me.Label199.Top = 6.583333!
        Me.Label199.Width = 0.1458333!
        '
        'subEmploymentSchool
        '
        Me.subEmploymentSchool.CloseBorder = False
        Me.subEmploymentSchool.Height = 0.21875!
        Me.subEmploymentSchool.Left = 0.375!
        Me.subEmploymentSchool.Name = "subEmploymentSchool"
        Me.subEmploymentSchool.Report = Nothing
        Me.subEmploymentSchool.ReportName = "NineDataElementsReport_TALREVAN_EmploymentSchool"
        Me.subEmploymentSchool.Top = 5.75!
        Me.subEmploymentSchool.Width = 7.09375!
        '
        'subEmploymentSchool2
        '
        Me.subEmploymentSchool2.CloseBorder = False
        Me.subEmploymentSchool2.Height = 0.2180556!
        Me.subEmploymentSchool2.Left = 0.375!
        Me.subEmploymentSchool2.Name = "subEmploymentSchool2"
        Me.subEmploymentSchool2.Report = Nothing
        Me.subEmploymentSchool2.ReportName = "NineDataElementsReport_TALREVAN_EmploymentSchool2"
        Me.subEmploymentSchool2.Top = 6.041667!
        Me.subEmploymentSchool2.Width = 7.09375!
        '
        'subProvider
        '
        Me.subProvider.CloseBorder = False
        Me.subProvider.Height = 0.2180556!
        Me.subProvider.Left = 0.375!
        Me.subProvider.Name = "subProvider"
        Me.subProvider.Report = Nothing
        Me.subProvider.ReportName = "NineDataElementsReport_TALREVAN_Provider"
        Me.subProvider.Top = 7.083333!
        Me.subProvider.Width = 7.083333!
        '
        'txtCity
        '
        Me.txtCity.DataField = "City"
        Me.txtCity.Height = 0.1666667!
        Me.txtCity.Left = 3.875!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtCity.Tag = ""
        Me.txtCity.Text = "City"
        Me.txtCity.Top = 0.625!
        Me.txtCity.Width = 1.999306!
        '
        'Line213
        '
        Me.Line213.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Height = 0.0!
        Me.Line213.Left = 3.875!
        Me.Line213.LineWeight = 0.0!
        Me.Line213.Name = "Line213"
        Me.Line213.Tag = ""
        Me.Line213.Top = 0.7916667!
        Me.Line213.Width = 1.999306!
        Me.Line213.X1 = 3.875!
        Me.Line213.X2 = 5.874306!
        Me.Line213.Y1 = 0.7916667!
        Me.Line213.Y2 = 0.7916667!
        '
        'Label214
        '
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 3.541667!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label214.Tag = ""
        Me.Label214.Text = "City:"
        Me.Label214.Top = 0.625!
        Me.Label214.Width = 0.2916667!
        '
        'txtState
        '
        Me.txtState.DataField = "State"
        Me.txtState.Height = 0.1666667!
        Me.txtState.Left = 6.25!
        Me.txtState.Name = "txtState"
        Me.txtState.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtState.Tag = ""
        Me.txtState.Text = "State"
        Me.txtState.Top = 0.625!
        Me.txtState.Width = 0.2076389!
        '
        'Line216
        '
        Me.Line216.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Height = 0.0!
        Me.Line216.Left = 6.25!
        Me.Line216.LineWeight = 0.0!
        Me.Line216.Name = "Line216"
        Me.Line216.Tag = ""
        Me.Line216.Top = 0.7916667!
        Me.Line216.Width = 0.2076392!
        Me.Line216.X1 = 6.25!
        Me.Line216.X2 = 6.457639!
        Me.Line216.Y1 = 0.7916667!
        Me.Line216.Y2 = 0.7916667!
        '
        'Label217
        '
        Me.Label217.Height = 0.1666667!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 5.916667!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label217.Tag = ""
        Me.Label217.Text = "State:"
        Me.Label217.Top = 0.625!
        Me.Label217.Width = 0.3020833!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 6.75!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 0.625!
        Me.txtZipCode.Width = 0.7076389!
        '
        'Line219
        '
        Me.Line219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Height = 0.0!
        Me.Line219.Left = 6.75!
        Me.Line219.LineWeight = 0.0!
        Me.Line219.Name = "Line219"
        Me.Line219.Tag = ""
        Me.Line219.Top = 0.7916667!
        Me.Line219.Width = 0.7076392!
        Me.Line219.X1 = 6.75!
        Me.Line219.X2 = 7.457639!
        Me.Line219.Y1 = 0.7916667!
        Me.Line219.Y2 = 0.7916667!
        '
        'Label220
        '
        Me.Label220.Height = 0.1666667!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 6.5!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Zip:"
        Me.Label220.Top = 0.625!
        Me.Label220.Width = 0.2395833!
        '
        'subRates
        '
        Me.subRates.CloseBorder = False
        Me.subRates.Height = 0.2180556!
        Me.subRates.Left = 0.375!
        Me.subRates.Name = "subRates"
        Me.subRates.Report = Nothing
        Me.subRates.ReportName = "NineDataElementsReport_Default_Rates"
        Me.subRates.Top = 6.791667!
        Me.subRates.Width = 7.09375!
        '
        'Label200
        '
        Me.Label200.Height = 0.1666667!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 0.3847222!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label200.Tag = ""
        Me.Label200.Text = "Rate of payment to provider:"
        Me.Label200.Top = 6.583333!
        Me.Label200.Width = 1.65625!
        '
        'Line97
        '
        Me.Line97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Height = 0.0!
        Me.Line97.Left = 1.041667!
        Me.Line97.LineWeight = 0.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 4.583333!
        Me.Line97.Width = 2.791666!
        Me.Line97.X1 = 1.041667!
        Me.Line97.X2 = 3.833333!
        Me.Line97.Y1 = 4.583333!
        Me.Line97.Y2 = 4.583333!
        '
        'Label227
        '
        Me.Label227.Height = 0.1666667!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.6666667!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "Primary Parent"
        Me.Label227.Top = 3.166667!
        Me.Label227.Width = 1.208333!
        '
        'Line228
        '
        Me.Line228.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line228.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line228.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line228.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line228.Height = 0.0!
        Me.Line228.Left = 4.541667!
        Me.Line228.LineWeight = 0.0!
        Me.Line228.Name = "Line228"
        Me.Line228.Tag = ""
        Me.Line228.Top = 4.583333!
        Me.Line228.Width = 2.791666!
        Me.Line228.X1 = 4.541667!
        Me.Line228.X2 = 7.333333!
        Me.Line228.Y1 = 4.583333!
        Me.Line228.Y2 = 4.583333!
        '
        'Label239
        '
        Me.Label239.Height = 0.1666667!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 4.166667!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label239.Tag = ""
        Me.Label239.Text = "Secondary Parent"
        Me.Label239.Top = 3.166667!
        Me.Label239.Width = 1.208333!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 4.708333!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 4.667361!
        Me.txtFullTimeFee.Width = 0.75!
        '
        'Label241
        '
        Me.Label241.Height = 0.1666667!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 4.0!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label241.Tag = ""
        Me.Label241.Text = "Full time fee:"
        Me.Label241.Top = 4.666667!
        Me.Label241.Width = 0.7083333!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 6.375!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 4.667361!
        Me.txtPartTimeFee.Width = 0.75!
        '
        'Label243
        '
        Me.Label243.Height = 0.1666667!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 5.666667!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Part time fee:"
        Me.Label243.Top = 4.666667!
        Me.Label243.Width = 0.7083333!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 0.6666667!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label468.Tag = ""
        Me.Label468.Text = "Income Source"
        Me.Label468.Top = 4.875!
        Me.Label468.Width = 2.0!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 2.75!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Family Member"
        Me.Label469.Top = 4.875!
        Me.Label469.Width = 2.083333!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 4.916667!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label470.Tag = ""
        Me.Label470.Text = "Amount"
        Me.Label470.Top = 4.875!
        Me.Label470.Width = 0.6666667!
        '
        'subIncome
        '
        Me.subIncome.CloseBorder = False
        Me.subIncome.Height = 0.2180556!
        Me.subIncome.Left = 0.6666667!
        Me.subIncome.Name = "subIncome"
        Me.subIncome.Report = Nothing
        Me.subIncome.ReportName = "NineDataElementsReport_TALREVAN_Income"
        Me.subIncome.Top = 5.083333!
        Me.subIncome.Width = 5.011111!
        '
        'Line246
        '
        Me.Line246.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Height = 0.0!
        Me.Line246.Left = 4.708333!
        Me.Line246.LineWeight = 0.0!
        Me.Line246.Name = "Line246"
        Me.Line246.Tag = ""
        Me.Line246.Top = 4.833333!
        Me.Line246.Width = 0.760417!
        Me.Line246.X1 = 4.708333!
        Me.Line246.X2 = 5.46875!
        Me.Line246.Y1 = 4.833333!
        Me.Line246.Y2 = 4.833333!
        '
        'Line247
        '
        Me.Line247.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Height = 0.0!
        Me.Line247.Left = 6.375!
        Me.Line247.LineWeight = 0.0!
        Me.Line247.Name = "Line247"
        Me.Line247.Tag = ""
        Me.Line247.Top = 4.833333!
        Me.Line247.Width = 0.760417!
        Me.Line247.X1 = 6.375!
        Me.Line247.X2 = 7.135417!
        Me.Line247.Y1 = 4.833333!
        Me.Line247.Y2 = 4.833333!
        '
        'Label248
        '
        Me.Label248.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Height = 0.1666667!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 2.458333!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label248.Tag = ""
        Me.Label248.Text = "M"
        Me.Label248.Top = 1.625!
        Me.Label248.Width = 0.6666667!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.125!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "T"
        Me.Label42.Top = 1.625!
        Me.Label42.Width = 0.6666667!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.791667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "W"
        Me.Label43.Top = 1.625!
        Me.Label43.Width = 0.6666667!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.458333!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "TH"
        Me.Label44.Top = 1.625!
        Me.Label44.Width = 0.6666667!
        '
        'Label249
        '
        Me.Label249.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Height = 0.1666667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 5.125!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label249.Tag = ""
        Me.Label249.Text = "F"
        Me.Label249.Top = 1.625!
        Me.Label249.Width = 0.6666667!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 5.791667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "SA"
        Me.Label46.Top = 1.625!
        Me.Label46.Width = 0.6666667!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 6.458333!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "SU"
        Me.Label47.Top = 1.625!
        Me.Label47.Width = 0.6666667!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 2.291667!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label100.Tag = ""
        Me.Label100.Text = ""
        Me.Label100.Top = 1.625!
        Me.Label100.Width = 0.1666667!
        '
        'Label463
        '
        Me.Label463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label463.Height = 0.1666667!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 7.125!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label463.Tag = ""
        Me.Label463.Text = "Var"
        Me.Label463.Top = 1.625!
        Me.Label463.Width = 0.2916667!
        '
        'chkWorking
        '
        Me.chkWorking.DataField = "WorkingPrimary"
        Me.chkWorking.Height = 0.1660001!
        Me.chkWorking.Left = 0.5100001!
        Me.chkWorking.Name = "chkWorking"
        Me.chkWorking.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.chkWorking.Text = " Working"
        Me.chkWorking.Top = 3.417!
        Me.chkWorking.Width = 1.0!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "JobSearchPrimary"
        Me.CheckBox3.Height = 0.1660001!
        Me.CheckBox3.Left = 0.5100001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox3.Text = " Job Search"
        Me.CheckBox3.Top = 3.917!
        Me.CheckBox3.Width = 1.0!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "IncapacitationPrimary"
        Me.CheckBox4.Height = 0.1660001!
        Me.CheckBox4.Left = 0.5100001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox4.Text = " Incapacitation"
        Me.CheckBox4.Top = 4.167!
        Me.CheckBox4.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyName"
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 3.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: PowderBlue; font-family: Times New Roman; font-size: 8pt"
        Me.TextBox1.Text = "AgencyName"
        Me.TextBox1.Top = 2.917!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 1.458!
        '
        'Label1
        '
        Me.Label1.DataField = "FooterText"
        Me.Label1.Height = 0.6356667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.979!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: PowderBlue; color: Black; font-family: Times New Roman; font-we" &
    "ight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "FooterText"
        Me.Label1.Top = 2.781!
        Me.Label1.Visible = False
        Me.Label1.Width = 1.333!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label13, Me.Label14})
        Me.ReportHeader.Height = 1.760417!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label13
        '
        Me.Label13.Height = 0.25!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Certification of the Nine Data Elements"
        Me.Label13.Top = 0.9583333!
        Me.Label13.Width = 7.458333!
        '
        'Label14
        '
        Me.Label14.Height = 0.5104167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.Top = 1.25!
        Me.Label14.Width = 7.458333!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box110, Me.txtAgencyName, Me.txtFooterText, Me.Label22, Me.Line23, Me.Label24, Me.Line25, Me.Label26, Me.Line27, Me.Label28, Me.Line29})
        Me.ReportFooter.Height = 1.3333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Box110
        '
        Me.Box110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box110.Height = 1.3333!
        Me.Box110.Left = 0.0!
        Me.Box110.Name = "Box110"
        Me.Box110.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box110.Tag = ""
        Me.Box110.Top = 0.0!
        Me.Box110.Width = 7.458!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1979167!
        Me.txtAgencyName.Left = 1.219!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 1.073!
        Me.txtAgencyName.Width = 4.239!
        '
        'txtFooterText
        '
        Me.txtFooterText.DataField = "FooterText"
        Me.txtFooterText.Height = 0.6356667!
        Me.txtFooterText.HyperLink = Nothing
        Me.txtFooterText.Left = 0.08333334!
        Me.txtFooterText.Name = "txtFooterText"
        Me.txtFooterText.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: lef" &
    "t"
        Me.txtFooterText.Tag = ""
        Me.txtFooterText.Text = "FooterText"
        Me.txtFooterText.Top = 0.08333334!
        Me.txtFooterText.Width = 7.25!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.083!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Parents Signature:"
        Me.Label22.Top = 0.781!
        Me.Label22.Width = 1.249667!
        '
        'Line23
        '
        Me.Line23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 1.218417!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.9164167!
        Me.Line23.Width = 4.239583!
        Me.Line23.X1 = 1.218417!
        Me.Line23.X2 = 5.458!
        Me.Line23.Y1 = 0.9164167!
        Me.Line23.Y2 = 0.9164167!
        '
        'Label24
        '
        Me.Label24.Height = 0.1659722!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.541333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Date:"
        Me.Label24.Top = 0.781!
        Me.Label24.Width = 0.3753331!
        '
        'Line25
        '
        Me.Line25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 5.916333!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.9164167!
        Me.Line25.Width = 1.458334!
        Me.Line25.X1 = 5.916333!
        Me.Line25.X2 = 7.374667!
        Me.Line25.Y1 = 0.9164167!
        Me.Line25.Y2 = 0.9164167!
        '
        'Label26
        '
        Me.Label26.Height = 0.1979167!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.083!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Stage 2 Agency:"
        Me.Label26.Top = 1.072667!
        Me.Label26.Width = 1.135667!
        '
        'Line27
        '
        Me.Line27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 1.05175!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 1.2185!
        Me.Line27.Width = 4.395833!
        Me.Line27.X1 = 1.05175!
        Me.Line27.X2 = 5.447583!
        Me.Line27.Y1 = 1.2185!
        Me.Line27.Y2 = 1.2185!
        '
        'Label28
        '
        Me.Label28.Height = 0.1659722!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.541333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Staff Initials:"
        Me.Label28.Top = 1.072667!
        Me.Label28.Width = 0.9163333!
        '
        'Line29
        '
        Me.Line29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 6.353833!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 1.2185!
        Me.Line29.Width = 1.020834!
        Me.Line29.X1 = 6.353833!
        Me.Line29.X2 = 7.374667!
        Me.Line29.Y1 = 1.2185!
        Me.Line29.Y2 = 1.2185!
        '
        'NineDataElementsReport_TALREVAN
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptNineDataElements_TALREVAN]"
        Me.DataSource = oleDBDataSource1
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWorking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
