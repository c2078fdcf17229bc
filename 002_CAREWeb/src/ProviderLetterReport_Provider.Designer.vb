<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderLetterReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the standard code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderLetterReport_Provider))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0F
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderRequiredDocument, Me.lnRequiredDocument})
        Me.Detail1.Height = 0.2083333F
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProviderRequiredDocument
        '
        Me.txtProviderRequiredDocument.DataField = "ProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Height = 0.1666667F
        Me.txtProviderRequiredDocument.Left = 0.75F
        Me.txtProviderRequiredDocument.Name = "txtProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderRequiredDocument.Tag = ""
        Me.txtProviderRequiredDocument.Text = "ProviderRequiredDocument"
        Me.txtProviderRequiredDocument.Top = 0.04166667F
        Me.txtProviderRequiredDocument.Width = 7.092F
        '
        'lnRequiredDocument
        '
        Me.lnRequiredDocument.Height = 0.0F
        Me.lnRequiredDocument.Left = 0.0F
        Me.lnRequiredDocument.LineWeight = 0.0F
        Me.lnRequiredDocument.Name = "lnRequiredDocument"
        Me.lnRequiredDocument.Tag = ""
        Me.lnRequiredDocument.Top = 0.1666667F
        Me.lnRequiredDocument.Width = 0.7083333F
        Me.lnRequiredDocument.X1 = 0.0F
        Me.lnRequiredDocument.X2 = 0.7083333F
        Me.lnRequiredDocument.Y1 = 0.1666667F
        Me.lnRequiredDocument.Y2 = 0.1666667F
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label86, Me.Line239, Me.Label243, Me.txtAgencyAddress, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.ReportInfo2})
        Me.PageFooter.Height = 1.208334F
        Me.PageFooter.Name = "PageFooter"
        '
        'Label107
        '
        Me.Label107.Height = 0.25F
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.0F
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = "AUTHORIZED SIGNATURE"
        Me.Label107.Top = 0.04166667F
        Me.Label107.Width = 1.666667F
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333F
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.0F
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Please keep for your records.  If you have any questions regarding the above action, please contact the agency at the phone number below."
        Me.Label86.Top = 0.3333333F
        Me.Label86.Width = 7.958333F
        '
        'Line239
        '
        Me.Line239.Height = 0.0F
        Me.Line239.Left = 1.677083F
        Me.Line239.LineWeight = 0.0F
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.2083333F
        Me.Line239.Width = 3.333334F
        Me.Line239.X1 = 1.677083F
        Me.Line239.X2 = 5.010417F
        Me.Line239.Y1 = 0.2083333F
        Me.Line239.Y2 = 0.2083333F
        '
        'Label243
        '
        Me.Label243.Height = 0.2083333F
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.0F
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "A copy has been sent to the parent."
        Me.Label243.Top = 0.5416667F
        Me.Label243.Width = 7.958333F
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddressPhone"
        Me.txtAgencyAddress.Height = 0.1666667F
        Me.txtAgencyAddress.Left = 0.0F
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddressPhone"
        Me.txtAgencyAddress.Top = 0.8333333F
        Me.txtAgencyAddress.Width = 7.958333F
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667F
        Me.txtEffectiveDate.Left = 0.875F
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 1.041667F
        Me.txtEffectiveDate.Width = 1.083333F
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667F
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.04166667F
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Effective Date:"
        Me.Label168.Top = 1.041667F
        Me.Label168.Width = 0.7916667F
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667F
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.541667F
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Date Printed:"
        Me.Label169.Top = 1.041667F
        Me.Label169.Width = 0.7083333F
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166F
        Me.ReportInfo2.Left = 7.25F
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Arial; font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 1.042F
        Me.ReportInfo2.Width = 0.708F
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanShrink = True
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip, Me.txtProviderID, Me.Label121, Me.txtProviderType, Me.Label151, Me.txtNotes, Me.AgencyName, Me.LogoImage, Me.Label1, Me.Label2, Me.TextBox1})
        Me.ReportHeader.Height = 2.394F
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667F
        Me.txtProviderName.Left = 1.323F
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 1.376F
        Me.txtProviderName.Width = 2.364F
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1666667F
        Me.txtProviderAddress.Left = 1.323F
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 1.584333F
        Me.txtProviderAddress.Width = 2.364F
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
        Me.txtProviderCityStateZip.Height = 0.1666667F
        Me.txtProviderCityStateZip.Left = 1.323F
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "ProviderCityStateZip"
        Me.txtProviderCityStateZip.Top = 1.793F
        Me.txtProviderCityStateZip.Width = 2.364333F
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667F
        Me.txtProviderID.Left = 5.136F
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.418F
        Me.txtProviderID.Width = 0.925F
        '
        'Label121
        '
        Me.Label121.Height = 0.1666667F
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.134F
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Provider ID:"
        Me.Label121.Top = 1.418F
        Me.Label121.Width = 0.9490001F
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667F
        Me.txtProviderType.Left = 5.125F
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.626F
        Me.txtProviderType.Width = 2.183F
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667F
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.123001F
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Provider Type:"
        Me.Label151.Top = 1.626F
        Me.Label151.Width = 0.9603333F
        '
        'txtNotes
        '
        Me.txtNotes.CanShrink = True
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.2083333F
        Me.txtNotes.Left = 0.0F
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtNotes.Tag = ""
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 2.137F
        Me.txtNotes.Width = 7.842F
        '
        'AgencyName
        '
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.258F
        Me.AgencyName.Left = 0.02083343F
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-style: normal; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 0.2241668F
        Me.AgencyName.Width = 7.5F
        '
        'LogoImage
        '
        Me.LogoImage.Height = 1.041833F
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.06283325F
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.09916675F
        Me.LogoImage.Width = 2.0F
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667F
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.321F
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Name:"
        Me.Label1.Top = 1.376F
        Me.Label1.Width = 0.9490001F
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667F
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.321F
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Address:"
        Me.Label2.Top = 1.626F
        Me.Label2.Width = 0.96F
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2659999F
        Me.TextBox1.Left = 0.0F
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Arial; font-size: 12pt; font-style: normal; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Request for Documentation"
        Me.TextBox1.Top = 0.708F
        Me.TextBox1.Width = 7.5F
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0F
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProviderLetterReport_Provider
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JDoe\Documents\CAREREPORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderRequestForDocumentation_Provider]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25F
        Me.PageSettings.Margins.Left = 0.25F
        Me.PageSettings.Margins.Right = 0.25F
        Me.PageSettings.Margins.Top = 0.25F
        Me.PageSettings.PaperHeight = 11.0F
        Me.PageSettings.PaperWidth = 8.5F
        Me.PrintWidth = 8.0F
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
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
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtProviderRequiredDocument As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lnRequiredDocument As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
