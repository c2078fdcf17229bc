<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProviderNOATerminationReport_GARNOBEX
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOATerminationReport_GARNOBEX))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.SubReportChildren = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.txtAction, Me.Label11, Me.SubReportChildren})
        Me.Detail.Height = 1.697917!
        Me.Detail.Name = "Detail"
        '
        'Label5
        '
        Me.Label5.Height = 0.21875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.521!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Child(ren) Name(s):"
        Me.Label5.Top = 0.6350001!
        Me.Label5.Width = 1.5!
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 1.646!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.00999999!
        Me.txtAction.Width = 6.354!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.521!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Action:"
        Me.Label11.Top = 0!
        Me.Label11.Width = 1.125!
        '
        'SubReportChildren
        '
        Me.SubReportChildren.CloseBorder = False
        Me.SubReportChildren.Height = 1.0!
        Me.SubReportChildren.Left = 2.021!
        Me.SubReportChildren.Name = "SubReportChildren"
        Me.SubReportChildren.Report = Nothing
        Me.SubReportChildren.ReportName = "SubReportChildren"
        Me.SubReportChildren.Top = 0.6350001!
        Me.SubReportChildren.Width = 2.802!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label6, Me.txtPrintDate})
        Me.NOAPageHeader.DataField = ""
        Me.NOAPageHeader.Height = 1.4375!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166698!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Notice of Action"
        Me.Label0.Top = 0.3333333!
        Me.Label0.Width = 3.041667!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.833333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.083333!
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.208!
        Me.txtPrintDate.Left = 6.916333!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = resources.GetString("txtPrintDate.OutputFormat")
        Me.txtPrintDate.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 0!
        Me.txtPrintDate.Width = 1.042!
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Height = 0!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7})
        Me.GroupHeader1.Height = 0.9166666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.521!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.0!
        Me.ProviderName.Width = 3.0!
        '
        'StreetAddress
        '
        Me.StreetAddress.DataField = "ProviderAddress"
        Me.StreetAddress.Height = 0.2083333!
        Me.StreetAddress.Left = 0.521!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = "ProviderAddress"
        Me.StreetAddress.Top = 0.2083333!
        Me.StreetAddress.Width = 3.0!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "ProviderCityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.521!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "ProviderCityStateZip"
        Me.CityStateZip.Top = 0.4166666!
        Me.CityStateZip.Width = 3.0!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 5.416667!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 0.01!
        Me.EffectiveDate.Width = 1.833333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Effective Date:"
        Me.Label4.Top = 0.01!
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
        Me.FamilyName.Top = 0.2183333!
        Me.FamilyName.Width = 3.083333!
        '
        'Label7
        '
        Me.Label7.Height = 0.21875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent:"
        Me.Label7.Top = 0.2183333!
        Me.Label7.Width = 0.5833333!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'ProviderNOATerminationReport_GARNOBEX
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.MasterReport = False
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.NOAPageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.NOAPageFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubReportChildren As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
