<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RateBookAgingReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RateBookAgingReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblScheduleID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblStartDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblStopDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProviderID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProviderName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildAge = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMaxAge = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaxAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblScheduleID, Me.lblStartDate, Me.lblStopDate, Me.lblProviderID, Me.lblProviderName, Me.lblChildID, Me.lblChildName, Me.lblChildAge, Me.lblMaxAge, Me.Line18})
        Me.PageHeader.Height = 0.2083333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblScheduleID
        '
        Me.lblScheduleID.Height = 0.1666667!
        Me.lblScheduleID.HyperLink = Nothing
        Me.lblScheduleID.Left = 5.833333!
        Me.lblScheduleID.Name = "lblScheduleID"
        Me.lblScheduleID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblScheduleID.Tag = ""
        Me.lblScheduleID.Text = "Schedule ID"
        Me.lblScheduleID.Top = 0.0!
        Me.lblScheduleID.Width = 0.75!
        '
        'lblStartDate
        '
        Me.lblStartDate.Height = 0.1666667!
        Me.lblStartDate.HyperLink = Nothing
        Me.lblStartDate.Left = 6.625!
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblStartDate.Tag = ""
        Me.lblStartDate.Text = "Start Date"
        Me.lblStartDate.Top = 0.0!
        Me.lblStartDate.Width = 0.6666667!
        '
        'lblStopDate
        '
        Me.lblStopDate.Height = 0.1666667!
        Me.lblStopDate.HyperLink = Nothing
        Me.lblStopDate.Left = 7.333333!
        Me.lblStopDate.Name = "lblStopDate"
        Me.lblStopDate.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblStopDate.Tag = ""
        Me.lblStopDate.Text = "Stop Date"
        Me.lblStopDate.Top = 0.0!
        Me.lblStopDate.Width = 0.6666667!
        '
        'lblProviderID
        '
        Me.lblProviderID.Height = 0.1666667!
        Me.lblProviderID.HyperLink = Nothing
        Me.lblProviderID.Left = 3.416667!
        Me.lblProviderID.Name = "lblProviderID"
        Me.lblProviderID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblProviderID.Tag = ""
        Me.lblProviderID.Text = "Prov. ID"
        Me.lblProviderID.Top = 0.0!
        Me.lblProviderID.Width = 0.5833333!
        '
        'lblProviderName
        '
        Me.lblProviderName.Height = 0.1666667!
        Me.lblProviderName.HyperLink = Nothing
        Me.lblProviderName.Left = 4.041667!
        Me.lblProviderName.Name = "lblProviderName"
        Me.lblProviderName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblProviderName.Tag = ""
        Me.lblProviderName.Text = "Provider Name"
        Me.lblProviderName.Top = 0.0!
        Me.lblProviderName.Width = 1.75!
        '
        'lblChildID
        '
        Me.lblChildID.Height = 0.1666667!
        Me.lblChildID.HyperLink = Nothing
        Me.lblChildID.Left = 0!
        Me.lblChildID.Name = "lblChildID"
        Me.lblChildID.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChildID.Tag = ""
        Me.lblChildID.Text = "Child ID"
        Me.lblChildID.Top = 0.0!
        Me.lblChildID.Width = 0.5!
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.1666667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0.5416667!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.0!
        Me.lblChildName.Width = 1.5!
        '
        'lblChildAge
        '
        Me.lblChildAge.Height = 0.1666667!
        Me.lblChildAge.HyperLink = Nothing
        Me.lblChildAge.Left = 2.083333!
        Me.lblChildAge.Name = "lblChildAge"
        Me.lblChildAge.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChildAge.Tag = ""
        Me.lblChildAge.Text = "Child Age"
        Me.lblChildAge.Top = 0.0!
        Me.lblChildAge.Width = 0.625!
        '
        'lblMaxAge
        '
        Me.lblMaxAge.Height = 0.1666667!
        Me.lblMaxAge.HyperLink = Nothing
        Me.lblMaxAge.Left = 2.75!
        Me.lblMaxAge.Name = "lblMaxAge"
        Me.lblMaxAge.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblMaxAge.Tag = ""
        Me.lblMaxAge.Text = "Max Age"
        Me.lblMaxAge.Top = 0.0!
        Me.lblMaxAge.Width = 0.625!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.1666667!
        Me.Line18.Width = 8.0!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 8.0!
        Me.Line18.Y1 = 0.1666667!
        Me.Line18.Y2 = 0.1666667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtScheduleID, Me.txtChildID, Me.txtChildName, Me.txtStartDate, Me.txtStopDate, Me.txtChildAge, Me.txtMaxAge, Me.txtProviderID, Me.txtProviderName})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtScheduleID
        '
        Me.txtScheduleID.CanGrow = False
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 5.833333!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.0!
        Me.txtScheduleID.Width = 0.75!
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.5!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.5416667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([FirstName],[LastName],2)"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.5!
        '
        'txtStartDate
        '
        Me.txtStartDate.CanGrow = False
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 6.625!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.0!
        Me.txtStartDate.Width = 0.6666667!
        '
        'txtStopDate
        '
        Me.txtStopDate.CanGrow = False
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 7.333333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.0!
        Me.txtStopDate.Width = 0.6666667!
        '
        'txtChildAge
        '
        Me.txtChildAge.CanGrow = False
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 2.083333!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
        Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.0!
        Me.txtChildAge.Width = 0.625!
        '
        'txtMaxAge
        '
        Me.txtMaxAge.CanGrow = False
        Me.txtMaxAge.DataField = "MaxAge"
        Me.txtMaxAge.Height = 0.1666667!
        Me.txtMaxAge.Left = 2.75!
        Me.txtMaxAge.Name = "txtMaxAge"
        Me.txtMaxAge.OutputFormat = resources.GetString("txtMaxAge.OutputFormat")
        Me.txtMaxAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtMaxAge.Tag = ""
        Me.txtMaxAge.Text = "MaxAge"
        Me.txtMaxAge.Top = 0.0!
        Me.txtMaxAge.Width = 0.625!
        '
        'txtProviderID
        '
        Me.txtProviderID.CanGrow = False
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 3.416667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 0.5833333!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 4.041667!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "=Trim([ProviderName])"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 1.75!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text14, Me.Label11, Me.Line16, Me.Line17})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Text14
        '
        Me.Text14.DataField = "AsOfDate"
        Me.Text14.Height = 0.2083333!
        Me.Text14.Left = 0.0!
        Me.Text14.Name = "Text14"
        Me.Text14.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Text14.Tag = ""
        Me.Text14.Text = "=""As of "" & DateAdd(""d"",[Forms]![frptRateBookAging]![txtDays],Date())"
        Me.Text14.Top = 0.2916667!
        Me.Text14.Width = 8.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.2916667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Children Aging Out of Rate Book"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 8.0!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineColor = System.Drawing.Color.Navy
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.5!
        Me.Line16.Width = 8.0!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 8.0!
        Me.Line16.Y1 = 0.5!
        Me.Line16.Y2 = 0.5!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineColor = System.Drawing.Color.Navy
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.5416667!
        Me.Line17.Width = 8.0!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 8.0!
        Me.Line17.Y1 = 0.5416667!
        Me.Line17.Y2 = 0.5416667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'RateBookAgingReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepor" &
    "ts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRateBookAging]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = CType(0.5!, Single)
        Me.PageSettings.Margins.Left = CType(0.25!, Single)
        Me.PageSettings.Margins.Right = CType(0.25!, Single)
        Me.PageSettings.Margins.Top = CType(0.5!, Single)
        Me.PageSettings.PaperHeight = CType(11!, Single)
        Me.PageSettings.PaperWidth = CType(8.5!, Single)
        Me.PrintWidth = CType(8.0!, Single)
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMaxAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblStartDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblProviderID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblProviderName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblChildID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblChildAge As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblMaxAge As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
