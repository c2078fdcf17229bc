<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderRequestForDocumentationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor. Otherwise, the ActiveReports Designer might not be able to support the modification.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderRequestForDocumentationReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderRequiredDocument = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lnRequiredDocument = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtProviderRequiredDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 7.450581E-09!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderRequiredDocument, Me.lnRequiredDocument})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtProviderRequiredDocument
        '
        Me.txtProviderRequiredDocument.DataField = "ProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Height = 0.1666667!
        Me.txtProviderRequiredDocument.Left = 0.75!
        Me.txtProviderRequiredDocument.Name = "txtProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderRequiredDocument.Tag = ""
        Me.txtProviderRequiredDocument.Text = "ProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Top = 0.04166667!
        Me.txtProviderRequiredDocument.Width = 6.521!
        '
        'lnRequiredDocument
        '
        Me.lnRequiredDocument.Height = 0.0!
        Me.lnRequiredDocument.Left = 0.0!
        Me.lnRequiredDocument.LineWeight = 0.0!
        Me.lnRequiredDocument.Name = "lnRequiredDocument"
        Me.lnRequiredDocument.Tag = ""
        Me.lnRequiredDocument.Top = 0.1666667!
        Me.lnRequiredDocument.Width = 0.7083333!
        Me.lnRequiredDocument.X1 = 0.0!
        Me.lnRequiredDocument.X2 = 0.7083333!
        Me.lnRequiredDocument.Y1 = 0.1666667!
        Me.lnRequiredDocument.Y2 = 0.1666667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label86, Me.Line239, Me.Label243, Me.txtAgencyAddress, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.ReportInfo2})
        Me.PageFooter.Height = 1.208334!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.02083325!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "AUTHORIZED SIGNATURE"
        Me.Label107.Top = 0.02083367!
        Me.Label107.Width = 1.666667!
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.02083325!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Please keep for your records.  If you have any questions regarding the above acti" &
    "on, please contact the agency at the phone number below."
        Me.Label86.Top = 0.3125003!
        Me.Label86.Width = 7.291167!
        '
        'Line239
        '
        Me.Line239.Height = 0.0!
        Me.Line239.Left = 1.697917!
        Me.Line239.LineWeight = 0.0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.1875003!
        Me.Line239.Width = 3.333333!
        Me.Line239.X1 = 1.697917!
        Me.Line239.X2 = 5.03125!
        Me.Line239.Y1 = 0.1875003!
        Me.Line239.Y2 = 0.1875003!
        '
        'Label243
        '
        Me.Label243.Height = 0.2083333!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.02083325!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "A copy has been sent to the parent."
        Me.Label243.Top = 0.5208337!
        Me.Label243.Width = 7.292167!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddressPhone"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.02083325!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddressPhone"
        Me.txtAgencyAddress.Top = 0.8125003!
        Me.txtAgencyAddress.Width = 7.292167!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 0.8958333!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 1.020834!
        Me.txtEffectiveDate.Width = 1.083333!
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.06249993!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Effective Date:"
        Me.Label168.Top = 1.020834!
        Me.Label168.Width = 0.7916667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 5.896667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Date Printed:"
        Me.Label169.Top = 1.041667!
        Me.Label169.Width = 0.7083333!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 6.605!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 1.042!
        Me.ReportInfo2.Width = 0.708!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanShrink = True
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.txtScheduleID, Me.Label115, Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip, Me.txtProviderID, Me.Label121, Me.txtFamilyID, Me.Label74, Me.txtChildID, Me.Label119, Me.txtProviderType, Me.Label151, Me.txtSpecialistName, Me.Label242, Me.txtNotes, Me.ChildName, Me.Label142, Me.txtFamilyName, Me.Label141, Me.AgencyName, Me.LogoImage, Me.Label1, Me.Label2})
        Me.ReportHeader.Height = 2.686666!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.266!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Arial; font-size: 12pt; font-style: normal; font-weigh" &
    "t: bold; text-align: center; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Request for Documentation"
        Me.TextBox1.Top = 0.535!
        Me.TextBox1.Width = 7.271!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 5.478!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 2.23!
        Me.txtScheduleID.Width = 0.8250001!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 4.468!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Schedule ID:"
        Me.Label115.Top = 2.23!
        Me.Label115.Width = 0.9676666!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 1.054!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 1.351!
        Me.txtProviderName.Width = 2.364!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 1.054!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 1.559333!
        Me.txtProviderAddress.Width = 2.364!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtProviderCityStateZip.Height = 0.1666667!
        Me.txtProviderCityStateZip.Left = 1.054!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "ProviderCityStateZip"
        Me.txtProviderCityStateZip.Top = 1.768!
        Me.txtProviderCityStateZip.Width = 2.364333!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 1.054!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.101!
        Me.txtProviderID.Width = 0.925!
        '
        'Label121
        '
        Me.Label121.Height = 0.1666667!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.05200002!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Provider ID:"
        Me.Label121.Top = 1.101!
        Me.Label121.Width = 0.9490001!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.479!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1.351!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.47!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Family ID:"
        Me.Label74.Top = 1.351!
        Me.Label74.Width = 0.9666662!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 5.479!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 1.768!
        Me.txtChildID.Width = 0.625!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.47!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Child ID:"
        Me.Label119.Top = 1.768!
        Me.Label119.Width = 0.9666662!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 1.054!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.976!
        Me.txtProviderType.Width = 2.375!
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0.05200002!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Provider Type:"
        Me.Label151.Top = 1.976!
        Me.Label151.Width = 0.960333!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 5.479!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.976!
        Me.txtSpecialistName.Width = 1.834001!
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.469!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Parent Specialist:"
        Me.Label242.Top = 1.976!
        Me.Label242.Width = 0.9676661!
        '
        'txtNotes
        '
        Me.txtNotes.CanShrink = True
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.208!
        Me.txtNotes.Left = 0.021!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 2.487!
        Me.txtNotes.Width = 7.25!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 5.478!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 1.559!
        Me.ChildName.Width = 1.834001!
        '
        'Label142
        '
        Me.Label142.Height = 0.1666667!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.469!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label142.Tag = ""
        Me.Label142.Text = "Child Name:"
        Me.Label142.Top = 1.559!
        Me.Label142.Width = 0.9669724!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.437!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.101!
        Me.txtFamilyName.Width = 1.834001!
        '
        'Label141
        '
        Me.Label141.Height = 0.1666667!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.469!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Family Name:"
        Me.Label141.Top = 1.101!
        Me.Label141.Width = 0.9669724!
        '
        'AgencyName
        '
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.258!
        Me.AgencyName.Left = 1.788139E-07!
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-" &
    "style: normal; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 0.125!
        Me.AgencyName.Width = 7.271!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.875!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.042!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.05200002!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Name:"
        Me.Label1.Top = 1.351!
        Me.Label1.Width = 0.9489999!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.05200002!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Address:"
        Me.Label2.Top = 1.601!
        Me.Label2.Width = 0.9600001!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProviderRequestForDocumentationReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderRequestForDocumentation]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.55!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.24!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.366666!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderRequiredDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtProviderRequiredDocument As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lnRequiredDocument As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Friend WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
