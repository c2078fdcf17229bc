<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.AttendanceSheetStatusReport_TotalByStatus = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SortByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SortByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPaymentNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.StopDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.StopDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DateCreatedHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DateCreatedFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StatusDate"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 2.0938!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StatusDate"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 1.333!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "TimeSheetStatus"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 3.4583!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "AttendanceSheetStatus"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 3.416!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "StatusUserName"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 6.9167!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: justify"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "=FixName([StatusUserFirstName],[StatusUserLastName],2)"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line44, Me.Label15})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.17!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.17!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line44.LineWeight = 3.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.17!
        Me.Line44.Width = 10.45833!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 10.45833!
        Me.Line44.Y1 = 0.17!
        Me.Line44.Y2 = 0.17!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.328!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.183!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line1})
        Me.ReportHeader.Height = 0.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.375!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-size: 20pt; font-weight: bold; text-al" &
    "ign: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Attendance Sheet Status Report"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 7.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.38!
        Me.Line1.Width = 7.958!
        Me.Line1.X1 = 7.958!
        Me.Line1.X2 = 0.0!
        Me.Line1.Y1 = 0.38!
        Me.Line1.Y2 = 0.38!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AttendanceSheetStatusReport_TotalByStatus, Me.Line4})
        Me.ReportFooter.Height = 1.0833!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'AttendanceSheetStatusReport_TotalByStatus
        '
        Me.AttendanceSheetStatusReport_TotalByStatus.CloseBorder = False
        Me.AttendanceSheetStatusReport_TotalByStatus.Height = 0.8743!
        Me.AttendanceSheetStatusReport_TotalByStatus.Left = 3.75!
        Me.AttendanceSheetStatusReport_TotalByStatus.Name = "AttendanceSheetStatusReport_TotalByStatus"
        Me.AttendanceSheetStatusReport_TotalByStatus.Report = Nothing
        Me.AttendanceSheetStatusReport_TotalByStatus.ReportName = "AttendanceSheetStatusReport_TotalByStatus"
        Me.AttendanceSheetStatusReport_TotalByStatus.Top = 0.0833!
        Me.AttendanceSheetStatusReport_TotalByStatus.Width = 4.1667!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 3.75!
        Me.Line4.LineColor = System.Drawing.Color.Navy
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0417!
        Me.Line4.Width = 4.1667!
        Me.Line4.X1 = 3.75!
        Me.Line4.X2 = 7.9167!
        Me.Line4.Y1 = 0.0417!
        Me.Line4.Y2 = 0.0417!
        '
        'SortByHeader
        '
        Me.SortByHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.Label4, Me.Line2})
        Me.SortByHeader.DataField = "SortBy"
        Me.SortByHeader.Height = 0.2917!
        Me.SortByHeader.Name = "SortByHeader"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "SortBy"
        Me.TextBox11.Height = 0.25!
        Me.TextBox11.Left = 1.4167!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: justify"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "SortBy"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 6.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0417!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-family: Arial; font-size: 12pt; font-style: normal; font-weight" &
    ": bold; text-align: left; vertical-align: top; ddo-font-vertical: none"
        Me.Label4.Text = "Specialist Name: "
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.25!
        Me.Line2.Width = 7.958!
        Me.Line2.X1 = 7.958!
        Me.Line2.X2 = 0.0!
        Me.Line2.Y1 = 0.25!
        Me.Line2.Y2 = 0.25!
        '
        'SortByFooter
        '
        Me.SortByFooter.Height = 0.0!
        Me.SortByFooter.Name = "SortByFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label30, Me.TextBox5, Me.TextBox6, Me.Label1, Me.TextBox17, Me.Label12})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.2087!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label30
        '
        Me.Label30.Height = 0.1667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0417!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Provider ID:"
        Me.Label30.Top = 0.0!
        Me.Label30.Width = 0.7083!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ProviderID"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.7917!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ProviderID"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.5!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ProviderName"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 1.7917!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ProviderName"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 2.1913!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.375!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: justify; text-decoration: none"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Name:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.4167!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "PaymentTechName"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 5.6657!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "PaymentTechName"
        Me.TextBox17.Top = 0.042!
        Me.TextBox17.Width = 2.191301!
        '
        'Label12
        '
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.45!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight:" &
    " bold; text-align: justify; text-decoration: none"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Payment Tech. Name:"
        Me.Label12.Top = 0.042!
        Me.Label12.Width = 1.2157!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.CanGrow = False
        Me.ProviderIDFooter.Height = 0.0833!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label5, Me.Label6, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1563!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Child ID:"
        Me.Label2.Top = 0.0417!
        Me.Label2.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.2813!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: justify; text-decoration: none"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Name:"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.4167!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: justify; text-decoration: none"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Name:"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 0.416!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.0417!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Family ID:"
        Me.Label6.Top = 0.0417!
        Me.Label6.Width = 0.5833!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildID"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.6979!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ChildID"
        Me.TextBox1.Top = 0.0417!
        Me.TextBox1.Width = 0.5!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ChildName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 1.6979!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=FixName([FirstName],[LastName],2)"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 2.2188!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FamilyID"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.6667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FamilyID"
        Me.TextBox3.Top = 0.0417!
        Me.TextBox3.Width = 0.5!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "PrimaryName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.7083!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=FixName([PrimaryFirstName],[PrimaryLastName],2)"
        Me.TextBox4.Top = 0.0417!
        Me.TextBox4.Width = 2.1708!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = False
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.CanShrink = True
        Me.AttendanceSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox12, Me.TextBox13, Me.Line3, Me.txtPaymentNotes, Me.TextBox18})
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 0.8229499!
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.3438!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Dates:"
        Me.Label7.Top = 0.0833!
        Me.Label7.Width = 0.4167!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.0938!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Sched. ID:"
        Me.Label8.Top = 0.0833!
        Me.Label8.Width = 0.625!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.2604!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Prog:"
        Me.Label9.Top = 0.0833!
        Me.Label9.Width = 0.4167!
        '
        'Label10
        '
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.5313!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label10.Tag = ""
        Me.Label10.Text = "A.S.ID:"
        Me.Label10.Top = 0.0833!
        Me.Label10.Width = 0.4167!
        '
        'Label11
        '
        Me.Label11.Height = 0.1667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.7083!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: " &
    "bold; text-align: left; text-decoration: none"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Created:"
        Me.Label11.Top = 0.0833!
        Me.Label11.Width = 0.5417!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AttendanceSheetDateRange"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.7604!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "=[StartDate] & "" - "" & [StopDate]"
        Me.TextBox7.Top = 0.0833!
        Me.TextBox7.Width = 1.2917!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "ScheduleID"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 2.7188!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ScheduleID"
        Me.TextBox8.Top = 0.0833!
        Me.TextBox8.Width = 0.5!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "ProgramName"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 3.6771!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProgramName"
        Me.TextBox9.Top = 0.0833!
        Me.TextBox9.Width = 0.8333!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "TimeSheetID"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 4.9792!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "AttendanceSheetID"
        Me.TextBox10.Top = 0.0833!
        Me.TextBox10.Width = 0.7083!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "DateCreated"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 6.25!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "DateCreated"
        Me.TextBox12.Top = 0.0833!
        Me.TextBox12.Width = 0.625!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "UserName"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 6.9167!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "=FixName([UserFirstName],[UserLastName],2)"
        Me.TextBox13.Top = 0.0833!
        Me.TextBox13.Width = 1.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.344!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0417!
        Me.Line3.Width = 7.573!
        Me.Line3.X1 = 7.917!
        Me.Line3.X2 = 0.344!
        Me.Line3.Y1 = 0.0417!
        Me.Line3.Y2 = 0.0417!
        '
        'txtPaymentNotes
        '
        Me.txtPaymentNotes.CanShrink = True
        Me.txtPaymentNotes.DataField = "PaymentNotes"
        Me.txtPaymentNotes.DistinctField = ""
        Me.txtPaymentNotes.Height = 0.2!
        Me.txtPaymentNotes.Left = 1.281!
        Me.txtPaymentNotes.Name = "txtPaymentNotes"
        Me.txtPaymentNotes.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt"
        Me.txtPaymentNotes.SummaryGroup = ""
        Me.txtPaymentNotes.Text = Nothing
        Me.txtPaymentNotes.Top = 0.3!
        Me.txtPaymentNotes.Width = 6.636!
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Height = 0.0!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        Me.AttendanceSheetIDFooter.Visible = False
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0.0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0.0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0.0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0.0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'StopDateHeader
        '
        Me.StopDateHeader.DataField = "StopDate"
        Me.StopDateHeader.Height = 0.0!
        Me.StopDateHeader.Name = "StopDateHeader"
        '
        'StopDateFooter
        '
        Me.StopDateFooter.Height = 0.0!
        Me.StopDateFooter.Name = "StopDateFooter"
        '
        'DateCreatedHeader
        '
        Me.DateCreatedHeader.DataField = "DateCreated"
        Me.DateCreatedHeader.Height = 0.0!
        Me.DateCreatedHeader.Name = "DateCreatedHeader"
        '
        'DateCreatedFooter
        '
        Me.DateCreatedFooter.Height = 0.0!
        Me.DateCreatedFooter.Name = "DateCreatedFooter"
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'TextBox18
        '
        Me.TextBox18.CanShrink = True
        Me.TextBox18.DataField = "FamilyNotes"
        Me.TextBox18.DistinctField = ""
        Me.TextBox18.Height = 0.2!
        Me.TextBox18.Left = 1.281!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt"
        Me.TextBox18.SummaryGroup = ""
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0.572!
        Me.TextBox18.Width = 6.636!
        '
        'AttendanceSheetStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheetStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.273!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.StopDateHeader)
        Me.Sections.Add(Me.DateCreatedHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.DateCreatedFooter)
        Me.Sections.Add(Me.StopDateFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SortByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents AttendanceSheetStatusReport_TotalByStatus As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents StopDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents StopDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DateCreatedHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DateCreatedFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
