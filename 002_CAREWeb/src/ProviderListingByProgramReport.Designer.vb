<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderListingByProgramReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderListingByProgramReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReportStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReportStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label8, Me.Label9})
        Me.PageHeader.Height = 0.2083333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Prov ID"
        Me.Label0.Top = 0!
        Me.Label0.Width = 0.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Name"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.583333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.083333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child ID"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.583333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Name"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.208333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Family ID"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.791667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family Name"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.541667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.302083!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Start Date"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.6041667!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.90625!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Stop Date"
        Me.Label9.Top = 0!
        Me.Label9.Width = 0.6041667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderID, Me.ProviderName, Me.ChildID, Me.ChildName, Me.FamilyID, Me.FamilyName, Me.StartDate, Me.StopDate})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.1666667!
        Me.ProviderID.Left = 0!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0!
        Me.ProviderID.Width = 0.4166667!
        '
        'ProviderName
        '
        Me.ProviderName.CanGrow = False
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.1666667!
        Me.ProviderName.Left = 0.5!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0!
        Me.ProviderName.Width = 1.583333!
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.1666667!
        Me.ChildID.Left = 2.083333!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0!
        Me.ChildID.Width = 0.4166667!
        '
        'ChildName
        '
        Me.ChildName.CanGrow = False
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 2.583333!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0!
        Me.ChildName.Width = 1.625!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 4.208333!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0!
        Me.FamilyID.Width = 0.5!
        '
        'FamilyName
        '
        Me.FamilyName.CanGrow = False
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.1666667!
        Me.FamilyName.Left = 4.75!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0!
        Me.FamilyName.Width = 1.541667!
        '
        'StartDate
        '
        Me.StartDate.DataField = "StartDate"
        Me.StartDate.Height = 0.1666667!
        Me.StartDate.Left = 6.302083!
        Me.StartDate.Name = "StartDate"
        Me.StartDate.OutputFormat = resources.GetString("StartDate.OutputFormat")
        Me.StartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.StartDate.Tag = ""
        Me.StartDate.Text = "StartDate"
        Me.StartDate.Top = 0!
        Me.StartDate.Width = 0.6041667!
        '
        'StopDate
        '
        Me.StopDate.DataField = "StopDate"
        Me.StopDate.Height = 0.1666667!
        Me.StopDate.Left = 6.90625!
        Me.StopDate.Name = "StopDate"
        Me.StopDate.OutputFormat = resources.GetString("StopDate.OutputFormat")
        Me.StopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.StopDate.Tag = ""
        Me.StopDate.Text = "StopDate"
        Me.StopDate.Top = 0!
        Me.StopDate.Width = 0.6041667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label6})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.09200001!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.375!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.09200001!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "CARE"
        Me.Label6.Top = 0.06266666!
        Me.Label6.Width = 7.5!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label10, Me.txtReportDateRange, Me.txtReportStartDate, Me.txtReportStopDate})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label10
        '
        Me.Label10.Height = 0.25!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider Listing"
        Me.Label10.Top = 0!
        Me.Label10.Width = 7.5!
        '
        'txtReportDateRange
        '
        Me.txtReportDateRange.Height = 0.1666667!
        Me.txtReportDateRange.Left = 0!
        Me.txtReportDateRange.Name = "txtReportDateRange"
        Me.txtReportDateRange.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtReportDateRange.Tag = ""
        Me.txtReportDateRange.Text = "=""Report date range: "" & [Forms]![frptProviderListingByProgram]![txtStartDate] & " &
    """ - "" & [Forms]![frptProviderListingByProgram]![txtStopDate]"
        Me.txtReportDateRange.Top = 0.25!
        Me.txtReportDateRange.Width = 7.5!
        '
        'txtReportStartDate
        '
        Me.txtReportStartDate.DataField = "ReportStartDate"
        Me.txtReportStartDate.Height = 0.1666667!
        Me.txtReportStartDate.Left = 4.572834!
        Me.txtReportStartDate.Name = "txtReportStartDate"
        Me.txtReportStartDate.OutputFormat = resources.GetString("txtReportStartDate.OutputFormat")
        Me.txtReportStartDate.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtReportStartDate.Tag = ""
        Me.txtReportStartDate.Text = "criStartDate"
        Me.txtReportStartDate.Top = 0!
        Me.txtReportStartDate.Visible = False
        Me.txtReportStartDate.Width = 0.823167!
        '
        'txtReportStopDate
        '
        Me.txtReportStopDate.DataField = "ReportStopDate"
        Me.txtReportStopDate.Height = 0.1666667!
        Me.txtReportStopDate.Left = 5.51!
        Me.txtReportStopDate.Name = "txtReportStopDate"
        Me.txtReportStopDate.OutputFormat = resources.GetString("txtReportStopDate.OutputFormat")
        Me.txtReportStopDate.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtReportStopDate.Tag = ""
        Me.txtReportStopDate.Text = "criStopDate"
        Me.txtReportStopDate.Top = 0!
        Me.txtReportStopDate.Visible = False
        Me.txtReportStopDate.Width = 0.8230001!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.BackColor = System.Drawing.Color.Silver
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgram, Me.Label7})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramDisplay"
        Me.txtProgram.Height = 0.2083333!
        Me.txtProgram.Left = 0.7916667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-style: italic; font-weight: normal; text-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "=[ProgramID] & "" - "" & [ProgramName]"
        Me.txtProgram.Top = 0!
        Me.txtProgram.Width = 6.708333!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.1666667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-style: italic; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Program:"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.625!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.BackColor = System.Drawing.Color.White
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Height = 0!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderListingByProgramReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERe" &
    "ports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderListingByProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5104!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents StopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtReportStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReportStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
