<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class _1099NECReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Text224 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text226 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text228 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text229 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text232 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text235 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAccountNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text243 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents PayeeNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PayeeNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_1099NECReport))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text224 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text226 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text229 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAccountNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text243 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.PayeeNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PayeeNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text224, Me.Text226, Me.AgencyCityStateZip, Me.Text228, Me.Text229, Me.txtPayeeName, Me.Text232, Me.ProviderCityStateZip, Me.Text235, Me.txtAccountNumber, Me.txtBox15, Me.Text243, Me.txtCounter, Me.txtGrandTotal})
        Me.Detail.Height = 4.063!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text224
        '
        Me.Text224.DataField = "AgencyName"
        Me.Text224.Height = 0.2083333!
        Me.Text224.Left = 0.375!
        Me.Text224.Name = "Text224"
        Me.Text224.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text224.Tag = ""
        Me.Text224.Text = "AgencyName"
        Me.Text224.Top = 0.07300001!
        Me.Text224.Width = 3.291667!
        '
        'Text226
        '
        Me.Text226.DataField = "AgencyStreetAddress"
        Me.Text226.Height = 0.2083333!
        Me.Text226.Left = 0.375!
        Me.Text226.Name = "Text226"
        Me.Text226.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.Text226.Tag = ""
        Me.Text226.Text = "AgencyStreetAddress"
        Me.Text226.Top = 0.2813333!
        Me.Text226.Width = 3.291667!
        '
        'AgencyCityStateZip
        '
        Me.AgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Height = 0.2083333!
        Me.AgencyCityStateZip.Left = 0.375!
        Me.AgencyCityStateZip.Name = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.AgencyCityStateZip.Tag = ""
        Me.AgencyCityStateZip.Text = Nothing
        Me.AgencyCityStateZip.Top = 0.4896667!
        Me.AgencyCityStateZip.Width = 3.291667!
        '
        'Text228
        '
        Me.Text228.DataField = "FederalIDNumber"
        Me.Text228.Height = 0.2083333!
        Me.Text228.Left = 0.375!
        Me.Text228.Name = "Text228"
        Me.Text228.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text228.Tag = ""
        Me.Text228.Text = "FederalIDNumber"
        Me.Text228.Top = 1.333!
        Me.Text228.Width = 1.291667!
        '
        'Text229
        '
        Me.Text229.DataField = "TaxID"
        Me.Text229.Height = 0.2083333!
        Me.Text229.Left = 2.083333!
        Me.Text229.Name = "Text229"
        Me.Text229.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text229.Tag = ""
        Me.Text229.Text = "TaxID"
        Me.Text229.Top = 1.333!
        Me.Text229.Width = 1.583333!
        '
        'txtPayeeName
        '
        Me.txtPayeeName.DataField = "PayeeName"
        Me.txtPayeeName.Height = 0.2083333!
        Me.txtPayeeName.Left = 0.375!
        Me.txtPayeeName.Name = "txtPayeeName"
        Me.txtPayeeName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPayeeName.Tag = ""
        Me.txtPayeeName.Text = "PayeeName"
        Me.txtPayeeName.Top = 1.928!
        Me.txtPayeeName.Width = 3.291667!
        '
        'Text232
        '
        Me.Text232.DataField = "ProviderStreetAddress"
        Me.Text232.Height = 0.2083333!
        Me.Text232.Left = 0.375!
        Me.Text232.Name = "Text232"
        Me.Text232.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text232.Tag = ""
        Me.Text232.Text = "ProviderStreetAddress"
        Me.Text232.Top = 2.469!
        Me.Text232.Width = 3.291667!
        '
        'ProviderCityStateZip
        '
        Me.ProviderCityStateZip.DataField = "ProviderCityStateZip"
        Me.ProviderCityStateZip.Height = 0.2083333!
        Me.ProviderCityStateZip.Left = 0.375!
        Me.ProviderCityStateZip.Name = "ProviderCityStateZip"
        Me.ProviderCityStateZip.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.ProviderCityStateZip.Tag = ""
        Me.ProviderCityStateZip.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.ProviderCityStateZip.Top = 2.885667!
        Me.ProviderCityStateZip.Width = 3.291667!
        '
        'Text235
        '
        Me.Text235.DataField = "ProviderTotal"
        Me.Text235.Height = 0.2083333!
        Me.Text235.Left = 3.875!
        Me.Text235.Name = "Text235"
        Me.Text235.OutputFormat = "$#,##0.00"
        Me.Text235.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text235.Tag = ""
        Me.Text235.Text = "ProviderTotal"
        Me.Text235.Top = 0.823!
        Me.Text235.Width = 1.083333!
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.DataField = "ProviderAPID"
        Me.txtAccountNumber.Height = 0.1666667!
        Me.txtAccountNumber.Left = 0.375!
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAccountNumber.Tag = ""
        Me.txtAccountNumber.Text = "ProviderAPID"
        Me.txtAccountNumber.Top = 3.344!
        Me.txtAccountNumber.Width = 3.291667!
        '
        'txtBox15
        '
        Me.txtBox15.DataField = "ProviderName"
        Me.txtBox15.Height = 0.1666667!
        Me.txtBox15.Left = 0.375!
        Me.txtBox15.Name = "txtBox15"
        Me.txtBox15.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtBox15.Tag = ""
        Me.txtBox15.Text = "ProviderName"
        Me.txtBox15.Top = 3.897!
        Me.txtBox15.Width = 3.291667!
        '
        'Text243
        '
        Me.Text243.DataField = "EmployerAccountNumber"
        Me.Text243.Height = 0.1666667!
        Me.Text243.Left = 5.25!
        Me.Text243.Name = "Text243"
        Me.Text243.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text243.Tag = ""
        Me.Text243.Text = "EmployerAccountNumber"
        Me.Text243.Top = 3.302667!
        Me.Text243.Visible = False
        Me.Text243.Width = 1.541667!
        '
        'txtCounter
        '
        Me.txtCounter.DataField = "PayeeName"
        Me.txtCounter.Height = 0.1979167!
        Me.txtCounter.Left = 5.5!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "background-color: LightBlue"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtCounter.Text = Nothing
        Me.txtCounter.Top = 0.625!
        Me.txtCounter.Visible = False
        Me.txtCounter.Width = 1.0!
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.DataField = "PayeeName"
        Me.txtGrandTotal.Height = 0.1979167!
        Me.txtGrandTotal.Left = 5.5!
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.Style = "background-color: LightBlue"
        Me.txtGrandTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtGrandTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotal.Text = Nothing
        Me.txtGrandTotal.Top = 1.042!
        Me.txtGrandTotal.Visible = False
        Me.txtGrandTotal.Width = 1.0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.CanGrow = False
        Me.ProviderIDFooter.Height = 1.4583!
        Me.ProviderIDFooter.KeepTogether = True
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.2916667!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'PayeeNameHeader
        '
        Me.PayeeNameHeader.DataField = "PayeeName"
        Me.PayeeNameHeader.Height = 0!
        Me.PayeeNameHeader.Name = "PayeeNameHeader"
        '
        'PayeeNameFooter
        '
        Me.PayeeNameFooter.Height = 0!
        Me.PayeeNameFooter.Name = "PayeeNameFooter"
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\carereport" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrpt1099MISC]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.520833!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PayeeNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.PayeeNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
