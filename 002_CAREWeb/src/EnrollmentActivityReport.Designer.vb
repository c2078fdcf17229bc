<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnrollmentActivityReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnrollmentActivityReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramBeginningEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramLefts = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramTurnOver = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text71 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text73 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.EnrollmentActivity_ProgramReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label156 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GrandTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GrandTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape9 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape10 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape12 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape14 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape15 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape17 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AgencyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramBeginningEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramLefts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramTurnOver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text82, Me.txtProgramBeginningEnrollment, Me.txtProgramEntries, Me.txtProgramLefts, Me.Text87, Me.txtProgramTurnOver, Me.Text89, Me.Line151})
        Me.Detail.Height = 0.1770833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text82
        '
        Me.Text82.DataField = "ProgramName"
        Me.Text82.Height = 0.1666667!
        Me.Text82.Left = 0.375!
        Me.Text82.Name = "Text82"
        Me.Text82.Style = "background-color: White; color: Black; font-size: 8pt; font-style: italic; font-" &
    "weight: normal; text-align: left"
        Me.Text82.Tag = ""
        Me.Text82.Text = "ProgramName"
        Me.Text82.Top = 0.0!
        Me.Text82.Width = 2.333333!
        '
        'txtProgramBeginningEnrollment
        '
        Me.txtProgramBeginningEnrollment.DataField = "BeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Height = 0.1666667!
        Me.txtProgramBeginningEnrollment.Left = 3.166667!
        Me.txtProgramBeginningEnrollment.Name = "txtProgramBeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtProgramBeginningEnrollment.Tag = ""
        Me.txtProgramBeginningEnrollment.Text = "BeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Top = 0.0!
        Me.txtProgramBeginningEnrollment.Width = 0.625!
        '
        'txtProgramEntries
        '
        Me.txtProgramEntries.DataField = "Entries"
        Me.txtProgramEntries.Height = 0.1666667!
        Me.txtProgramEntries.Left = 3.90625!
        Me.txtProgramEntries.Name = "txtProgramEntries"
        Me.txtProgramEntries.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtProgramEntries.Tag = ""
        Me.txtProgramEntries.Text = "Entries"
        Me.txtProgramEntries.Top = 0.0!
        Me.txtProgramEntries.Width = 0.625!
        '
        'txtProgramLefts
        '
        Me.txtProgramLefts.DataField = "Lefts"
        Me.txtProgramLefts.Height = 0.1666667!
        Me.txtProgramLefts.Left = 4.635417!
        Me.txtProgramLefts.Name = "txtProgramLefts"
        Me.txtProgramLefts.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtProgramLefts.Tag = ""
        Me.txtProgramLefts.Text = "Lefts"
        Me.txtProgramLefts.Top = 0.0!
        Me.txtProgramLefts.Width = 0.625!
        '
        'Text87
        '
        Me.Text87.DataField = "EndingEnrollment"
        Me.Text87.Height = 0.1666667!
        Me.Text87.Left = 5.364583!
        Me.Text87.Name = "Text87"
        Me.Text87.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text87.Tag = ""
        Me.Text87.Text = "=([BeginningEnrollment]+[Entries])-[Lefts]"
        Me.Text87.Top = 0.0!
        Me.Text87.Width = 0.625!
        '
        'txtProgramTurnOver
        '
        Me.txtProgramTurnOver.DataField = "TurnoverRate"
        Me.txtProgramTurnOver.Height = 0.1666667!
        Me.txtProgramTurnOver.Left = 6.104167!
        Me.txtProgramTurnOver.Name = "txtProgramTurnOver"
        Me.txtProgramTurnOver.OutputFormat = resources.GetString("txtProgramTurnOver.OutputFormat")
        Me.txtProgramTurnOver.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtProgramTurnOver.Tag = ""
        Me.txtProgramTurnOver.Text = "=IIf([txtProgramBeginningEnrollment]>0,([txtProgramEntries]+[txtProgramlefts])/[t" &
    "xtProgramBeginningEnrollment])"
        Me.txtProgramTurnOver.Top = 0.0!
        Me.txtProgramTurnOver.Width = 0.625!
        '
        'Text89
        '
        Me.Text89.DataField = "TotalServed"
        Me.Text89.Height = 0.1666667!
        Me.Text89.Left = 6.854167!
        Me.Text89.Name = "Text89"
        Me.Text89.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text89.Tag = ""
        Me.Text89.Text = "TotalServed"
        Me.Text89.Top = 0.0!
        Me.Text89.Width = 0.625!
        '
        'Line151
        '
        Me.Line151.Height = 0.0!
        Me.Line151.Left = 3.166667!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.1770833!
        Me.Line151.Width = 4.458333!
        Me.Line151.X1 = 3.166667!
        Me.Line151.X2 = 7.625!
        Me.Line151.Y1 = 0.1770833!
        Me.Line151.Y2 = 0.1770833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label15})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.406!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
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
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label70, Me.Text71, Me.Label72, Me.Text73, Me.Label74})
        Me.ReportHeader.Height = 1.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label70
        '
        Me.Label70.Height = 0.2916667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Enrollment Activity Report"
        Me.Label70.Top = 0.125!
        Me.Label70.Width = 7.875!
        '
        'Text71
        '
        Me.Text71.DataField = "StartDate"
        Me.Text71.Height = 0.1666667!
        Me.Text71.Left = 1.0!
        Me.Text71.Name = "Text71"
        Me.Text71.OutputFormat = resources.GetString("Text71.OutputFormat")
        Me.Text71.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text71.Tag = ""
        Me.Text71.Text = "StartDate"
        Me.Text71.Top = 0.6666667!
        Me.Text71.Width = 0.6!
        '
        'Label72
        '
        Me.Label72.Height = 0.15625!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.04166667!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Reporting Period: "
        Me.Label72.Top = 0.6666667!
        Me.Label72.Width = 0.9166667!
        '
        'Text73
        '
        Me.Text73.DataField = "StopDate"
        Me.Text73.Height = 0.1666667!
        Me.Text73.Left = 1.833333!
        Me.Text73.Name = "Text73"
        Me.Text73.OutputFormat = resources.GetString("Text73.OutputFormat")
        Me.Text73.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text73.Tag = ""
        Me.Text73.Text = "StopDate"
        Me.Text73.Top = 0.6666667!
        Me.Text73.Width = 0.6!
        '
        'Label74
        '
        Me.Label74.Height = 0.15625!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 1.583333!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "to:"
        Me.Label74.Top = 0.6666667!
        Me.Label74.Width = 0.2291667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.EnrollmentActivity_ProgramReport, Me.Label156})
        Me.ReportFooter.Height = 0.7916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'EnrollmentActivity_ProgramReport
        '
        Me.EnrollmentActivity_ProgramReport.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.EnrollmentActivity_ProgramReport.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.EnrollmentActivity_ProgramReport.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.EnrollmentActivity_ProgramReport.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.EnrollmentActivity_ProgramReport.CloseBorder = False
        Me.EnrollmentActivity_ProgramReport.Height = 0.4263889!
        Me.EnrollmentActivity_ProgramReport.Left = 0.08333334!
        Me.EnrollmentActivity_ProgramReport.Name = "EnrollmentActivity_ProgramReport"
        Me.EnrollmentActivity_ProgramReport.Report = Nothing
        Me.EnrollmentActivity_ProgramReport.ReportName = "EnrollmentActivity_ProgramReport"
        Me.EnrollmentActivity_ProgramReport.Top = 0.28125!
        Me.EnrollmentActivity_ProgramReport.Width = 7.708333!
        '
        'Label156
        '
        Me.Label156.Height = 0.2083333!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 0.0!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label156.Tag = ""
        Me.Label156.Text = "Program Totals"
        Me.Label156.Top = 0.0!
        Me.Label156.Width = 1.208333!
        '
        'GrandTotalHeader
        '
        Me.GrandTotalHeader.Height = 0.0!
        Me.GrandTotalHeader.Name = "GrandTotalHeader"
        Me.GrandTotalHeader.Visible = False
        '
        'GrandTotalFooter
        '
        Me.GrandTotalFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Shape4, Me.Shape6, Me.Shape2, Me.Shape1, Me.Label1, Me.TextBox1, Me.TextBox2, Me.Shape5, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.GrandTotalFooter.Height = 0.375!
        Me.GrandTotalFooter.KeepTogether = True
        Me.GrandTotalFooter.Name = "GrandTotalFooter"
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape3.Height = 0.1667!
        Me.Shape3.Left = 6.9167!
        Me.Shape3.LineWeight = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.125!
        Me.Shape3.Width = 0.6146!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape4.Height = 0.1667!
        Me.Shape4.Left = 5.421!
        Me.Shape4.LineWeight = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.125!
        Me.Shape4.Width = 0.6146!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape6.Height = 0.1667!
        Me.Shape6.Left = 4.6875!
        Me.Shape6.LineWeight = 0.0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Top = 0.125!
        Me.Shape6.Width = 0.6146!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape2.Height = 0.1667!
        Me.Shape2.Left = 3.9688!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.125!
        Me.Shape2.Width = 0.6146!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.Height = 0.1667!
        Me.Shape1.Left = 3.2292!
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.125!
        Me.Shape1.Width = 0.6146!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Grand Totals"
        Me.Label1.Top = 0.0833!
        Me.Label1.Width = 1.208333!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "BeginningEnrollment"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 3.1667!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "BeginningEnrollment"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 0.625!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "Entries"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.9063!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Entries"
        Me.TextBox2.Top = 0.0833!
        Me.TextBox2.Width = 0.625!
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape5.Height = 0.1667!
        Me.Shape5.Left = 6.1667!
        Me.Shape5.LineWeight = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Top = 0.125!
        Me.Shape5.Width = 0.6146!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "TotalServed"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 6.8542!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "TotalServed"
        Me.TextBox3.Top = 0.0833!
        Me.TextBox3.Width = 0.625!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TurnoverRate"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 6.1042!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0833!
        Me.TextBox4.Width = 0.625!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "EndingEnrollment"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 5.3646!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 0.0833!
        Me.TextBox5.Width = 0.625!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Lefts"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 4.6354!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Lefts"
        Me.TextBox6.Top = 0.0833!
        Me.TextBox6.Width = 0.625!
        '
        'AgencyIDHeader
        '
        Me.AgencyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8})
        Me.AgencyIDHeader.DataField = "AgencyID"
        Me.AgencyIDHeader.Height = 0.625!
        Me.AgencyIDHeader.Name = "AgencyIDHeader"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyName"
        Me.TextBox8.Height = 0.25!
        Me.TextBox8.Left = 0.0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 10pt; font-style: italic; font-" &
    "weight: bold; text-align: center; text-decoration: underline"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyName"
        Me.TextBox8.Top = 0.333!
        Me.TextBox8.Width = 7.875!
        '
        'AgencyIDFooter
        '
        Me.AgencyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line1, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14})
        Me.AgencyIDFooter.Height = 0.4167!
        Me.AgencyIDFooter.Name = "AgencyIDFooter"
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Agency Totals"
        Me.Label8.Top = 0.0417!
        Me.Label8.Width = 1.2083!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.1667!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3229!
        Me.Line1.Width = 4.4583!
        Me.Line1.X1 = 3.1667!
        Me.Line1.X2 = 7.625!
        Me.Line1.Y1 = 0.3229!
        Me.Line1.Y2 = 0.3229!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape7.Height = 0.1667!
        Me.Shape7.Left = 3.2292!
        Me.Shape7.LineWeight = 0.0!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Top = 0.0833!
        Me.Shape7.Width = 0.6146!
        '
        'Shape8
        '
        Me.Shape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape8.Height = 0.1667!
        Me.Shape8.Left = 3.9688!
        Me.Shape8.LineWeight = 0.0!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Top = 0.0833!
        Me.Shape8.Width = 0.6146!
        '
        'Shape9
        '
        Me.Shape9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape9.Height = 0.1667!
        Me.Shape9.Left = 4.6875!
        Me.Shape9.LineWeight = 0.0!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape9.Top = 0.0833!
        Me.Shape9.Width = 0.6146!
        '
        'Shape10
        '
        Me.Shape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape10.Height = 0.1667!
        Me.Shape10.Left = 5.4271!
        Me.Shape10.LineWeight = 0.0!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape10.Top = 0.0833!
        Me.Shape10.Width = 0.6146!
        '
        'Shape11
        '
        Me.Shape11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape11.Height = 0.1667!
        Me.Shape11.Left = 6.1667!
        Me.Shape11.LineWeight = 0.0!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape11.Top = 0.0833!
        Me.Shape11.Width = 0.6146!
        '
        'Shape12
        '
        Me.Shape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape12.Height = 0.1667!
        Me.Shape12.Left = 6.9167!
        Me.Shape12.LineWeight = 0.0!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape12.Top = 0.0833!
        Me.Shape12.Width = 0.6146!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "BeginningEnrollment"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 3.1667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox9.SummaryGroup = "AgencyIDHeader"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "BeginningEnrollment"
        Me.TextBox9.Top = 0.0417!
        Me.TextBox9.Width = 0.625!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "Entries"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 3.9063!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox10.SummaryGroup = "AgencyIDHeader"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Entries"
        Me.TextBox10.Top = 0.0417!
        Me.TextBox10.Width = 0.625!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "Lefts"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 4.6354!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox11.SummaryGroup = "AgencyIDHeader"
        Me.TextBox11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Lefts"
        Me.TextBox11.Top = 0.0417!
        Me.TextBox11.Width = 0.625!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "EndingEnrollment"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 5.3646!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox12.SummaryGroup = "AgencyIDHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "=([BeginningEnrollment]+[Entries])-[Lefts]"
        Me.TextBox12.Top = 0.0417!
        Me.TextBox12.Width = 0.625!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "TurnoverRate"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 6.1042!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox13.SummaryGroup = "AgencyIDHeader"
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "=IIf([txtProgramBeginningEnrollment]>0,([txtProgramEntries]+[txtProgramlefts])/[t" &
    "xtProgramBeginningEnrollment])"
        Me.TextBox13.Top = 0.0417!
        Me.TextBox13.Width = 0.625!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "TotalServed"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 6.8542!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox14.SummaryGroup = "AgencyIDHeader"
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "TotalServed"
        Me.TextBox14.Top = 0.0417!
        Me.TextBox14.Width = 0.625!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox7, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.6667!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "ProviderName"
        Me.TextBox7.Height = 0.3333!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" &
    "lign: justify"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderName"
        Me.TextBox7.Top = 0.2917!
        Me.TextBox7.Width = 2.6667!
        '
        'Label2
        '
        Me.Label2.Height = 0.2917!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Beginning Enrollment"
        Me.Label2.Top = 0.2917!
        Me.Label2.Width = 0.7083!
        '
        'Label3
        '
        Me.Label3.Height = 0.1563!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.9063!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Entries"
        Me.Label3.Top = 0.2917!
        Me.Label3.Width = 0.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.1563!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Left"
        Me.Label4.Top = 0.3333!
        Me.Label4.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.2917!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.3333!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Ending Enrollment"
        Me.Label5.Top = 0.2917!
        Me.Label5.Width = 0.7292!
        '
        'Label6
        '
        Me.Label6.Height = 0.2917!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.1618!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "TurnoverRate"
        Me.Label6.Top = 0.2917!
        Me.Label6.Width = 0.5313!
        '
        'Label7
        '
        Me.Label7.Height = 0.3021!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.8542!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Served"
        Me.Label7.Top = 0.2917!
        Me.Label7.Width = 0.5625!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.CanGrow = False
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Line2, Me.Shape13, Me.Shape14, Me.Shape15, Me.Shape16, Me.Shape17, Me.Shape18, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20})
        Me.ProviderIDFooter.Height = 0.4167!
        Me.ProviderIDFooter.KeepTogether = True
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Provider/Center Totals"
        Me.Label9.Top = 0.0417!
        Me.Label9.Width = 1.5833!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 3.167!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.3333!
        Me.Line2.Width = 4.4583!
        Me.Line2.X1 = 3.167!
        Me.Line2.X2 = 7.6253!
        Me.Line2.Y1 = 0.3333!
        Me.Line2.Y2 = 0.3333!
        '
        'Shape13
        '
        Me.Shape13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape13.Height = 0.1667!
        Me.Shape13.Left = 6.1667!
        Me.Shape13.LineWeight = 0.0!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape13.Top = 0.0833!
        Me.Shape13.Width = 0.6146!
        '
        'Shape14
        '
        Me.Shape14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape14.Height = 0.1667!
        Me.Shape14.Left = 5.4271!
        Me.Shape14.LineWeight = 0.0!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape14.Top = 0.0833!
        Me.Shape14.Width = 0.6146!
        '
        'Shape15
        '
        Me.Shape15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape15.Height = 0.1667!
        Me.Shape15.Left = 4.6875!
        Me.Shape15.LineWeight = 0.0!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape15.Top = 0.0833!
        Me.Shape15.Width = 0.6146!
        '
        'Shape16
        '
        Me.Shape16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape16.Height = 0.1667!
        Me.Shape16.Left = 3.9688!
        Me.Shape16.LineWeight = 0.0!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape16.Top = 0.0833!
        Me.Shape16.Width = 0.6146!
        '
        'Shape17
        '
        Me.Shape17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape17.Height = 0.1667!
        Me.Shape17.Left = 3.2292!
        Me.Shape17.LineWeight = 0.0!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape17.Top = 0.0833!
        Me.Shape17.Width = 0.6146!
        '
        'Shape18
        '
        Me.Shape18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape18.Height = 0.1667!
        Me.Shape18.Left = 6.9167!
        Me.Shape18.LineWeight = 0.0!
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape18.Top = 0.0833!
        Me.Shape18.Width = 0.6146!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "BeginningEnrollment"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 3.1667!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox15.SummaryGroup = "ProviderIDHeader"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "BeginningEnrollment"
        Me.TextBox15.Top = 0.0417!
        Me.TextBox15.Width = 0.625!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "Entries"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 3.9063!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox16.SummaryGroup = "ProviderIDHeader"
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "Entries"
        Me.TextBox16.Top = 0.0417!
        Me.TextBox16.Width = 0.625!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "Lefts"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 4.6354!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox17.SummaryGroup = "ProviderIDHeader"
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Lefts"
        Me.TextBox17.Top = 0.0417!
        Me.TextBox17.Width = 0.625!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "EndingEnrollment"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 5.3646!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox18.SummaryGroup = "ProviderIDHeader"
        Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "=([BeginningEnrollment]+[Entries])-[Lefts]"
        Me.TextBox18.Top = 0.0417!
        Me.TextBox18.Width = 0.625!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "TurnoverRate"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 6.1042!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox19.SummaryGroup = "ProviderIDHeader"
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "=IIf([txtProgramBeginningEnrollment]>0,([txtProgramEntries]+[txtProgramlefts])/[t" &
    "xtProgramBeginningEnrollment])"
        Me.TextBox19.Top = 0.0417!
        Me.TextBox19.Width = 0.625!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "TotalServed"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 6.854!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox20.SummaryGroup = "ProviderIDHeader"
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "TotalServed"
        Me.TextBox20.Top = 0.042!
        Me.TextBox20.Width = 0.625!
        '
        'AgencyNameHeader
        '
        Me.AgencyNameHeader.DataField = "AgencyName"
        Me.AgencyNameHeader.Height = 0.0!
        Me.AgencyNameHeader.Name = "AgencyNameHeader"
        '
        'AgencyNameFooter
        '
        Me.AgencyNameFooter.Height = 0.0!
        Me.AgencyNameFooter.Name = "AgencyNameFooter"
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
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.307!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.019!
        Me.Label15.Width = 1.3021!
        '
        'EnrollmentActivityReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptEnrollmentActivity]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.333!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GrandTotalHeader)
        Me.Sections.Add(Me.AgencyNameHeader)
        Me.Sections.Add(Me.AgencyIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.AgencyIDFooter)
        Me.Sections.Add(Me.AgencyNameFooter)
        Me.Sections.Add(Me.GrandTotalFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramBeginningEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramLefts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramTurnOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramBeginningEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramLefts As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramTurnOver As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line151 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text71 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents EnrollmentActivity_ProgramReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GrandTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GrandTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents AgencyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AgencyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape12 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape13 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape14 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape15 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape16 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape17 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AgencyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub GrandTotalFooter_FormatTurnover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrandTotalFooter.Format
        SetTurnoverTotal(Me.TextBox4, Me.TextBox1, Me.TextBox2, Me.TextBox6)
    End Sub

    Private Sub AgencyIDFooter_FormatTurnover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgencyIDFooter.Format
        SetTurnoverTotal(Me.TextBox13, Me.TextBox9, Me.TextBox10, Me.TextBox11)
    End Sub

    Private Sub ProviderIDFooter_FormatTurnover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format
        SetTurnoverTotal(Me.TextBox19, Me.TextBox15, Me.TextBox16, Me.TextBox17)
    End Sub

    Private Sub SetTurnoverTotal(ByVal rate As GrapeCity.ActiveReports.SectionReportModel.TextBox, ByVal beginning As GrapeCity.ActiveReports.SectionReportModel.TextBox, ByVal entries As GrapeCity.ActiveReports.SectionReportModel.TextBox, ByVal lefts As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        Dim beginningCount As Double = If(IsNumeric(beginning.Value), CDbl(beginning.Value), 0)
        Dim entryCount As Double = If(IsNumeric(entries.Value), CDbl(entries.Value), 0)
        Dim leftCount As Double = If(IsNumeric(lefts.Value), CDbl(lefts.Value), 0)
        If beginningCount > 0 Then
            rate.Value = (entryCount + leftCount) / beginningCount
        Else
            rate.Value = Nothing
        End If
    End Sub
End Class
