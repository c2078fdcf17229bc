' Lays out a landscape provider garnishment listing whose boxes bind by field name to the rows of
' its query. Each row prints on one fixed-height line: provider name/APID, start and stop dates,
' program ID/name, garnishing agency name/APID and amount. The page header repeats the column
' titles. The page footer shows the run time and page numbers. The report footer prints the grand
' total of the amounts next to the ProviderCount value read from the data.
Imports GrapeCity.ActiveReports
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf

''' <summary>
''' Designer-built section report. InitializeComponent sets its layout and its data source, the
''' qrptProviderGarnishment query. Sections print in the order they are added: an empty report
''' header, page header, detail, page footer, then report footer.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ProviderGarnishmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderGarnishmentReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayToName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text178 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Line42, Me.Line43, Me.Label214, Me.Label168, Me.Label174, Me.Label212, Me.Label218, Me.Label217})
        Me.PageHeader.Height = 1.083333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label28
        '
        Me.Label28.Height = 0.4270833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 24pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Provider Garnishment Report"
        Me.Label28.Top = 0!
        Me.Label28.Width = 6.083333!
        '
        'Line42
        '
        Me.Line42.Height = 0!
        Me.Line42.Left = 0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5416667!
        Me.Line42.Width = 10!
        Me.Line42.X1 = 0!
        Me.Line42.X2 = 10!
        Me.Line42.Y1 = 0.5416667!
        Me.Line42.Y2 = 0.5416667!
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0!
        Me.Line43.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line43.LineWeight = 2!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.5833333!
        Me.Line43.Width = 10!
        Me.Line43.X1 = 0!
        Me.Line43.X2 = 10!
        Me.Line43.Y1 = 0.5833333!
        Me.Line43.Y2 = 0.5833333!
        '
        'Label214
        '
        Me.Label214.Height = 0.375!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label214.Tag = ""
        Me.Label214.Text = vbCrLf & "Provider Name/APID"
        Me.Label214.Top = 0.6666667!
        Me.Label214.Width = 2.708333!
        '
        'Label168
        '
        Me.Label168.Height = 0.375!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 2.75!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = vbCrLf & "Start Date"
        Me.Label168.Top = 0.6666667!
        Me.Label168.Width = 0.8333333!
        '
        'Label174
        '
        Me.Label174.Height = 0.375!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 3.625!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label174.Tag = ""
        Me.Label174.Text = vbCrLf & "Stop Date"
        Me.Label174.Top = 0.6666667!
        Me.Label174.Width = 0.8333333!
        '
        'Label212
        '
        Me.Label212.Height = 0.375!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.5!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label212.Tag = ""
        Me.Label212.Text = vbCrLf & "Program ID/Name"
        Me.Label212.Top = 0.6666667!
        Me.Label212.Width = 1.666667!
        '
        'Label218
        '
        Me.Label218.Height = 0.375!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 6.208333!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label218.Tag = ""
        Me.Label218.Text = vbCrLf & "Garnishing Agency"
        Me.Label218.Top = 0.6666667!
        Me.Label218.Width = 2.708333!
        '
        'Label217
        '
        Me.Label217.Height = 0.375!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 8.958333!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label217.Tag = "DetachedLabel"
        Me.Label217.Text = "Garnishment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
        Me.Label217.Top = 0.6666667!
        Me.Label217.Width = 1.041667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.PaymentRate, Me.txtProgram, Me.StartDate, Me.StopDate, Me.txtProviderName, Me.txtPayToName})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.Name = "Detail1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.177!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: LightCyan; color: Black; font-family: Times New Roman; font-si" & _
    "ze: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderCount"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.5520833!
        '
        'PaymentRate
        '
        Me.PaymentRate.DataField = "ProviderGarnishmentAmount"
        Me.PaymentRate.Height = 0.1666667!
        Me.PaymentRate.Left = 8.958333!
        Me.PaymentRate.Name = "PaymentRate"
        Me.PaymentRate.OutputFormat = resources.GetString("PaymentRate.OutputFormat")
        Me.PaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" & _
    "t; ddo-char-set: 1"
        Me.PaymentRate.Tag = "Source=PaymentRate"
        Me.PaymentRate.Text = "ProviderGarnishmentAmount"
        Me.PaymentRate.Top = 0!
        Me.PaymentRate.Width = 1.041667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "=[ProgramID] + ""/"" + [ProgramName]"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 4.5!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "=[ProgramID] & ""/"" & [ProgramName]"
        Me.txtProgram.Top = 0!
        Me.txtProgram.Width = 1.666667!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1666667!
        Me.StartDate.Left = 2.75!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0!
        Me.StartDate.Width = 0.8333333!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1666667!
        Me.StopDate.Left = 3.625!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
        Me.StopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0!
        Me.StopDate.Width = 0.8333333!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "=[ProviderName] + ""/"" + [ProviderAPID]"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "=[ProviderName] & ""/"" & [ProviderAPID]"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 2.708333!
        '
        'txtPayToName
        '
        Me.txtPayToName.DataField = "=[PayToName] + ""/"" + [PayToAPID]"
        Me.txtPayToName.Height = 0.1666667!
        Me.txtPayToName.Left = 6.208333!
        Me.txtPayToName.Name = "txtPayToName"
        Me.txtPayToName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.txtPayToName.Tag = ""
        Me.txtPayToName.Text = "=[PayToName] & ""/"" & [PayToAPID]"
        Me.txtPayToName.Top = 0!
        Me.txtPayToName.Width = 2.708333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line32, Me.Label119})
        Me.PageFooter.Height = 0.3333334!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 6.167!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.166!
        Me.ReportInfo2.Width = 3.833!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.166!
        Me.ReportInfo1.Width = 3.5!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.1666667!
        Me.Line32.Width = 10!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10!
        Me.Line32.Y1 = 0.1666667!
        Me.Line32.Y2 = 0.1666667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text178, Me.Label179, Me.Line180, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text178
        '
        Me.Text178.DataField = "ProviderGarnishmentAmount"
        Me.Text178.Height = 0.2083333!
        Me.Text178.Left = 8.5!
        Me.Text178.Name = "Text178"
        Me.Text178.OutputFormat = resources.GetString("Text178.OutputFormat")
        Me.Text178.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" & _
    " text-align: right; ddo-char-set: 1"
        Me.Text178.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text178.Tag = "Source=PaymentTotal"
        Me.Text178.Text = "=Sum([ProviderGarnishmentAmount])"
        Me.Text178.Top = 0.125!
        Me.Text178.Width = 1.5!
        '
        'Label179
        '
        Me.Label179.Height = 0.2083333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 7!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & _
    ": bold; text-align: right"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Grand Total:"
        Me.Label179.Top = 0.125!
        Me.Label179.Width = 1.5!
        '
        'Line180
        '
        Me.Line180.Height = 0!
        Me.Line180.Left = 5.333333!
        Me.Line180.LineWeight = 3!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.08333334!
        Me.Line180.Width = 4.666667!
        Me.Line180.X1 = 5.333333!
        Me.Line180.X2 = 10!
        Me.Line180.Y1 = 0.08333334!
        Me.Line180.Y2 = 0.08333334!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 6.364583!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" & _
    "; text-align: right; ddo-char-set: 1"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.125!
        Me.txtProviderCount.Width = 0.5520833!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 5.333333!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & _
    ": bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.125!
        Me.Label210.Width = 1.03125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.154!
        Me.Label119.Width = 0.7565833!
        '
        'ProviderGarnishmentReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\dorvinix\Documents\ActiveR" & _
    "eportsImport2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderGarnishment]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" & _
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt" & Global.Microsoft.VisualBasic.ChrW(59) & " font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman" & Global.Microsoft.VisualBasic.ChrW(59) & " font-size: 14pt" & Global.Microsoft.VisualBasic.ChrW(59) & " font-weight: bold" & Global.Microsoft.VisualBasic.ChrW(59) & " font-style: italic" & _
            "", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt" & Global.Microsoft.VisualBasic.ChrW(59) & " font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayToName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' CanGrow is off, so every row keeps its 0.208-inch height; the 0.167-inch text boxes fit
    ''' inside it, and text longer than a box is not given more room.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents PaymentRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The DataField expression joins ProgramID and ProgramName with a slash, so a row with A1 and
    ''' Day Care prints A1/Day Care.
    ''' </summary>
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Built like txtProgram, and txtPayToName does the same with PayToName and PayToAPID under the
    ''' Garnishing Agency heading.
    ''' </summary>
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPayToName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Grand total of ProviderGarnishmentAmount over all detail rows; for example, rows of 25.00
    ''' and 40.50 print 65.50. Renaming that field means changing both this box and PaymentRate.
    ''' </summary>
    Friend WithEvents Text178 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shows the ProviderCount field from the data. It has no summary type, so the report does not
    ''' count providers itself.
    ''' </summary>
    Friend WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Both 2-point rules span 10 inches, which is the PrintWidth: 11-inch landscape paper minus
    ''' two 0.5-inch margins leaves exactly 10.
    ''' </summary>
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Each header label has the same Left and Width as its detail box, as Label168 and StartDate
    ''' do at 2.75 and 0.833 inches, so moving a column means moving both.
    ''' </summary>
    Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Hidden, so its ProviderCount binding in each detail row prints nothing.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
