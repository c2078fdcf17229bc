<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyPaymentPlanReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyPaymentPlanReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtNOAText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblReportTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CreationDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDateDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PaymentPlanReport_Detail = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtFooterAgency1_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Website = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency5_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lblDeclarationSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreationDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDeclarationSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNOAText2, Me.lblReportTitle, Me.txtFamilyName, Me.CreationDate, Me.lblDateDue, Me.Line21, Me.Line24, Me.Line25, Me.LogoImage, Me.Label2, Me.Label3, Me.TextBox2, Me.TextBox3, Me.Line1, Me.Line2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox13, Me.TextBox14})
        Me.PageHeader1.Height = 4.197!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'txtNOAText2
        '
        Me.txtNOAText2.DataField = "NOAText"
        Me.txtNOAText2.Height = 0.231!
        Me.txtNOAText2.Left = 0.042!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "font-weight: bold; ddo-char-set: 1"
        Me.txtNOAText2.Text = "I request a payment plan for my family fee amount of                     for the month/s: "
        Me.txtNOAText2.Top = 1.63!
        Me.txtNOAText2.Width = 7.416!
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Height = 0.2916667!
        Me.lblReportTitle.HyperLink = Nothing
        Me.lblReportTitle.Left = 0.0!
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblReportTitle.Tag = ""
        Me.lblReportTitle.Text = "PAYMENT PLAN REQUEST"
        Me.lblReportTitle.Top = 0.8750001!
        Me.lblReportTitle.Width = 7.5!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 2.542!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 12pt; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "=FixName([PrimaryFirstName],[PrimaryLastName],2)"
        Me.txtFamilyName.Top = 1.333!
        Me.txtFamilyName.Width = 2.940001!
        '
        'CreationDate
        '
        Me.CreationDate.DataField = "CreationDate"
        Me.CreationDate.Height = 0.1666667!
        Me.CreationDate.Left = 0.675!
        Me.CreationDate.Name = "CreationDate"
        Me.CreationDate.OutputFormat = resources.GetString("CreationDate.OutputFormat")
        Me.CreationDate.Style = "background-color: White; color: Black; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.CreationDate.Tag = ""
        Me.CreationDate.Text = "CreationDate"
        Me.CreationDate.Top = 1.344!
        Me.CreationDate.Width = 1.105!
        '
        'lblDateDue
        '
        Me.lblDateDue.Height = 0.2863335!
        Me.lblDateDue.HyperLink = Nothing
        Me.lblDateDue.Left = 0.04199982!
        Me.lblDateDue.Name = "lblDateDue"
        Me.lblDateDue.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.lblDateDue.Tag = ""
        Me.lblDateDue.Text = "Date:"
        Me.lblDateDue.Top = 1.344!
        Me.lblDateDue.Width = 0.6000002!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 2.542!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 1.5!
        Me.Line21.Width = 3.008!
        Me.Line21.X1 = 2.542!
        Me.Line21.X2 = 5.55!
        Me.Line21.Y1 = 1.5!
        Me.Line21.Y2 = 1.5!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 6.422!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 1.5!
        Me.Line24.Width = 1.0!
        Me.Line24.X1 = 6.422!
        Me.Line24.X2 = 7.422!
        Me.Line24.Y1 = 1.5!
        Me.Line24.Y2 = 1.5!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 0.675!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 1.500333!
        Me.Line25.Width = 1.105!
        Me.Line25.X1 = 0.675!
        Me.Line25.X2 = 1.78!
        Me.Line25.Y1 = 1.500333!
        Me.Line25.Y2 = 1.500333!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.8750001!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.04199982!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.2863335!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.895!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Name:"
        Me.Label2.Top = 1.344!
        Me.Label2.Width = 0.6000002!
        '
        'Label3
        '
        Me.Label3.Height = 0.286!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.761!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "FID #:"
        Me.Label3.Top = 1.322!
        Me.Label3.Width = 0.604!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyID"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.422!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyID"
        Me.TextBox2.Top = 1.322!
        Me.TextBox2.Width = 1.0!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "NOAText"
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0.042!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox3.Text = "The reason I need a payment plan is:"
        Me.TextBox3.Top = 2.138!
        Me.TextBox3.Width = 7.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.104!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.603!
        Me.Line1.Width = 7.396!
        Me.Line1.X1 = 0.104!
        Me.Line1.X2 = 7.5!
        Me.Line1.Y1 = 2.603!
        Me.Line1.Y2 = 2.603!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.104!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.97!
        Me.Line2.Width = 7.396!
        Me.Line2.X1 = 0.104!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 2.97!
        Me.Line2.Y2 = 2.97!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "NOAText"
        Me.TextBox4.Height = 0.723!
        Me.TextBox4.Left = 0.042!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-weight: normal; ddo-char-set: 1"
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        Me.TextBox4.Top = 3.101!
        Me.TextBox4.Width = 7.416!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "NOAText"
        Me.TextBox5.Height = 0.3399999!
        Me.TextBox5.Left = 0.042!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox5.Text = "____________ (Parent Initials)"
        Me.TextBox5.Top = 3.603!
        Me.TextBox5.Width = 7.442!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "NOAText"
        Me.TextBox6.Height = 0.2479997!
        Me.TextBox6.Left = 0.042!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox6.Text = " I agree to pay as follows:"
        Me.TextBox6.Top = 3.824!
        Me.TextBox6.Width = 7.562!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ServiceDates"
        Me.TextBox13.Height = 0.231!
        Me.TextBox13.Left = 0.04199982!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "ServiceDates"
        Me.TextBox13.Top = 1.861!
        Me.TextBox13.Width = 7.416!
        '
        'TextBox14
        '
        Me.TextBox14.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox14.DataField = "TotalAmount"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 3.589!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "TotalAmount"
        Me.TextBox14.Top = 1.63!
        Me.TextBox14.Width = 0.7450004!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail1.Height = 0.004166678!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PaymentPlanReport_Detail
        '
        Me.PaymentPlanReport_Detail.CloseBorder = False
        Me.PaymentPlanReport_Detail.Height = 0.1666667!
        Me.PaymentPlanReport_Detail.Left = 0.186!
        Me.PaymentPlanReport_Detail.Name = "PaymentPlanReport_Detail"
        Me.PaymentPlanReport_Detail.Report = Nothing
        Me.PaymentPlanReport_Detail.ReportName = "PaymentPlanReport_Detail"
        Me.PaymentPlanReport_Detail.Top = 0.0!
        Me.PaymentPlanReport_Detail.Width = 7.272!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_Telephone, Me.txtFooterAgency2_Address, Me.txtFooterAgency5_Location, Me.txtFooterAgency5_Telephone, Me.txtFooterAgency5_Address, Me.txtFooterAgency6_Location, Me.txtFooterAgency6_Telephone, Me.txtFooterAgency6_Address, Me.Label1, Me.Label274, Me.CheckBox1, Me.CheckBox2, Me.lblDeclarationSpanish, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.TextBox1, Me.TextBox15})
        Me.PageFooter1.Height = 4.329499!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'txtFooterAgency1_Location
        '
        Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Height = 0.1666667!
        Me.txtFooterAgency1_Location.Left = 0.8593757!
        Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
        Me.txtFooterAgency1_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency1_Location.Tag = ""
        Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Top = 2.95!
        Me.txtFooterAgency1_Location.Width = 3.125!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Height = 0.1666667!
        Me.txtFooterAgency1_Telephone.Left = 0.8593757!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Top = 3.116667!
        Me.txtFooterAgency1_Telephone.Width = 3.125!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Height = 0.1666667!
        Me.txtFooterAgency1_Address.Left = 0.8593757!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Top = 3.283333!
        Me.txtFooterAgency1_Address.Width = 3.125!
        '
        'txtFooterAgency1_Website
        '
        Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Height = 0.1420002!
        Me.txtFooterAgency1_Website.Left = 0.849!
        Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
        Me.txtFooterAgency1_Website.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency1_Website.Tag = ""
        Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Top = 3.43!
        Me.txtFooterAgency1_Website.Width = 3.125!
        '
        'txtFooterAgency2_Location
        '
        Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Height = 0.1666667!
        Me.txtFooterAgency2_Location.Left = 0.849!
        Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
        Me.txtFooterAgency2_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency2_Location.Tag = ""
        Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Top = 3.821!
        Me.txtFooterAgency2_Location.Width = 3.125!
        '
        'txtFooterAgency2_Telephone
        '
        Me.txtFooterAgency2_Telephone.DataField = "FooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Height = 0.1666667!
        Me.txtFooterAgency2_Telephone.Left = 0.849!
        Me.txtFooterAgency2_Telephone.Name = "txtFooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency2_Telephone.Tag = ""
        Me.txtFooterAgency2_Telephone.Text = "=[FooterAgency2_Telephone]"
        Me.txtFooterAgency2_Telephone.Top = 3.987667!
        Me.txtFooterAgency2_Telephone.Width = 3.125!
        '
        'txtFooterAgency2_Address
        '
        Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Height = 0.1666667!
        Me.txtFooterAgency2_Address.Left = 0.849!
        Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
        Me.txtFooterAgency2_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency2_Address.Tag = ""
        Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Top = 4.154334!
        Me.txtFooterAgency2_Address.Width = 3.125!
        '
        'txtFooterAgency5_Location
        '
        Me.txtFooterAgency5_Location.DataField = "FooterAgency5_Location"
        Me.txtFooterAgency5_Location.Height = 0.1666667!
        Me.txtFooterAgency5_Location.Left = 4.391!
        Me.txtFooterAgency5_Location.Name = "txtFooterAgency5_Location"
        Me.txtFooterAgency5_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency5_Location.Tag = ""
        Me.txtFooterAgency5_Location.Text = "=[FooterAgency5_Location]"
        Me.txtFooterAgency5_Location.Top = 2.95!
        Me.txtFooterAgency5_Location.Width = 3.031375!
        '
        'txtFooterAgency5_Telephone
        '
        Me.txtFooterAgency5_Telephone.DataField = "FooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Height = 0.1666667!
        Me.txtFooterAgency5_Telephone.Left = 4.391!
        Me.txtFooterAgency5_Telephone.Name = "txtFooterAgency5_Telephone"
        Me.txtFooterAgency5_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency5_Telephone.Tag = ""
        Me.txtFooterAgency5_Telephone.Text = "=[FooterAgency5_Telephone]"
        Me.txtFooterAgency5_Telephone.Top = 3.116667!
        Me.txtFooterAgency5_Telephone.Width = 3.031375!
        '
        'txtFooterAgency5_Address
        '
        Me.txtFooterAgency5_Address.DataField = "FooterAgency5_Address"
        Me.txtFooterAgency5_Address.Height = 0.1666667!
        Me.txtFooterAgency5_Address.Left = 4.391!
        Me.txtFooterAgency5_Address.Name = "txtFooterAgency5_Address"
        Me.txtFooterAgency5_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency5_Address.Tag = ""
        Me.txtFooterAgency5_Address.Text = "=[FooterAgency5_Address]"
        Me.txtFooterAgency5_Address.Top = 3.283334!
        Me.txtFooterAgency5_Address.Width = 3.031375!
        '
        'txtFooterAgency6_Location
        '
        Me.txtFooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.txtFooterAgency6_Location.Height = 0.1666667!
        Me.txtFooterAgency6_Location.Left = 4.390666!
        Me.txtFooterAgency6_Location.Name = "txtFooterAgency6_Location"
        Me.txtFooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency6_Location.Tag = ""
        Me.txtFooterAgency6_Location.Text = "=[FooterAgency6_Location]"
        Me.txtFooterAgency6_Location.Top = 3.821!
        Me.txtFooterAgency6_Location.Width = 3.031375!
        '
        'txtFooterAgency6_Telephone
        '
        Me.txtFooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Height = 0.1666667!
        Me.txtFooterAgency6_Telephone.Left = 4.390666!
        Me.txtFooterAgency6_Telephone.Name = "txtFooterAgency6_Telephone"
        Me.txtFooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency6_Telephone.Tag = ""
        Me.txtFooterAgency6_Telephone.Text = "=[FooterAgency6_Telephone]"
        Me.txtFooterAgency6_Telephone.Top = 3.987667!
        Me.txtFooterAgency6_Telephone.Width = 3.031375!
        '
        'txtFooterAgency6_Address
        '
        Me.txtFooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.txtFooterAgency6_Address.Height = 0.1666667!
        Me.txtFooterAgency6_Address.Left = 4.390666!
        Me.txtFooterAgency6_Address.Name = "txtFooterAgency6_Address"
        Me.txtFooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFooterAgency6_Address.Tag = ""
        Me.txtFooterAgency6_Address.Text = "=[FooterAgency6_Address]"
        Me.txtFooterAgency6_Address.Top = 4.154334!
        Me.txtFooterAgency6_Address.Width = 3.031375!
        '
        'Label1
        '
        Me.Label1.Height = 0.207!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.016!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CM 2/2015"
        Me.Label1.Top = 2.733!
        Me.Label1.Width = 0.8430001!
        '
        'Label274
        '
        Me.Label274.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Height = 0.5080001!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 1.862645E-09!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "background-color: Silver; color: Black; font-size: 10pt; font-style: normal; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label274.Tag = ""
        Me.Label274.Text = "For Office Use Only"
        Me.Label274.Top = 2.225!
        Me.Label274.Width = 7.492!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 3.215!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 10.2pt; font-weight: bold"
        Me.CheckBox1.Text = "Denied"
        Me.CheckBox1.Top = 2.459!
        Me.CheckBox1.Width = 1.0!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 0.1200001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 10.2pt; font-weight: bold"
        Me.CheckBox2.Text = "Approved"
        Me.CheckBox2.Top = 2.459!
        Me.CheckBox2.Width = 1.0!
        '
        'lblDeclarationSpanish
        '
        Me.lblDeclarationSpanish.Height = 0.5500001!
        Me.lblDeclarationSpanish.HyperLink = Nothing
        Me.lblDeclarationSpanish.Left = 0.016!
        Me.lblDeclarationSpanish.Name = "lblDeclarationSpanish"
        Me.lblDeclarationSpanish.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblDeclarationSpanish.Tag = ""
        Me.lblDeclarationSpanish.Text = resources.GetString("lblDeclarationSpanish.Text")
        Me.lblDeclarationSpanish.Top = 0.248!
        Me.lblDeclarationSpanish.Width = 7.5!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "NOAText"
        Me.TextBox7.Height = 0.3399999!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox7.Text = "____________________________________"
        Me.TextBox7.Top = 0.9670001!
        Me.TextBox7.Width = 2.817!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "NOAText"
        Me.TextBox8.Height = 0.3399999!
        Me.TextBox8.Left = 3.03!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox8.Text = "___________________________________"
        Me.TextBox8.Top = 0.9670001!
        Me.TextBox8.Width = 2.817!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "NOAText"
        Me.TextBox9.Height = 0.3399999!
        Me.TextBox9.Left = 6.071!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox9.Text = "_________________"
        Me.TextBox9.Top = 0.9670001!
        Me.TextBox9.Width = 1.367!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "NOAText"
        Me.TextBox10.Height = 0.3399999!
        Me.TextBox10.Left = 0.008000001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox10.Text = "___________________________________"
        Me.TextBox10.Top = 1.667!
        Me.TextBox10.Width = 2.817!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "NOAText"
        Me.TextBox11.Height = 0.3399999!
        Me.TextBox11.Left = 3.038!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox11.Text = "___________________________________"
        Me.TextBox11.Top = 1.667!
        Me.TextBox11.Width = 2.817!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "NOAText"
        Me.TextBox12.Height = 0.3399999!
        Me.TextBox12.Left = 6.079!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox12.Text = "_________________"
        Me.TextBox12.Top = 1.667!
        Me.TextBox12.Width = 1.367!
        '
        'Label4
        '
        Me.Label4.Height = 0.1920002!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.008000001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Parent Name (Print)"
        Me.Label4.Top = 1.192!
        Me.Label4.Width = 2.817!
        '
        'Label5
        '
        Me.Label5.Height = 0.1920001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.03!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Parent’s Signature"
        Me.Label5.Top = 1.192!
        Me.Label5.Width = 2.817!
        '
        'Label6
        '
        Me.Label6.Height = 0.1920001!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.016!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Case Specialist Name (Print)"
        Me.Label6.Top = 1.929!
        Me.Label6.Width = 2.817!
        '
        'Label7
        '
        Me.Label7.Height = 0.1920001!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.038!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Case Specialist Signature"
        Me.Label7.Top = 1.929!
        Me.Label7.Width = 2.817!
        '
        'Label8
        '
        Me.Label8.Height = 0.1920001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.071!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Date"
        Me.Label8.Top = 1.192!
        Me.Label8.Width = 1.387!
        '
        'Label9
        '
        Me.Label9.Height = 0.1920001!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.079!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Date"
        Me.Label9.Top = 1.929!
        Me.Label9.Width = 1.387!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NOAText"
        Me.TextBox1.Height = 0.2479999!
        Me.TextBox1.Left = 0.13!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Text = "Installment Total: $________________ "
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 7.354!
        '
        'TextBox15
        '
        Me.TextBox15.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox15.DataField = "TotalAmount"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 6.356!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "TotalAmount"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.958!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "FamilyID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentPlanReport_Detail})
        Me.GroupFooter1.Height = 0.1973333!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'FamilyPaymentPlanReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CAREREPORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRequestForDocumentation]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.604!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreationDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency5_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDeclarationSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Friend WithEvents lblReportTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblDateDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentPlanReport_Detail As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents lblDeclarationSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
