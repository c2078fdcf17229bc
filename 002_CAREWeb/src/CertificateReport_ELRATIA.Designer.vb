<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CertificateReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_ELRATIA))
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyCSZ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line77 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line82 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line84 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line85 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line86 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line87 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line88 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line89 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line90 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line91 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.txtHello = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.Box65 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.txtWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line93 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line92 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblAdditionalNotes = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text99 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PaymentTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.txtPaymentTypeSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.PaymentTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.txtContractedHoursPerWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtVariableHoursPerWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.CertificateIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.CertificateIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text24, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text25, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text29, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text31, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text33, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtHello, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text62, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text63, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text64, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblAdditionalNotes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text99, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPaymentTypeSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtContractedHoursPerWeek, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVariableHoursPerWeek, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.txtAddress1, Me.txtAgencyCSZ, Me.txtAgencyPhone, Me.Label6, Me.ProviderName, Me.Text760, Me.Text761, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text11, Me.Text12, Me.Label13, Me.Text14, Me.Text15, Me.Text16, Me.Label18, Me.Label19, Me.Label20, Me.Text21, Me.Label22, Me.Label23, Me.Text24, Me.Text25, Me.Label26, Me.Text27, Me.Label28, Me.Text29, Me.Label30, Me.Text31, Me.Label32, Me.Text33, Me.Label34, Me.Text37, Me.Label38, Me.Line73, Me.Line77, Me.Line81, Me.Line82, Me.Line83, Me.Line84, Me.Line85, Me.Line86, Me.Line87, Me.Line88, Me.Line89, Me.Line90, Me.Line91, Me.CheckBox1, Me.CheckBox2, Me.txtHello, Me.LogoImage})
    Me.PageHeader.Height = 3.937917!
    Me.PageHeader.Name = "PageHeader"
    '
    'lblTitle
    '
    Me.lblTitle.Height = 0.2604167!
    Me.lblTitle.HyperLink = Nothing
    Me.lblTitle.Left = 2.0!
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
    Me.lblTitle.Tag = ""
    Me.lblTitle.Text = "NORTHBROOK FAMILY SERVICES"
    Me.lblTitle.Top = 0.0!
    Me.lblTitle.Width = 5.958333!
    '
    'txtAddress1
    '
    Me.txtAddress1.DataField = "AgencyAddress"
    Me.txtAddress1.Height = 0.15625!
    Me.txtAddress1.Left = 2.0!
    Me.txtAddress1.Name = "txtAddress1"
    Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
        "t-align: left; ddo-char-set: 1"
    Me.txtAddress1.Tag = "Source=ParentAddress"
    Me.txtAddress1.Text = "AgencyAddress"
    Me.txtAddress1.Top = 0.2604167!
    Me.txtAddress1.Width = 2.416667!
    '
    'txtAgencyCSZ
    '
    Me.txtAgencyCSZ.DataField = "AgencyCSZ"
    Me.txtAgencyCSZ.Height = 0.15625!
    Me.txtAgencyCSZ.Left = 2.0!
    Me.txtAgencyCSZ.Name = "txtAgencyCSZ"
    Me.txtAgencyCSZ.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
        "t-align: left; ddo-char-set: 1"
    Me.txtAgencyCSZ.Tag = "Source=ParentAddress"
    Me.txtAgencyCSZ.Text = "AgencyCSZ"
    Me.txtAgencyCSZ.Top = 0.4166667!
    Me.txtAgencyCSZ.Width = 2.416667!
    '
    'txtAgencyPhone
    '
    Me.txtAgencyPhone.DataField = "Phone"
    Me.txtAgencyPhone.Height = 0.15625!
    Me.txtAgencyPhone.Left = 2.0!
    Me.txtAgencyPhone.Name = "txtAgencyPhone"
    Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
        "t-align: left; ddo-char-set: 1"
    Me.txtAgencyPhone.Tag = "Source=ParentAddress"
    Me.txtAgencyPhone.Text = "Phone"
    Me.txtAgencyPhone.Top = 0.5729167!
    Me.txtAgencyPhone.Width = 1.25!
    '
    'Label6
    '
    Me.Label6.Height = 0.1875!
    Me.Label6.HyperLink = Nothing
    Me.Label6.Left = 0.0!
    Me.Label6.Name = "Label6"
    Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
    Me.Label6.Tag = ""
    Me.Label6.Text = "Child Care Certificate"
    Me.Label6.Top = 0.8333333!
    Me.Label6.Width = 8.0!
    '
    'ProviderName
    '
    Me.ProviderName.DataField = "ProviderName"
    Me.ProviderName.Height = 0.2083333!
    Me.ProviderName.Left = 0.0!
    Me.ProviderName.Name = "ProviderName"
    Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
        "t: bold; text-align: left; white-space: nowrap"
    Me.ProviderName.Tag = ""
    Me.ProviderName.Text = "ProviderName"
    Me.ProviderName.Top = 1.052083!
    Me.ProviderName.Width = 1.916667!
    '
    'Text760
    '
    Me.Text760.DataField = "ProviderMailingAddress"
    Me.Text760.Height = 0.2083333!
    Me.Text760.Left = 0.0!
    Me.Text760.Name = "Text760"
    Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text760.Tag = ""
    Me.Text760.Text = "ProviderMailingAddress"
    Me.Text760.Top = 1.46875!
    Me.Text760.Width = 3.75!
    '
    'Text761
    '
    Me.Text761.DataField = "ProviderMailCSZ"
    Me.Text761.Height = 0.2083333!
    Me.Text761.Left = 0.0!
    Me.Text761.Name = "Text761"
    Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode" &
        ": nowrap"
    Me.Text761.Tag = ""
    Me.Text761.Text = "ProviderMailCSZ"
    Me.Text761.Top = 1.677083!
    Me.Text761.Width = 3.75!
    '
    'Text7
    '
    Me.Text7.DataField = "ProviderID"
    Me.Text7.Height = 0.2083333!
    Me.Text7.Left = 1.916667!
    Me.Text7.Name = "Text7"
    Me.Text7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": bold; text-align: left"
    Me.Text7.Tag = ""
    Me.Text7.Text = "ProviderID"
    Me.Text7.Top = 1.052083!
    Me.Text7.Width = 1.375!
    '
    'Text8
    '
    Me.Text8.DataField = "PayeeName"
    Me.Text8.Height = 0.2083333!
    Me.Text8.Left = 0.0!
    Me.Text8.Name = "Text8"
    Me.Text8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text8.Tag = ""
    Me.Text8.Text = "PayeeName"
    Me.Text8.Top = 1.260417!
    Me.Text8.Width = 1.916667!
    '
    'Text9
    '
    Me.Text9.DataField = "ProviderPhone"
    Me.Text9.Height = 0.2083333!
    Me.Text9.Left = 4.208333!
    Me.Text9.Name = "Text9"
    Me.Text9.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode" &
        ": nowrap"
    Me.Text9.Tag = ""
    Me.Text9.Text = "ProviderPhone"
    Me.Text9.Top = 1.260417!
    Me.Text9.Width = 3.770833!
    '
    'Text10
    '
    Me.Text10.DataField = "ProviderMainCSZ"
    Me.Text10.Height = 0.2083333!
    Me.Text10.Left = 4.208333!
    Me.Text10.Name = "Text10"
    Me.Text10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode" &
        ": nowrap"
    Me.Text10.Tag = ""
    Me.Text10.Text = "ProviderMainCSZ"
    Me.Text10.Top = 1.677083!
    Me.Text10.Width = 3.770833!
    '
    'Text11
    '
    Me.Text11.DataField = "ProviderType"
    Me.Text11.Height = 0.2083333!
    Me.Text11.Left = 4.208333!
    Me.Text11.Name = "Text11"
    Me.Text11.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.Text11.Tag = ""
    Me.Text11.Text = "ProviderType"
    Me.Text11.Top = 1.052083!
    Me.Text11.Width = 3.770833!
    '
    'Text12
    '
    Me.Text12.DataField = "ProviderMainAddress"
    Me.Text12.Height = 0.2083333!
    Me.Text12.Left = 4.208333!
    Me.Text12.Name = "Text12"
    Me.Text12.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text12.Tag = ""
    Me.Text12.Text = "ProviderMainAddress"
    Me.Text12.Top = 1.46875!
    Me.Text12.Width = 3.770833!
    '
    'Label13
    '
    Me.Label13.Height = 0.2916667!
    Me.Label13.HyperLink = Nothing
    Me.Label13.Left = 0.0!
    Me.Label13.Name = "Label13"
    Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label13.Tag = ""
    Me.Label13.Text = "This certificate is redeemable for child care services only for the time indicated" &
        " and for the child listed on this certificate.  This certificate is nontransfera" &
        "ble."
    Me.Label13.Top = 1.927083!
    Me.Label13.Width = 7.969!
    '
    'Text14
    '
    Me.Text14.DataField = "PrimaryParentName"
    Me.Text14.Height = 0.2083333!
    Me.Text14.Left = 1.354167!
    Me.Text14.Name = "Text14"
    Me.Text14.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text14.Tag = ""
    Me.Text14.Text = "PrimaryParentName"
    Me.Text14.Top = 2.25!
    Me.Text14.Width = 3.582639!
    '
    'Text15
    '
    Me.Text15.DataField = "SecondaryParentName"
    Me.Text15.Height = 0.1979167!
    Me.Text15.Left = 1.354167!
    Me.Text15.Name = "Text15"
    Me.Text15.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text15.Tag = ""
    Me.Text15.Text = "SecondaryParentName"
    Me.Text15.Top = 2.458333!
    Me.Text15.Width = 3.582639!
    '
    'Text16
    '
    Me.Text16.DataField = "FamilyAddress"
    Me.Text16.Height = 0.2083333!
    Me.Text16.Left = 1.354167!
    Me.Text16.Name = "Text16"
    Me.Text16.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text16.Tag = ""
    Me.Text16.Text = "FamilyAddress"
    Me.Text16.Top = 2.65625!
    Me.Text16.Width = 3.582639!
    '
    'Label18
    '
    Me.Label18.Height = 0.2083333!
    Me.Label18.HyperLink = Nothing
    Me.Label18.Left = 0.0!
    Me.Label18.Name = "Label18"
    Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label18.Tag = ""
    Me.Label18.Text = "Primary Parent:"
    Me.Label18.Top = 2.260417!
    Me.Label18.Width = 1.270833!
    '
    'Label19
    '
    Me.Label19.Height = 0.2083333!
    Me.Label19.HyperLink = Nothing
    Me.Label19.Left = 0.0!
    Me.Label19.Name = "Label19"
    Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label19.Tag = ""
    Me.Label19.Text = "Secondary Parent:"
    Me.Label19.Top = 2.447917!
    Me.Label19.Width = 1.270833!
    '
    'Label20
    '
    Me.Label20.Height = 0.2083333!
    Me.Label20.HyperLink = Nothing
    Me.Label20.Left = 0.0!
    Me.Label20.Name = "Label20"
    Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label20.Tag = ""
    Me.Label20.Text = "Parent Address:"
    Me.Label20.Top = 2.65625!
    Me.Label20.Width = 1.270833!
    '
    'Text21
    '
    Me.Text21.DataField = "SpecialistName"
    Me.Text21.Height = 0.2083333!
    Me.Text21.Left = 6.041667!
    Me.Text21.Name = "Text21"
    Me.Text21.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
    Me.Text21.Tag = ""
    Me.Text21.Text = "SpecialistName"
    Me.Text21.Top = 2.447917!
    Me.Text21.Width = 1.9375!
    '
    'Label22
    '
    Me.Label22.Height = 0.2083333!
    Me.Label22.HyperLink = Nothing
    Me.Label22.Left = 5.458333!
    Me.Label22.Name = "Label22"
    Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label22.Tag = ""
    Me.Label22.Text = "Specialist:"
    Me.Label22.Top = 2.447917!
    Me.Label22.Width = 0.5833333!
    '
    'Label23
    '
    Me.Label23.Height = 0.2083333!
    Me.Label23.HyperLink = Nothing
    Me.Label23.Left = 5.458333!
    Me.Label23.Name = "Label23"
    Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label23.Tag = ""
    Me.Label23.Text = "Family ID:"
    Me.Label23.Top = 2.260417!
    Me.Label23.Width = 0.5833333!
    '
    'Text24
    '
    Me.Text24.DataField = "FamilyID"
    Me.Text24.Height = 0.2083333!
    Me.Text24.Left = 6.041667!
    Me.Text24.Name = "Text24"
    Me.Text24.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; ddo-char-set: 1"
    Me.Text24.Tag = ""
    Me.Text24.Text = "FamilyID"
    Me.Text24.Top = 2.239583!
    Me.Text24.Width = 1.9375!
    '
    'Text25
    '
    Me.Text25.DataField = "ChildName"
    Me.Text25.Height = 0.2083333!
    Me.Text25.Left = 1.364583!
    Me.Text25.Name = "Text25"
    Me.Text25.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
        "11pt; font-weight: bold; text-align: left; white-space: nowrap"
    Me.Text25.Tag = ""
    Me.Text25.Text = "ChildName"
    Me.Text25.Top = 2.989583!
    Me.Text25.Width = 3.582639!
    '
    'Label26
    '
    Me.Label26.Height = 0.2083333!
    Me.Label26.HyperLink = Nothing
    Me.Label26.Left = 0.0!
    Me.Label26.Name = "Label26"
    Me.Label26.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label26.Tag = ""
    Me.Label26.Text = "Child Name:"
    Me.Label26.Top = 3.0!
    Me.Label26.Width = 1.34375!
    '
    'Text27
    '
    Me.Text27.DataField = "ChildID"
    Me.Text27.Height = 0.2083333!
    Me.Text27.Left = 6.083333!
    Me.Text27.Name = "Text27"
    Me.Text27.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
        "11pt; font-weight: bold; text-align: left"
    Me.Text27.Tag = ""
    Me.Text27.Text = "ChildID"
    Me.Text27.Top = 2.989583!
    Me.Text27.Width = 1.895833!
    '
    'Label28
    '
    Me.Label28.Height = 0.2083333!
    Me.Label28.HyperLink = Nothing
    Me.Label28.Left = 5.427083!
    Me.Label28.Name = "Label28"
    Me.Label28.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label28.Tag = ""
    Me.Label28.Text = "Child ID:"
    Me.Label28.Top = 3.0!
    Me.Label28.Width = 0.6666667!
    '
    'Text29
    '
    Me.Text29.DataField = "BirthDate"
    Me.Text29.Height = 0.2083333!
    Me.Text29.Left = 1.364583!
    Me.Text29.Name = "Text29"
    Me.Text29.OutputFormat = resources.GetString("Text29.OutputFormat")
    Me.Text29.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; ddo-char-set: 1"
    Me.Text29.Tag = ""
    Me.Text29.Text = "BirthDate"
    Me.Text29.Top = 3.291667!
    Me.Text29.Width = 3.582639!
    '
    'Label30
    '
    Me.Label30.Height = 0.2083333!
    Me.Label30.HyperLink = Nothing
    Me.Label30.Left = 0.0!
    Me.Label30.Name = "Label30"
    Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label30.Tag = ""
    Me.Label30.Text = "Date of Birth:"
    Me.Label30.Top = 3.302083!
    Me.Label30.Width = 1.34375!
    '
    'Text31
    '
    Me.Text31.DataField = "ChildAge"
    Me.Text31.Height = 0.2083333!
    Me.Text31.Left = 6.083333!
    Me.Text31.Name = "Text31"
    Me.Text31.OutputFormat = resources.GetString("Text31.OutputFormat")
    Me.Text31.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
        ": normal; text-align: left; ddo-char-set: 1"
    Me.Text31.Tag = ""
    Me.Text31.Text = "ChildAge"
    Me.Text31.Top = 3.291667!
    Me.Text31.Width = 1.895833!
    '
    'Label32
    '
    Me.Label32.Height = 0.2083333!
    Me.Label32.HyperLink = Nothing
    Me.Label32.Left = 5.427083!
    Me.Label32.Name = "Label32"
    Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
        ": 1"
    Me.Label32.Tag = ""
    Me.Label32.Text = "Age:"
    Me.Label32.Top = 3.302083!
    Me.Label32.Width = 0.6149175!
    '
    'Text33
    '
    Me.Text33.DataField = "StartDate"
    Me.Text33.Height = 0.2083333!
    Me.Text33.Left = 1.364583!
    Me.Text33.Name = "Text33"
    Me.Text33.OutputFormat = resources.GetString("Text33.OutputFormat")
    Me.Text33.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
        "11pt; font-weight: bold; text-align: left"
    Me.Text33.Tag = ""
    Me.Text33.Text = "StartDate"
    Me.Text33.Top = 3.53125!
    Me.Text33.Width = 1.041667!
    '
    'Label34
    '
    Me.Label34.Height = 0.2083333!
    Me.Label34.HyperLink = Nothing
    Me.Label34.Left = 0.0!
    Me.Label34.Name = "Label34"
    Me.Label34.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label34.Tag = ""
    Me.Label34.Text = "Certificate Start Date:"
    Me.Label34.Top = 3.53125!
    Me.Label34.Width = 1.34375!
    '
    'Text37
    '
    Me.Text37.DataField = "StopDate"
    Me.Text37.Height = 0.2083333!
    Me.Text37.Left = 6.083333!
    Me.Text37.Name = "Text37"
    Me.Text37.OutputFormat = resources.GetString("Text37.OutputFormat")
    Me.Text37.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
        "11pt; font-weight: bold; text-align: left"
    Me.Text37.Tag = ""
    Me.Text37.Text = "StopDate"
    Me.Text37.Top = 3.572917!
    Me.Text37.Width = 1.885417!
    '
    'Label38
    '
    Me.Label38.Height = 0.2083333!
    Me.Label38.HyperLink = Nothing
    Me.Label38.Left = 5.447917!
    Me.Label38.Name = "Label38"
    Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label38.Tag = ""
    Me.Label38.Text = "End Date:"
    Me.Label38.Top = 3.572917!
    Me.Label38.Width = 0.6145833!
    '
    'Line73
    '
    Me.Line73.Height = 0.0!
    Me.Line73.Left = 0.0!
    Me.Line73.LineWeight = 0.0!
    Me.Line73.Name = "Line73"
    Me.Line73.Tag = ""
    Me.Line73.Top = 2.927083!
    Me.Line73.Width = 7.979167!
    Me.Line73.X1 = 0.0!
    Me.Line73.X2 = 7.979167!
    Me.Line73.Y1 = 2.927083!
    Me.Line73.Y2 = 2.927083!
    '
    'Line77
    '
    Me.Line77.Height = 0.0!
    Me.Line77.Left = 0.0!
    Me.Line77.LineWeight = 0.0!
    Me.Line77.Name = "Line77"
    Me.Line77.Tag = ""
    Me.Line77.Top = 2.979167!
    Me.Line77.Width = 7.979167!
    Me.Line77.X1 = 0.0!
    Me.Line77.X2 = 7.979167!
    Me.Line77.Y1 = 2.979167!
    Me.Line77.Y2 = 2.979167!
    '
    'Line81
    '
    Me.Line81.Height = 0.0!
    Me.Line81.Left = 1.354167!
    Me.Line81.LineWeight = 0.0!
    Me.Line81.Name = "Line81"
    Me.Line81.Tag = ""
    Me.Line81.Top = 2.427083!
    Me.Line81.Width = 3.582639!
    Me.Line81.X1 = 1.354167!
    Me.Line81.X2 = 4.936806!
    Me.Line81.Y1 = 2.427083!
    Me.Line81.Y2 = 2.427083!
    '
    'Line82
    '
    Me.Line82.Height = 0.0!
    Me.Line82.Left = 1.354167!
    Me.Line82.LineWeight = 0.0!
    Me.Line82.Name = "Line82"
    Me.Line82.Tag = ""
    Me.Line82.Top = 2.625!
    Me.Line82.Width = 3.582639!
    Me.Line82.X1 = 1.354167!
    Me.Line82.X2 = 4.936806!
    Me.Line82.Y1 = 2.625!
    Me.Line82.Y2 = 2.625!
    '
    'Line83
    '
    Me.Line83.Height = 0.0!
    Me.Line83.Left = 1.354167!
    Me.Line83.LineWeight = 0.0!
    Me.Line83.Name = "Line83"
    Me.Line83.Tag = ""
    Me.Line83.Top = 2.84375!
    Me.Line83.Width = 3.582639!
    Me.Line83.X1 = 1.354167!
    Me.Line83.X2 = 4.936806!
    Me.Line83.Y1 = 2.84375!
    Me.Line83.Y2 = 2.84375!
    '
    'Line84
    '
    Me.Line84.Height = 0.0!
    Me.Line84.Left = 6.041667!
    Me.Line84.LineWeight = 0.0!
    Me.Line84.Name = "Line84"
    Me.Line84.Tag = ""
    Me.Line84.Top = 2.416667!
    Me.Line84.Width = 1.9375!
    Me.Line84.X1 = 6.041667!
    Me.Line84.X2 = 7.979167!
    Me.Line84.Y1 = 2.416667!
    Me.Line84.Y2 = 2.416667!
    '
    'Line85
    '
    Me.Line85.Height = 0.0!
    Me.Line85.Left = 6.041667!
    Me.Line85.LineWeight = 0.0!
    Me.Line85.Name = "Line85"
    Me.Line85.Tag = ""
    Me.Line85.Top = 2.625!
    Me.Line85.Width = 1.9375!
    Me.Line85.X1 = 6.041667!
    Me.Line85.X2 = 7.979167!
    Me.Line85.Y1 = 2.625!
    Me.Line85.Y2 = 2.625!
    '
    'Line86
    '
    Me.Line86.Height = 0.0!
    Me.Line86.Left = 1.364583!
    Me.Line86.LineWeight = 0.0!
    Me.Line86.Name = "Line86"
    Me.Line86.Tag = ""
    Me.Line86.Top = 3.166667!
    Me.Line86.Width = 3.582639!
    Me.Line86.X1 = 1.364583!
    Me.Line86.X2 = 4.947222!
    Me.Line86.Y1 = 3.166667!
    Me.Line86.Y2 = 3.166667!
    '
    'Line87
    '
    Me.Line87.Height = 0.0!
    Me.Line87.Left = 1.364583!
    Me.Line87.LineWeight = 0.0!
    Me.Line87.Name = "Line87"
    Me.Line87.Tag = ""
    Me.Line87.Top = 3.46875!
    Me.Line87.Width = 3.582639!
    Me.Line87.X1 = 1.364583!
    Me.Line87.X2 = 4.947222!
    Me.Line87.Y1 = 3.46875!
    Me.Line87.Y2 = 3.46875!
    '
    'Line88
    '
    Me.Line88.Height = 0.0!
    Me.Line88.Left = 1.375!
    Me.Line88.LineWeight = 0.0!
    Me.Line88.Name = "Line88"
    Me.Line88.Tag = ""
    Me.Line88.Top = 3.708333!
    Me.Line88.Width = 3.582639!
    Me.Line88.X1 = 1.375!
    Me.Line88.X2 = 4.957639!
    Me.Line88.Y1 = 3.708333!
    Me.Line88.Y2 = 3.708333!
    '
    'Line89
    '
    Me.Line89.Height = 0.0!
    Me.Line89.Left = 6.104167!
    Me.Line89.LineWeight = 0.0!
    Me.Line89.Name = "Line89"
    Me.Line89.Tag = ""
    Me.Line89.Top = 3.166667!
    Me.Line89.Width = 1.895833!
    Me.Line89.X1 = 6.104167!
    Me.Line89.X2 = 8.0!
    Me.Line89.Y1 = 3.166667!
    Me.Line89.Y2 = 3.166667!
    '
    'Line90
    '
    Me.Line90.Height = 0.0!
    Me.Line90.Left = 6.104167!
    Me.Line90.LineWeight = 0.0!
    Me.Line90.Name = "Line90"
    Me.Line90.Tag = ""
    Me.Line90.Top = 3.46875!
    Me.Line90.Width = 1.895833!
    Me.Line90.X1 = 6.104167!
    Me.Line90.X2 = 8.0!
    Me.Line90.Y1 = 3.46875!
    Me.Line90.Y2 = 3.46875!
    '
    'Line91
    '
    Me.Line91.Height = 0.0!
    Me.Line91.Left = 6.104167!
    Me.Line91.LineWeight = 0.0!
    Me.Line91.Name = "Line91"
    Me.Line91.Tag = ""
    Me.Line91.Top = 3.75!
    Me.Line91.Width = 1.885416!
    Me.Line91.X1 = 6.104167!
    Me.Line91.X2 = 7.989583!
    Me.Line91.Y1 = 3.75!
    Me.Line91.Y2 = 3.75!
    '
    'CheckBox1
    '
    Me.CheckBox1.DataField = "PayEnrolled"
    Me.CheckBox1.Height = 0.1559166!
    Me.CheckBox1.Left = 0.04200006!
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Style = "font-size: 8pt; font-weight: bold"
    Me.CheckBox1.Text = "Pay Enrolled Schedule"
    Me.CheckBox1.Top = 3.75!
    Me.CheckBox1.Width = 1.5!
    '
    'CheckBox2
    '
    Me.CheckBox2.DataField = "PayActual"
    Me.CheckBox2.Height = 0.1559166!
    Me.CheckBox2.Left = 1.698!
    Me.CheckBox2.Name = "CheckBox2"
    Me.CheckBox2.Style = "font-size: 8pt; font-weight: bold"
    Me.CheckBox2.Text = "Pay Actual Attendance Only"
    Me.CheckBox2.Top = 3.75!
    Me.CheckBox2.Width = 2.979!
    '
    'txtHello
    '
    Me.txtHello.DataField = "hello"
    Me.txtHello.Height = 0.4579167!
    Me.txtHello.Left = 5.510417!
    Me.txtHello.Name = "txtHello"
    Me.txtHello.Text = "TextBox1"
    Me.txtHello.Top = 0.4270833!
    Me.txtHello.Width = 1.562584!
    '
    'LogoImage
    '
    Me.LogoImage.Height = 0.979!
    Me.LogoImage.HyperLink = Nothing
    Me.LogoImage.ImageData = Nothing
    Me.LogoImage.Left = 0.0!
    Me.LogoImage.Name = "LogoImage"
    Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.LogoImage.Top = 0.0!
    Me.LogoImage.Width = 1.344!
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanGrow = False
    Me.Detail.ColumnCount = 2
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box65, Me.txtWeekDay, Me.Text62, Me.Text63, Me.Text64, Me.Line93, Me.Line92})
    Me.Detail.Height = 0.1458333!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'Box65
    '
    Me.Box65.BackColor = System.Drawing.Color.White
    Me.Box65.Height = 0.15625!
    Me.Box65.Left = 0.0!
    Me.Box65.Name = "Box65"
    Me.Box65.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box65.Tag = ""
    Me.Box65.Top = 0.0!
    Me.Box65.Width = 3.958333!
    '
    'txtWeekDay
    '
    Me.txtWeekDay.DataField = "WeekDay"
    Me.txtWeekDay.DistinctField = ""
    Me.txtWeekDay.Height = 0.15625!
    Me.txtWeekDay.Left = 0.0!
    Me.txtWeekDay.Name = "txtWeekDay"
    Me.txtWeekDay.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
        "text-align: left; ddo-char-set: 1"
    Me.txtWeekDay.SummaryGroup = ""
    Me.txtWeekDay.Tag = ""
    Me.txtWeekDay.Text = "WeekDay"
    Me.txtWeekDay.Top = 0.0!
    Me.txtWeekDay.Width = 0.75!
    '
    'Text62
    '
    Me.Text62.DataField = "Variable"
    Me.Text62.Height = 0.15625!
    Me.Text62.Left = 0.75!
    Me.Text62.Name = "Text62"
    Me.Text62.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
        "text-align: left; ddo-char-set: 1"
    Me.Text62.Tag = ""
    Me.Text62.Text = "Variable"
    Me.Text62.Top = 0.0!
    Me.Text62.Width = 0.625!
    '
    'Text63
    '
    Me.Text63.DataField = "TimeInOut"
    Me.Text63.Height = 0.15625!
    Me.Text63.Left = 1.375!
    Me.Text63.Name = "Text63"
    Me.Text63.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
        "text-align: left; ddo-char-set: 1"
    Me.Text63.Tag = ""
    Me.Text63.Text = "TimeInOut"
    Me.Text63.Top = 0.0!
    Me.Text63.Width = 1.541667!
    '
    'Text64
    '
    Me.Text64.DataField = "Hours"
    Me.Text64.Height = 0.15625!
    Me.Text64.Left = 2.916667!
    Me.Text64.Name = "Text64"
    Me.Text64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
        "text-align: left; ddo-char-set: 1"
    Me.Text64.Tag = ""
    Me.Text64.Text = "Hours"
    Me.Text64.Top = 0.0!
    Me.Text64.Width = 1.041667!
    '
    'Line93
    '
    Me.Line93.Height = 0.15625!
    Me.Line93.Left = 0.0!
    Me.Line93.LineWeight = 0.0!
    Me.Line93.Name = "Line93"
    Me.Line93.Tag = ""
    Me.Line93.Top = 0.0!
    Me.Line93.Width = 0.0!
    Me.Line93.X1 = 0.0!
    Me.Line93.X2 = 0.0!
    Me.Line93.Y1 = 0.0!
    Me.Line93.Y2 = 0.15625!
    '
    'Line92
    '
    Me.Line92.Height = 0.15625!
    Me.Line92.Left = 3.958333!
    Me.Line92.LineWeight = 0.0!
    Me.Line92.Name = "Line92"
    Me.Line92.Tag = ""
    Me.Line92.Top = 0.0!
    Me.Line92.Width = 0.0!
    Me.Line92.X1 = 3.958333!
    Me.Line92.X2 = 3.958333!
    Me.Line92.Y1 = 0.0!
    Me.Line92.Y2 = 0.15625!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label46, Me.Label47, Me.lblAdditionalNotes, Me.txtMemo, Me.Label51, Me.Label52, Me.Line53, Me.Line55, Me.Label78, Me.Label79, Me.Label80, Me.Text99})
    Me.PageFooter.Height = 2.458333!
    Me.PageFooter.Name = "PageFooter"
    '
    'Label46
    '
    Me.Label46.Height = 0.1458333!
    Me.Label46.HyperLink = Nothing
    Me.Label46.Left = 0.0!
    Me.Label46.Name = "Label46"
    Me.Label46.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align:" &
        " left"
    Me.Label46.Tag = ""
    Me.Label46.Text = "V = Variable Schedule approved for the number of hours indicated per week, betwee" &
        "n the hours indicated on each day."
    Me.Label46.Top = 0.0!
    Me.Label46.Width = 7.75!
    '
    'Label47
    '
    Me.Label47.Height = 0.1458333!
    Me.Label47.HyperLink = Nothing
    Me.Label47.Left = 0.0!
    Me.Label47.Name = "Label47"
    Me.Label47.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align:" &
        " left"
    Me.Label47.Tag = ""
    Me.Label47.Text = "C = Contracted Schedule approved between the hours indicated."
    Me.Label47.Top = 0.1458333!
    Me.Label47.Width = 7.75!
    '
    'lblAdditionalNotes
    '
    Me.lblAdditionalNotes.Height = 0.15625!
    Me.lblAdditionalNotes.HyperLink = Nothing
    Me.lblAdditionalNotes.Left = 0.0!
    Me.lblAdditionalNotes.Name = "lblAdditionalNotes"
    Me.lblAdditionalNotes.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.lblAdditionalNotes.Tag = ""
    Me.lblAdditionalNotes.Text = "Additional Notes:"
    Me.lblAdditionalNotes.Top = 0.3020833!
    Me.lblAdditionalNotes.Width = 1.083333!
    '
    'txtMemo
    '
    Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtMemo.DataField = "Memo"
    Me.txtMemo.Height = 0.7083333!
    Me.txtMemo.Left = 0.0!
    Me.txtMemo.Name = "txtMemo"
    Me.txtMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
        " normal; text-align: left"
    Me.txtMemo.Tag = ""
    Me.txtMemo.Text = "Memo"
    Me.txtMemo.Top = 0.4583333!
    Me.txtMemo.Width = 7.875!
    '
    'Label51
    '
    Me.Label51.Height = 0.1666667!
    Me.Label51.HyperLink = Nothing
    Me.Label51.Left = 0.0!
    Me.Label51.Name = "Label51"
    Me.Label51.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: normal; text-align" &
        ": left"
    Me.Label51.Tag = ""
    Me.Label51.Text = "ELRATIA Approval Signature:"
    Me.Label51.Top = 1.927083!
    Me.Label51.Width = 1.4375!
    '
    'Label52
    '
    Me.Label52.Height = 0.15625!
    Me.Label52.HyperLink = Nothing
    Me.Label52.Left = 5.052083!
    Me.Label52.Name = "Label52"
    Me.Label52.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: normal; text-align:" &
        " left"
    Me.Label52.Tag = ""
    Me.Label52.Text = "Date:"
    Me.Label52.Top = 1.927083!
    Me.Label52.Width = 0.3645833!
    '
    'Line53
    '
    Me.Line53.Height = 0.0!
    Me.Line53.Left = 1.489583!
    Me.Line53.LineWeight = 0.0!
    Me.Line53.Name = "Line53"
    Me.Line53.Tag = ""
    Me.Line53.Top = 2.0625!
    Me.Line53.Width = 3.34375!
    Me.Line53.X1 = 1.489583!
    Me.Line53.X2 = 4.833333!
    Me.Line53.Y1 = 2.0625!
    Me.Line53.Y2 = 2.0625!
    '
    'Line55
    '
    Me.Line55.Height = 0.0!
    Me.Line55.Left = 5.458333!
    Me.Line55.LineWeight = 0.0!
    Me.Line55.Name = "Line55"
    Me.Line55.Tag = ""
    Me.Line55.Top = 2.0625!
    Me.Line55.Width = 0.875!
    Me.Line55.X1 = 5.458333!
    Me.Line55.X2 = 6.333333!
    Me.Line55.Y1 = 2.0625!
    Me.Line55.Y2 = 2.0625!
    '
    'Label78
    '
    Me.Label78.Height = 0.15625!
    Me.Label78.HyperLink = Nothing
    Me.Label78.Left = 0.0!
    Me.Label78.Name = "Label78"
    Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
        " 1"
    Me.Label78.Tag = ""
    Me.Label78.Text = "cc:"
    Me.Label78.Top = 2.114583!
    Me.Label78.Width = 0.3333333!
    '
    'Label79
    '
    Me.Label79.Height = 0.15625!
    Me.Label79.HyperLink = Nothing
    Me.Label79.Left = 0.375!
    Me.Label79.Name = "Label79"
    Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
        " 1"
    Me.Label79.Tag = ""
    Me.Label79.Text = "Parent File"
    Me.Label79.Top = 2.270833!
    Me.Label79.Width = 1.427083!
    '
    'Label80
    '
    Me.Label80.Height = 0.15625!
    Me.Label80.HyperLink = Nothing
    Me.Label80.Left = 0.375!
    Me.Label80.Name = "Label80"
    Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
        " 1"
    Me.Label80.Tag = ""
    Me.Label80.Text = "Provider File"
    Me.Label80.Top = 2.114583!
    Me.Label80.Width = 1.427083!
    '
    'Text99
    '
    Me.Text99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text99.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text99.CanGrow = False
    Me.Text99.DataField = "CertificateText"
    Me.Text99.Height = 0.6563331!
    Me.Text99.Left = 0.0!
    Me.Text99.Name = "Text99"
    Me.Text99.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
        " normal; text-align: left"
    Me.Text99.Tag = ""
    Me.Text99.Text = "CertificateText"
    Me.Text99.Top = 1.166667!
    Me.Text99.Width = 7.875!
    '
    'PaymentTypeHeader
    '
    Me.PaymentTypeHeader.CanGrow = False
    Me.PaymentTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPaymentTypeSchedule, Me.Line6, Me.Line7, Me.Line8})
    Me.PaymentTypeHeader.DataField = "PaymentType"
    Me.PaymentTypeHeader.Height = 0.1527612!
    Me.PaymentTypeHeader.KeepTogether = True
    Me.PaymentTypeHeader.Name = "PaymentTypeHeader"
    Me.PaymentTypeHeader.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.Before
    '
    'txtPaymentTypeSchedule
    '
    Me.txtPaymentTypeSchedule.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPaymentTypeSchedule.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPaymentTypeSchedule.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPaymentTypeSchedule.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtPaymentTypeSchedule.DataField = "=PaymentType + "" Schedule"""
    Me.txtPaymentTypeSchedule.Height = 0.1667!
    Me.txtPaymentTypeSchedule.Left = 0.0!
    Me.txtPaymentTypeSchedule.Name = "txtPaymentTypeSchedule"
    Me.txtPaymentTypeSchedule.Style = "font-size: 8pt; font-weight: bold; text-align: center"
    Me.txtPaymentTypeSchedule.Text = "PaymentTypeSchedule"
    Me.txtPaymentTypeSchedule.Top = 0.0!
    Me.txtPaymentTypeSchedule.Width = 3.9583!
    '
    'Line6
    '
    Me.Line6.Height = 0.167!
    Me.Line6.Left = 0.0!
    Me.Line6.LineWeight = 1.0!
    Me.Line6.Name = "Line6"
    Me.Line6.Top = 0.0!
    Me.Line6.Width = 0.0!
    Me.Line6.X1 = 0.0!
    Me.Line6.X2 = 0.0!
    Me.Line6.Y1 = 0.0!
    Me.Line6.Y2 = 0.167!
    '
    'Line7
    '
    Me.Line7.Height = 0.167!
    Me.Line7.Left = 3.958!
    Me.Line7.LineWeight = 1.0!
    Me.Line7.Name = "Line7"
    Me.Line7.Top = 0.0!
    Me.Line7.Width = 0.0!
    Me.Line7.X1 = 3.958!
    Me.Line7.X2 = 3.958!
    Me.Line7.Y1 = 0.0!
    Me.Line7.Y2 = 0.167!
    '
    'Line8
    '
    Me.Line8.Height = 0.0!
    Me.Line8.Left = 0.0!
    Me.Line8.LineWeight = 3.0!
    Me.Line8.Name = "Line8"
    Me.Line8.Top = 0.0!
    Me.Line8.Width = 3.9583!
    Me.Line8.X1 = 0.0!
    Me.Line8.X2 = 3.9583!
    Me.Line8.Y1 = 0.0!
    Me.Line8.Y2 = 0.0!
    '
    'PaymentTypeFooter
    '
    Me.PaymentTypeFooter.CanGrow = False
    Me.PaymentTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.Line3, Me.txtContractedHoursPerWeek, Me.txtVariableHoursPerWeek, Me.Line4, Me.Line5, Me.Label1, Me.Label2})
    Me.PaymentTypeFooter.Height = 0.3923444!
    Me.PaymentTypeFooter.KeepTogether = True
    Me.PaymentTypeFooter.Name = "PaymentTypeFooter"
    '
    'Line1
    '
    Me.Line1.Height = 0.3854!
    Me.Line1.Left = 3.9583!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.0!
    Me.Line1.Width = 0.0!
    Me.Line1.X1 = 3.9583!
    Me.Line1.X2 = 3.9583!
    Me.Line1.Y1 = 0.0!
    Me.Line1.Y2 = 0.3854!
    '
    'Line2
    '
    Me.Line2.Height = 0.3854!
    Me.Line2.Left = 0.0!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.0!
    Me.Line2.Width = 0.0!
    Me.Line2.X1 = 0.0!
    Me.Line2.X2 = 0.0!
    Me.Line2.Y1 = 0.0!
    Me.Line2.Y2 = 0.3854!
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 0.0!
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 0.3854!
    Me.Line3.Width = 3.9583!
    Me.Line3.X1 = 0.0!
    Me.Line3.X2 = 3.9583!
    Me.Line3.Y1 = 0.3854!
    Me.Line3.Y2 = 0.3854!
    '
    'txtContractedHoursPerWeek
    '
    Me.txtContractedHoursPerWeek.DataField = "ConHours"
    Me.txtContractedHoursPerWeek.Height = 0.146!
    Me.txtContractedHoursPerWeek.Left = 1.6458!
    Me.txtContractedHoursPerWeek.Name = "txtContractedHoursPerWeek"
    Me.txtContractedHoursPerWeek.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
    Me.txtContractedHoursPerWeek.Text = "ContractedHoursPerWeek"
    Me.txtContractedHoursPerWeek.Top = 0.0104!
    Me.txtContractedHoursPerWeek.Width = 1.2083!
    '
    'txtVariableHoursPerWeek
    '
    Me.txtVariableHoursPerWeek.DataField = "VarHours"
    Me.txtVariableHoursPerWeek.Height = 0.146!
    Me.txtVariableHoursPerWeek.Left = 1.646!
    Me.txtVariableHoursPerWeek.Name = "txtVariableHoursPerWeek"
    Me.txtVariableHoursPerWeek.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
    Me.txtVariableHoursPerWeek.Text = "VariableHoursPerWeek"
    Me.txtVariableHoursPerWeek.Top = 0.1771!
    Me.txtVariableHoursPerWeek.Width = 1.2083!
    '
    'Line4
    '
    Me.Line4.Height = 0.0!
    Me.Line4.Left = 1.646!
    Me.Line4.LineWeight = 1.0!
    Me.Line4.Name = "Line4"
    Me.Line4.Top = 0.156!
    Me.Line4.Width = 1.2396!
    Me.Line4.X1 = 1.646!
    Me.Line4.X2 = 2.8856!
    Me.Line4.Y1 = 0.156!
    Me.Line4.Y2 = 0.156!
    '
    'Line5
    '
    Me.Line5.Height = 0.0!
    Me.Line5.Left = 1.646!
    Me.Line5.LineWeight = 1.0!
    Me.Line5.Name = "Line5"
    Me.Line5.Top = 0.323!
    Me.Line5.Width = 1.2396!
    Me.Line5.X1 = 1.646!
    Me.Line5.X2 = 2.8856!
    Me.Line5.Y1 = 0.323!
    Me.Line5.Y2 = 0.323!
    '
    'Label1
    '
    Me.Label1.Height = 0.1458!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0.0417!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-size: 8pt"
    Me.Label1.Text = "Contracted Hours Approved:"
    Me.Label1.Top = 0.0104!
    Me.Label1.Width = 1.5833!
    '
    'Label2
    '
    Me.Label2.Height = 0.1458!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 0.042!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "font-size: 8pt"
    Me.Label2.Text = "Variable Hours Approved:"
    Me.Label2.Top = 0.177!
    Me.Label2.Width = 1.5833!
    '
    'ChildLastNameHeader
    '
    Me.ChildLastNameHeader.DataField = "ChildLastName"
    Me.ChildLastNameHeader.Height = 0.0!
    Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
    '
    'ChildLastNameFooter
    '
    Me.ChildLastNameFooter.Height = 0.0!
    Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
    '
    'ChildFirstNameHeader
    '
    Me.ChildFirstNameHeader.DataField = "ChildFirstName"
    Me.ChildFirstNameHeader.Height = 0.0!
    Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
    '
    'ChildFirstNameFooter
    '
    Me.ChildFirstNameFooter.Height = 0.0!
    Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
    '
    'CertificateIDHeader
    '
    Me.CertificateIDHeader.DataField = "CertificateID"
    Me.CertificateIDHeader.Height = 0.0!
    Me.CertificateIDHeader.Name = "CertificateIDHeader"
    '
    'CertificateIDFooter
    '
    Me.CertificateIDFooter.Height = 0.0!
    Me.CertificateIDFooter.Name = "CertificateIDFooter"
    '
    'CertificateReport_ELRATIA
    '
    Me.MasterReport = False
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\ActiveReportsImport2000.mdb"
    OleDBDataSource1.SQL = "Select * from [qrptCertificate_ELRATIA_All]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.Margins.Bottom = 0.547!
    Me.PageSettings.Margins.Left = 0.2!
    Me.PageSettings.Margins.Right = 0.38!
    Me.PageSettings.Margins.Top = 0.2!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 8.0!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.ChildLastNameHeader)
    Me.Sections.Add(Me.ChildFirstNameHeader)
    Me.Sections.Add(Me.CertificateIDHeader)
    Me.Sections.Add(Me.PaymentTypeHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PaymentTypeFooter)
    Me.Sections.Add(Me.CertificateIDFooter)
    Me.Sections.Add(Me.ChildFirstNameFooter)
    Me.Sections.Add(Me.ChildLastNameFooter)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgencyCSZ, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text24, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text25, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text27, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text29, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text31, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text33, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtHello, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text62, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text63, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text64, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblAdditionalNotes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text99, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPaymentTypeSchedule, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtContractedHoursPerWeek, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVariableHoursPerWeek, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents Box65 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents txtWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text63 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Line93 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line92 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtAgencyCSZ As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line77 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line84 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line85 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line86 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line87 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line88 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line89 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line90 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line91 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblAdditionalNotes As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text99 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PaymentTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents txtPaymentTypeSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PaymentTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents txtContractedHoursPerWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtVariableHoursPerWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents CertificateIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents CertificateIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
  Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
  Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents txtHello As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
