<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNOATerminationReport_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOATerminationReport_Windows))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrintTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CenterType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-size: 18pt; font-style: italic; " &
    "font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Notice of Action"
        Me.Label0.Top = 0.3333333!
        Me.Label0.Width = 3.041667!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.875!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.083333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.Label5, Me.txtAction, Me.Label11})
        Me.Detail.Height = 0.8749996!
        Me.Detail.Name = "Detail"
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 2.083!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.344!
        Me.ChildName.Width = 2.375!
        '
        'Label5
        '
        Me.Label5.Height = 0.21875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.9580001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Child's Name:"
        Me.Label5.Top = 0.344!
        Me.Label5.Width = 1.072917!
        '
        'txtAction
        '
        Me.txtAction.DataField = "Notes"
        Me.txtAction.Height = 0.2083333!
        Me.txtAction.Left = 2.083!
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtAction.Tag = ""
        Me.txtAction.Text = "Notes"
        Me.txtAction.Top = 0.09399998!
        Me.txtAction.Width = 4.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.21875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.9580001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Action:"
        Me.Label11.Top = 0.09399998!
        Me.Label11.Width = 1.072917!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.25!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.75!
        Me.ProviderName.Width = 3.0!
        '
        'StreetAddress
        '
        Me.StreetAddress.DataField = "ProviderAddress"
        Me.StreetAddress.Height = 0.2083333!
        Me.StreetAddress.Left = 0.25!
        Me.StreetAddress.Name = "StreetAddress"
        Me.StreetAddress.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.StreetAddress.Tag = ""
        Me.StreetAddress.Text = "ProviderAddress"
        Me.StreetAddress.Top = 0.958!
        Me.StreetAddress.Width = 3.0!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "ProviderCityStateZip"
        Me.CityStateZip.Height = 0.2083333!
        Me.CityStateZip.Left = 0.25!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "ProviderCityStateZip"
        Me.CityStateZip.Top = 1.166!
        Me.CityStateZip.Width = 3.0!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "EffectiveDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 5.416667!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = "M/d/yyyy"
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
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
        Me.Label4.Left = 4.25!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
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
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0.2083333!
        Me.FamilyName.Width = 3.083333!
        '
        'Label7
        '
        Me.Label7.Height = 0.21875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Parent:"
        Me.Label7.Top = 0.2083333!
        Me.Label7.Width = 0.5833333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'NOAPageHeader
        '
        Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label6, Me.Label8, Me.txtPrintDate, Me.txtPrintTime})
        Me.NOAPageHeader.Height = 1.417!
        Me.NOAPageHeader.Name = "NOAPageHeader"
        Me.NOAPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.875!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Time Printed:"
        Me.Label8.Top = 0.2083333!
        Me.Label8.Width = 1.083333!
        '
        'txtPrintDate
        '
        Me.txtPrintDate.DataField = "PrintDate"
        Me.txtPrintDate.Height = 0.208!
        Me.txtPrintDate.Left = 6.958!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.OutputFormat = "M/d/yyyy"
        Me.txtPrintDate.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.txtPrintDate.Text = "PrintDate"
        Me.txtPrintDate.Top = 0.0!
        Me.txtPrintDate.Width = 1.042!
        '
        'txtPrintTime
        '
        Me.txtPrintTime.DataField = "PrintDate"
        Me.txtPrintTime.Height = 0.208!
        Me.txtPrintTime.Left = 6.958!
        Me.txtPrintTime.Name = "txtPrintTime"
        Me.txtPrintTime.OutputFormat = "h:mm tt"
        Me.txtPrintTime.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.txtPrintTime.Text = "PrintDate"
        Me.txtPrintTime.Top = 0.208!
        Me.txtPrintTime.Width = 1.041999!
        '
        'NOAPageFooter
        '
        Me.NOAPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.Label86, Me.Label149})
        Me.NOAPageFooter.Height = 1.25!
        Me.NOAPageFooter.Name = "NOAPageFooter"
        Me.NOAPageFooter.PrintAtBottom = True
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
        Me.Label107.Text = " SIGNATURE____________________________________________ DATE ____________________"
        Me.Label107.Top = 0.0!
        Me.Label107.Width = 8.0!
        '
        'Label86
        '
        Me.Label86.Height = 0.5520833!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.04166667!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = resources.GetString("Label86.Text")
        Me.Label86.Top = 0.3333333!
        Me.Label86.Width = 7.25!
        '
        'Label149
        '
        Me.Label149.Height = 0.3333333!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.04166667!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-style: italic; font" &
    "-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label149.Tag = ""
        Me.Label149.Text = resources.GetString("Label149.Text")
        Me.Label149.Top = 0.9166667!
        Me.Label149.Width = 7.958333!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.StreetAddress, Me.CityStateZip, Me.EffectiveDate, Me.Label4, Me.FamilyName, Me.Label7, Me.CenterType})
        Me.GroupHeader1.Height = 2.083333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'CenterType
        '
        Me.CenterType.DataField = "ProviderType"
        Me.CenterType.Height = 0.25!
        Me.CenterType.Left = 0.25!
        Me.CenterType.Name = "CenterType"
        Me.CenterType.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.CenterType.Tag = ""
        Me.CenterType.Text = "ProviderType"
        Me.CenterType.Top = 1.766!
        Me.CenterType.Width = 6.958333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderNOATerminationReport_Windows
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNOATerm]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.65!
        Me.PageSettings.Margins.Left = 0.65!
        Me.PageSettings.Margins.Right = 0.25!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAction As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents CenterType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrintTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
