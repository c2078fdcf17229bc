<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNOATerminationReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOATerminationReport_TALREVAN))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text241 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CenterType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrintTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFooterAgency1_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency1_Website = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterAgency2_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Location = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Telephone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FooterAgency6_Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterAgency6_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.08333334!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Notification"
        Me.Label0.Top = 1.583333!
        Me.Label0.Width = 7.833333!
        '
        'Label34
        '
        Me.Label34.Height = 0.3333333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.08333334!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Termination"
        Me.Label34.Top = 1.291667!
        Me.Label34.Width = 7.833333!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.875!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 1.25!
        Me.Label6.Width = 1.083333!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.875!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Time Printed:"
        Me.Label8.Top = 1.458333!
        Me.Label8.Width = 1.083333!
        '
        'Text30
        '
        Me.Text30.DataField = "FamilyID"
        Me.Text30.Height = 0.21875!
        Me.Text30.Left = 7.0!
        Me.Text30.Name = "Text30"
        Me.Text30.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text30.Tag = ""
        Me.Text30.Text = "FamilyID"
        Me.Text30.Top = 1.666667!
        Me.Text30.Width = 1.0!
        '
        'Label31
        '
        Me.Label31.Height = 0.2083333!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.875!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Family ID:"
        Me.Label31.Top = 1.666667!
        Me.Label31.Width = 1.083333!
        '
        'Text32
        '
        Me.Text32.DataField = "ProviderID"
        Me.Text32.Height = 0.21875!
        Me.Text32.Left = 7.0!
        Me.Text32.Name = "Text32"
        Me.Text32.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text32.Tag = ""
        Me.Text32.Text = "ProviderID"
        Me.Text32.Top = 1.875!
        Me.Text32.Width = 1.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.2083333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.875!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Provider ID:"
        Me.Label33.Top = 1.875!
        Me.Label33.Width = 1.083333!
        '
        'Text241
        '
        Me.Text241.DataField = "ContractingTech"
        Me.Text241.Height = 0.21875!
        Me.Text241.Left = 6.302083!
        Me.Text241.Name = "Text241"
        Me.Text241.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.Text241.Tag = ""
        Me.Text241.Text = "ContractingTech"
        Me.Text241.Top = 2.25!
        Me.Text241.Width = 1.666667!
        '
        'Label242
        '
        Me.Label242.Height = 0.21875!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.416667!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Authorization Specialist:"
        Me.Label242.Top = 2.25!
        Me.Label242.Width = 1.854167!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAction, Me.Label11, Me.TextBox3, Me.Label3})
        Me.Detail.Height = 1.21875!
        Me.Detail.Name = "Detail"
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 1.948!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.125!
        Me.txtAction.Width = 4.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.823!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Action:"
        Me.Label11.Top = 0.125!
        Me.Label11.Width = 1.072917!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ChildName"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 1.948!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ChildName"
        Me.TextBox3.Top = 0.64!
        Me.TextBox3.Width = 5.125!
        '
        'Label3
        '
        Me.Label3.Height = 0.21875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.823!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child's Name:"
        Me.Label3.Top = 0.64!
        Me.Label3.Width = 1.072917!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.8750001!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.0!
        Me.ProviderName.Width = 3.0!
        '
        'StreetAddress
        '
        Me.StreetAddress.DataField = "ProviderAddress"
        Me.StreetAddress.Height = 0.2083333!
        Me.StreetAddress.Left = 0.8750001!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = "ProviderAddress"
        Me.StreetAddress.Top = 0.2083333!
        Me.StreetAddress.Width = 3.0!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "ProviderCityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.8750001!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "ProviderCityStateZip"
        Me.CityStateZip.Top = 0.4166666!
        Me.CityStateZip.Width = 3.0!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 5.291667!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 0.0!
        Me.EffectiveDate.Width = 1.833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Effective Date:"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.125!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.2083333!
        Me.FamilyName.Left = 4.875!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0.2083333!
        Me.FamilyName.Width = 2.958333!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent A:"
        Me.Label7.Top = 0.2083333!
        Me.Label7.Width = 0.75!
        '
        'CenterType
        '
        Me.CenterType.DataField = "ProviderType"
        Me.CenterType.Height = 0.25!
        Me.CenterType.Left = 0.8750001!
        Me.CenterType.Name = "CenterType"
        Me.CenterType.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.CenterType.Tag = ""
        Me.CenterType.Text = "ProviderType"
        Me.CenterType.Top = 0.6666666!
        Me.CenterType.Width = 6.958333!
        '
        'txtSecondaryFamilyName
        '
        Me.txtSecondaryFamilyName.DataField = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Height = 0.2083333!
        Me.txtSecondaryFamilyName.Left = 4.875!
        Me.txtSecondaryFamilyName.Name = "txtSecondaryFamilyName"
        Me.txtSecondaryFamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryFamilyName.Tag = ""
        Me.txtSecondaryFamilyName.Text = "SecondaryFamilyName"
        Me.txtSecondaryFamilyName.Top = 0.4166666!
        Me.txtSecondaryFamilyName.Width = 2.958333!
        '
        'Label38
        '
        Me.Label38.Height = 0.21875!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.125!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Parent B:"
        Me.Label38.Top = 0.4166666!
        Me.Label38.Width = 0.75!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CreationDate"
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 6.238!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Text = "CreationDate"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.0!
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = " TALREVAN AUTHORIZED SIGNATURE_______________________________________________________   " &
    "  DATE ____________________"
        Me.Label107.Top = 0.0!
        Me.Label107.Width = 8.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = " Please keep for your records.  If you have any questions regarding the above action, " &
    "please contact the Authorization Specialist."
        Me.Label1.Top = 0.3333!
        Me.Label1.Width = 8.0!
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label34, Me.Label6, Me.Label8, Me.Text30, Me.Label31, Me.Text32, Me.Label33, Me.Text241, Me.Label242, Me.txtPrintDate, Me.txtPrintTime, Me.LogoImage})
        Me.NOAPageHeader.Height = 2.6667!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.208!
        Me.txtPrintDate.Left = 6.958!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = resources.GetString("txtPrintDate.OutputFormat")
        Me.txtPrintDate.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 1.25!
        Me.txtPrintDate.Width = 1.041999!
        '
        'txtPrintTime
        '
        Me.txtPrintTime.DataField = "PrintDate"
        Me.txtPrintTime.Height = 0.208!
        Me.txtPrintTime.Left = 6.958!
        Me.txtPrintTime.Name = "txtPrintTime"
        Me.txtPrintTime.OutputFormat = resources.GetString("txtPrintTime.OutputFormat")
        Me.txtPrintTime.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintTime.Text = "PrintDate"
        Me.txtPrintTime.Top = 1.458!
        Me.txtPrintTime.Width = 1.041999!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.125!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.08299994!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.053!
        Me.LogoImage.Width = 1.407!
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.TextBox1, Me.Label1, Me.Label12, Me.Label13, Me.Label14, Me.txtFooterAgency1_Location, Me.txtFooterAgency1_Telephone, Me.txtFooterAgency1_Address, Me.txtFooterAgency1_Website, Me.txtFooterAgency2_Location, Me.txtFooterAgency2_Telephone, Me.txtFooterAgency2_Address, Me.FooterAgency6_Location, Me.FooterAgency6_Telephone, Me.FooterAgency6_Address})
        Me.NOAPageFooter.Height = 2.0417!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        Me.NOAPageFooter.PrintAtBottom = True
        '
        'Label12
        '
        Me.Label12.DataField = "FooterAgency5_Location"
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.4063!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "FooterAgency5_Location"
        Me.Label12.Top = 0.625!
        Me.Label12.Width = 3.125!
        '
        'Label13
        '
        Me.Label13.DataField = "FooterAgency5_Telephone"
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.417!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "FooterAgency5_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label13.Top = 0.793!
        Me.Label13.Width = 3.125!
        '
        'Label14
        '
        Me.Label14.DataField = "FooterAgency5_Address"
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.417!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "FooterAgency5_Address"
        Me.Label14.Top = 0.9590001!
        Me.Label14.Width = 3.125!
        '
        'txtFooterAgency1_Location
        '
        Me.txtFooterAgency1_Location.DataField = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Height = 0.1666667!
        Me.txtFooterAgency1_Location.Left = 0.875!
        Me.txtFooterAgency1_Location.Name = "txtFooterAgency1_Location"
        Me.txtFooterAgency1_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Location.Tag = ""
        Me.txtFooterAgency1_Location.Text = "FooterAgency1_Location"
        Me.txtFooterAgency1_Location.Top = 0.625!
        Me.txtFooterAgency1_Location.Width = 3.125!
        '
        'txtFooterAgency1_Telephone
        '
        Me.txtFooterAgency1_Telephone.DataField = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Height = 0.1666667!
        Me.txtFooterAgency1_Telephone.Left = 0.8750001!
        Me.txtFooterAgency1_Telephone.Name = "txtFooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Telephone.Tag = ""
        Me.txtFooterAgency1_Telephone.Text = "FooterAgency1_Telephone"
        Me.txtFooterAgency1_Telephone.Top = 0.792!
        Me.txtFooterAgency1_Telephone.Width = 3.125!
        '
        'txtFooterAgency1_Address
        '
        Me.txtFooterAgency1_Address.DataField = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Height = 0.1666667!
        Me.txtFooterAgency1_Address.Left = 0.8750001!
        Me.txtFooterAgency1_Address.Name = "txtFooterAgency1_Address"
        Me.txtFooterAgency1_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Address.Tag = ""
        Me.txtFooterAgency1_Address.Text = "FooterAgency1_Address"
        Me.txtFooterAgency1_Address.Top = 0.959!
        Me.txtFooterAgency1_Address.Width = 3.125!
        '
        'txtFooterAgency1_Website
        '
        Me.txtFooterAgency1_Website.DataField = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Height = 0.1666667!
        Me.txtFooterAgency1_Website.Left = 0.8750001!
        Me.txtFooterAgency1_Website.Name = "txtFooterAgency1_Website"
        Me.txtFooterAgency1_Website.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency1_Website.Tag = ""
        Me.txtFooterAgency1_Website.Text = "FooterAgency1_Website"
        Me.txtFooterAgency1_Website.Top = 1.126!
        Me.txtFooterAgency1_Website.Width = 3.125!
        '
        'txtFooterAgency2_Location
        '
        Me.txtFooterAgency2_Location.DataField = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Height = 0.1666667!
        Me.txtFooterAgency2_Location.Left = 0.875!
        Me.txtFooterAgency2_Location.Name = "txtFooterAgency2_Location"
        Me.txtFooterAgency2_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_Location.Tag = ""
        Me.txtFooterAgency2_Location.Text = "FooterAgency2_Location"
        Me.txtFooterAgency2_Location.Top = 1.4271!
        Me.txtFooterAgency2_Location.Width = 3.5!
        '
        'txtFooterAgency2_Telephone
        '
        Me.txtFooterAgency2_Telephone.DataField = "FooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Height = 0.1666667!
        Me.txtFooterAgency2_Telephone.Left = 0.8750001!
        Me.txtFooterAgency2_Telephone.Name = "txtFooterAgency2_Telephone"
        Me.txtFooterAgency2_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_Telephone.Tag = ""
        Me.txtFooterAgency2_Telephone.Text = "FooterAgency2_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtFooterAgency2_Telephone.Top = 1.593333!
        Me.txtFooterAgency2_Telephone.Width = 3.5!
        '
        'txtFooterAgency2_Address
        '
        Me.txtFooterAgency2_Address.DataField = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Height = 0.1666667!
        Me.txtFooterAgency2_Address.Left = 0.8750001!
        Me.txtFooterAgency2_Address.Name = "txtFooterAgency2_Address"
        Me.txtFooterAgency2_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.txtFooterAgency2_Address.Tag = ""
        Me.txtFooterAgency2_Address.Text = "FooterAgency2_Address"
        Me.txtFooterAgency2_Address.Top = 1.76!
        Me.txtFooterAgency2_Address.Width = 3.5!
        '
        'FooterAgency6_Location
        '
        Me.FooterAgency6_Location.DataField = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Height = 0.1666667!
        Me.FooterAgency6_Location.Left = 4.417!
        Me.FooterAgency6_Location.Name = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Location.Tag = ""
        Me.FooterAgency6_Location.Text = "FooterAgency6_Location"
        Me.FooterAgency6_Location.Top = 1.4271!
        Me.FooterAgency6_Location.Width = 3.5!
        '
        'FooterAgency6_Telephone
        '
        Me.FooterAgency6_Telephone.DataField = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Height = 0.1666667!
        Me.FooterAgency6_Telephone.Left = 4.406!
        Me.FooterAgency6_Telephone.Name = "FooterAgency6_Telephone"
        Me.FooterAgency6_Telephone.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Telephone.Tag = ""
        Me.FooterAgency6_Telephone.Text = "FooterAgency6_Telephone" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.FooterAgency6_Telephone.Top = 1.594!
        Me.FooterAgency6_Telephone.Width = 3.5!
        '
        'FooterAgency6_Address
        '
        Me.FooterAgency6_Address.DataField = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Height = 0.1666667!
        Me.FooterAgency6_Address.Left = 4.406!
        Me.FooterAgency6_Address.Name = "FooterAgency6_Address"
        Me.FooterAgency6_Address.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.FooterAgency6_Address.Tag = ""
        Me.FooterAgency6_Address.Text = "FooterAgency6_Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "_" &
    "Address"
        Me.FooterAgency6_Address.Top = 1.761!
        Me.FooterAgency6_Address.Width = 3.5!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7, Me.CenterType, Me.txtSecondaryFamilyName, Me.Label38})
        Me.GroupHeader1.Height = 0.9166666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderNOATerminationReport_TALREVAN
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNOATerm]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.NOAPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency1_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterAgency2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Telephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterAgency6_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents CenterType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text241 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrintTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
