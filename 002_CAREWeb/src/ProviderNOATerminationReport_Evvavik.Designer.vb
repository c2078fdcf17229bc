<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderNOATerminationReport_Evvavik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOATerminationReport_Evvavik))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CenterType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrintTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.75!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.Label5, Me.txtAction, Me.Label11, Me.TextBox5, Me.Label26})
        Me.Detail.Height = 1.09375!
        Me.Detail.Name = "Detail"
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 2.083!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.438!
        Me.ChildName.Width = 4.875!
        '
        'Label5
        '
        Me.Label5.Height = 0.21875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.9580001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Child's Name:"
        Me.Label5.Top = 0.438!
        Me.Label5.Width = 1.072917!
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 2.083!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.188!
        Me.txtAction.Width = 4.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.9580001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Action:"
        Me.Label11.Top = 0.188!
        Me.Label11.Width = 1.072917!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ProgramName"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 2.083!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ProgramName"
        Me.TextBox5.Top = 0.7183!
        Me.TextBox5.Width = 4.875!
        '
        'Label26
        '
        Me.Label26.Height = 0.21875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.9580001!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Program:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label26.Top = 0.7083001!
        Me.Label26.Width = 1.072917!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.9580001!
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
        Me.StreetAddress.Left = 0.9580001!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = "ProviderAddress"
        Me.StreetAddress.Top = 0.2083333!
        Me.StreetAddress.Width = 3.0!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "ProviderCityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.9580001!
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
        Me.EffectiveDate.Left = 5.374667!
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
        Me.Label4.Left = 4.208!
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
        Me.FamilyName.Left = 4.833!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0.2083333!
        Me.FamilyName.Width = 3.083333!
        '
        'Label7
        '
        Me.Label7.Height = 0.21875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.208!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent:"
        Me.Label7.Top = 0.2083333!
        Me.Label7.Width = 0.5833333!
        '
        'CenterType
        '
        Me.CenterType.DataField = "ProviderType"
        Me.CenterType.Height = 0.25!
        Me.CenterType.Left = 0.9580001!
        Me.CenterType.Name = "CenterType"
        Me.CenterType.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.CenterType.Tag = ""
        Me.CenterType.Text = "ProviderType"
        Me.CenterType.Top = 0.6666666!
        Me.CenterType.Width = 6.958333!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label107
        '
        Me.Label107.Height = 0.25!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label107.Tag = ""
        Me.Label107.Text = " SIGNATURE____________________________________________ DATE ____________________"
        Me.Label107.Top = 0.0!
        Me.Label107.Width = 8.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = " TITLE________________________________"
        Me.Label2.Top = 0.3125!
        Me.Label2.Width = 8.0!
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label8, Me.Label0, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label1, Me.Line1, Me.txtPrintDate, Me.txtPrintTime})
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 1.6667!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        Me.ProgramNameHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.625!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.083333!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Time Printed:"
        Me.Label8.Top = 0.2083333!
        Me.Label8.Width = 1.083333!
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; " &
    "font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Notice of Action"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 3.041667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.958!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "AgencyName"
        Me.TextBox1.Top = 0.625!
        Me.TextBox1.Width = 3.0!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "AgencyAddress"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 0.958!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "AgencyAddress"
        Me.TextBox2.Top = 0.875!
        Me.TextBox2.Width = 3.0!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "AgencyCityStateZip"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 0.958!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "AgencyCityStateZip"
        Me.TextBox3.Top = 1.125!
        Me.TextBox3.Width = 3.0!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "AgencyPhone"
        Me.TextBox4.Height = 0.25!
        Me.TextBox4.Left = 0.958!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "AgencyPhone"
        Me.TextBox4.Top = 1.375!
        Me.TextBox4.Width = 6.958333!
        '
        'Label1
        '
        Me.Label1.Height = 0.2396!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.9583!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 12pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Text = "Agency:"
        Me.Label1.Top = 0.375!
        Me.Label1.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.625!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 1.625!
        Me.Line1.Y2 = 1.625!
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.208!
        Me.txtPrintDate.Left = 6.708!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = resources.GetString("txtPrintDate.OutputFormat")
        Me.txtPrintDate.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 0.0!
        Me.txtPrintDate.Width = 1.291999!
        '
        'txtPrintTime
        '
        Me.txtPrintTime.DataField = "PrintDate"
        Me.txtPrintTime.Height = 0.208!
        Me.txtPrintTime.Left = 6.708!
        Me.txtPrintTime.Name = "txtPrintTime"
        Me.txtPrintTime.OutputFormat = resources.GetString("txtPrintTime.OutputFormat")
        Me.txtPrintTime.Style = "font-size: 12pt; ddo-char-set: 1"
        Me.txtPrintTime.Text = "PrintDate"
        Me.txtPrintTime.Top = 0.208!
        Me.txtPrintTime.Width = 1.291999!
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label2})
        Me.ProgramNameFooter.Height = 0.75!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        Me.ProgramNameFooter.PrintAtBottom = True
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7, Me.CenterType})
        Me.GroupHeader1.Height = 0.9166666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderNOATerminationReport_Evvavik
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERe" &
    "port2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNOATerm]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = CType(0.65!, Single)
        Me.PageSettings.Margins.Left = CType(0.25!, Single)
        Me.PageSettings.Margins.Right = CType(0.25!, Single)
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CenterType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrintTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
