<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_WelvorixWeekly
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_WelvorixWeekly))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line98 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line102 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line104 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line114 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line122 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line123 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line127 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line131 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line135 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line139 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line141 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line142 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line145 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtStartWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtStopWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtReportHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtNow = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line82 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text96 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line108 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line116 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line117 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line118 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line119 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Text40, Me.Label41, Me.Line43, Me.Line46, Me.Line47, Me.Text457, Me.Label72, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Text85, Me.Text86, Me.Text87, Me.Text88, Me.Text89, Me.Text90, Me.Text91, Me.Text92, Me.Text93, Me.Line98, Me.Line100, Me.Line102, Me.Line104, Me.Line114, Me.Line122, Me.Line123, Me.Line127, Me.Line131, Me.Line135, Me.Line139, Me.Line141, Me.Line142, Me.Line143, Me.Line144, Me.Line145})
        Me.Detail.Height = 1.625!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label36
        '
        Me.Label36.Height = 0.2083333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.375!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Schedule:"
        Me.Label36.Top = 0.25!
        Me.Label36.Width = 0.875!
        '
        'Label37
        '
        Me.Label37.Height = 0.25!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.3333333!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Time In/Out:"
        Me.Label37.Top = 0.625!
        Me.Label37.Width = 0.9166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3854167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.3333333!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right"
        Me.Label38.Tag = ""
        Me.Label38.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sign for In:"
        Me.Label38.Top = 0.7916667!
        Me.Label38.Width = 0.9166667!
        '
        'Label39
        '
        Me.Label39.Height = 0.375!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.3333333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: right"
        Me.Label39.Tag = ""
        Me.Label39.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sign for Out:"
        Me.Label39.Top = 1.083333!
        Me.Label39.Width = 0.9166667!
        '
        'Text40
        '
        Me.Text40.DataField = "ChildName"
        Me.Text40.Height = 0.2083333!
        Me.Text40.Left = 0!
        Me.Text40.Name = "Text40"
        Me.Text40.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" & _
            "align: left"
        Me.Text40.Tag = ""
        Me.Text40.Text = "ChildName"
        Me.Text40.Top = 0!
        Me.Text40.Width = 4.333333!
        '
        'Label41
        '
        Me.Label41.Height = 0.15625!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Text40:"
        Me.Label41.Top = 0.04166667!
        Me.Label41.Visible = False
        Me.Label41.Width = 0.4166667!
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 1.25!
        Me.Line43.LineWeight = 0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.458!
        Me.Line43.Width = 12.083!
        Me.Line43.X1 = 1.25!
        Me.Line43.X2 = 13.333!
        Me.Line43.Y1 = 0.458!
        Me.Line43.Y2 = 0.458!
        '
        'Line46
        '
        Me.Line46.Height = 0.0003332943!
        Me.Line46.Left = 1.25!
        Me.Line46.LineWeight = 0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 0.208!
        Me.Line46.Width = 12.08333!
        Me.Line46.X1 = 1.25!
        Me.Line46.X2 = 13.33333!
        Me.Line46.Y1 = 0.2083333!
        Me.Line46.Y2 = 0.208!
        '
        'Line47
        '
        Me.Line47.Height = 0!
        Me.Line47.Left = 1.25!
        Me.Line47.LineWeight = 0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 1.562!
        Me.Line47.Width = 12.07986!
        Me.Line47.X1 = 1.25!
        Me.Line47.X2 = 13.32986!
        Me.Line47.Y1 = 1.562!
        Me.Line47.Y2 = 1.562!
        '
        'Text457
        '
        Me.Text457.DataField = "MondayStart"
        Me.Text457.Height = 0.167!
        Me.Text457.Left = 1.25!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text457.Tag = ""
        Me.Text457.Text = "MondayStart"
        Me.Text457.Top = 0.25!
        Me.Text457.Width = 1.209722!
        '
        'Label72
        '
        Me.Label72.Height = 0.3329999!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.292!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "  ________:________      ________:________ "
        Me.Label72.Top = 0.6670001!
        Me.Label72.Width = 2.333!
        '
        'Label78
        '
        Me.Label78.Height = 0.375!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.666667!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "  ________:________      ________:________ "
        Me.Label78.Top = 0.6666667!
        Me.Label78.Width = 2.416667!
        '
        'Label79
        '
        Me.Label79.Height = 0.3333333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 6.083333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "  ________:________      ________:________ "
        Me.Label79.Top = 0.6666667!
        Me.Label79.Width = 2.416667!
        '
        'Label80
        '
        Me.Label80.Height = 0.375!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 8.5!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "  ________:________      ________:________ "
        Me.Label80.Top = 0.6666667!
        Me.Label80.Width = 2.416667!
        '
        'Label81
        '
        Me.Label81.Height = 0.375!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 10.91667!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "  ________:________      ________:________ "
        Me.Label81.Top = 0.6666667!
        Me.Label81.Width = 2.416667!
        '
        'Text85
        '
        Me.Text85.DataField = "MondayStop"
        Me.Text85.Height = 0.167!
        Me.Text85.Left = 2.458333!
        Me.Text85.Name = "Text85"
        Me.Text85.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text85.Tag = ""
        Me.Text85.Text = "MondayStop"
        Me.Text85.Top = 0.25!
        Me.Text85.Width = 1.209722!
        '
        'Text86
        '
        Me.Text86.DataField = "WednesdayStart"
        Me.Text86.Height = 0.167!
        Me.Text86.Left = 6.083333!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text86.Tag = ""
        Me.Text86.Text = "WednesdayStart"
        Me.Text86.Top = 0.25!
        Me.Text86.Width = 1.209722!
        '
        'Text87
        '
        Me.Text87.DataField = "WednesdayStop"
        Me.Text87.Height = 0.167!
        Me.Text87.Left = 7.291667!
        Me.Text87.Name = "Text87"
        Me.Text87.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text87.Tag = ""
        Me.Text87.Text = "WednesdayStop"
        Me.Text87.Top = 0.25!
        Me.Text87.Width = 1.209722!
        '
        'Text88
        '
        Me.Text88.DataField = "TuesdayStart"
        Me.Text88.Height = 0.167!
        Me.Text88.Left = 3.666667!
        Me.Text88.Name = "Text88"
        Me.Text88.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text88.Tag = ""
        Me.Text88.Text = "TuesdayStart"
        Me.Text88.Top = 0.25!
        Me.Text88.Width = 1.209722!
        '
        'Text89
        '
        Me.Text89.DataField = "TuesdayStop"
        Me.Text89.Height = 0.167!
        Me.Text89.Left = 4.875!
        Me.Text89.Name = "Text89"
        Me.Text89.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text89.Tag = ""
        Me.Text89.Text = "TuesdayStop"
        Me.Text89.Top = 0.25!
        Me.Text89.Width = 1.209722!
        '
        'Text90
        '
        Me.Text90.DataField = "ThursdayStart"
        Me.Text90.Height = 0.167!
        Me.Text90.Left = 8.5!
        Me.Text90.Name = "Text90"
        Me.Text90.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text90.Tag = ""
        Me.Text90.Text = "ThursdayStart"
        Me.Text90.Top = 0.25!
        Me.Text90.Width = 1.209722!
        '
        'Text91
        '
        Me.Text91.DataField = "ThursdayStop"
        Me.Text91.Height = 0.167!
        Me.Text91.Left = 9.708333!
        Me.Text91.Name = "Text91"
        Me.Text91.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text91.Tag = ""
        Me.Text91.Text = "ThursdayStop"
        Me.Text91.Top = 0.25!
        Me.Text91.Width = 1.209722!
        '
        'Text92
        '
        Me.Text92.DataField = "FridayStart"
        Me.Text92.Height = 0.167!
        Me.Text92.Left = 10.91667!
        Me.Text92.Name = "Text92"
        Me.Text92.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text92.Tag = ""
        Me.Text92.Text = "FridayStart"
        Me.Text92.Top = 0.25!
        Me.Text92.Width = 1.209722!
        '
        'Text93
        '
        Me.Text93.DataField = "FridayStop"
        Me.Text93.Height = 0.167!
        Me.Text93.Left = 12.125!
        Me.Text93.Name = "Text93"
        Me.Text93.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" & _
            "pt; font-weight: normal; text-align: center"
        Me.Text93.Tag = ""
        Me.Text93.Text = "FridayStop"
        Me.Text93.Top = 0.25!
        Me.Text93.Width = 1.209722!
        '
        'Line98
        '
        Me.Line98.Height = 0!
        Me.Line98.Left = 3.708333!
        Me.Line98.LineWeight = 0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = ""
        Me.Line98.Top = 1.125!
        Me.Line98.Width = 2.373611!
        Me.Line98.X1 = 3.708333!
        Me.Line98.X2 = 6.081944!
        Me.Line98.Y1 = 1.125!
        Me.Line98.Y2 = 1.125!
        '
        'Line100
        '
        Me.Line100.Height = 0!
        Me.Line100.Left = 8.552083!
        Me.Line100.LineWeight = 0!
        Me.Line100.Name = "Line100"
        Me.Line100.Tag = ""
        Me.Line100.Top = 1.125!
        Me.Line100.Width = 2.373607!
        Me.Line100.X1 = 8.552083!
        Me.Line100.X2 = 10.92569!
        Me.Line100.Y1 = 1.125!
        Me.Line100.Y2 = 1.125!
        '
        'Line102
        '
        Me.Line102.Height = 0!
        Me.Line102.Left = 6.125!
        Me.Line102.LineWeight = 0!
        Me.Line102.Name = "Line102"
        Me.Line102.Tag = ""
        Me.Line102.Top = 1.125!
        Me.Line102.Width = 2.373611!
        Me.Line102.X1 = 6.125!
        Me.Line102.X2 = 8.498611!
        Me.Line102.Y1 = 1.125!
        Me.Line102.Y2 = 1.125!
        '
        'Line104
        '
        Me.Line104.Height = 0!
        Me.Line104.Left = 10.96875!
        Me.Line104.LineWeight = 0!
        Me.Line104.Name = "Line104"
        Me.Line104.Tag = ""
        Me.Line104.Top = 1.125!
        Me.Line104.Width = 2.37361!
        Me.Line104.X1 = 10.96875!
        Me.Line104.X2 = 13.34236!
        Me.Line104.Y1 = 1.125!
        Me.Line104.Y2 = 1.125!
        '
        'Line114
        '
        Me.Line114.Height = 1.363667!
        Me.Line114.Left = 1.25!
        Me.Line114.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line114.LineWeight = 1.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 0.2083333!
        Me.Line114.Width = 0!
        Me.Line114.X1 = 1.25!
        Me.Line114.X2 = 1.25!
        Me.Line114.Y1 = 0.2083333!
        Me.Line114.Y2 = 1.572!
        '
        'Line122
        '
        Me.Line122.Height = 0!
        Me.Line122.Left = 1.291667!
        Me.Line122.LineWeight = 0!
        Me.Line122.Name = "Line122"
        Me.Line122.Tag = ""
        Me.Line122.Top = 1.125!
        Me.Line122.Width = 2.373611!
        Me.Line122.X1 = 1.291667!
        Me.Line122.X2 = 3.665278!
        Me.Line122.Y1 = 1.125!
        Me.Line122.Y2 = 1.125!
        '
        'Line123
        '
        Me.Line123.Height = 0!
        Me.Line123.Left = 1.291667!
        Me.Line123.LineWeight = 0!
        Me.Line123.Name = "Line123"
        Me.Line123.Tag = ""
        Me.Line123.Top = 1.416667!
        Me.Line123.Width = 2.373611!
        Me.Line123.X1 = 1.291667!
        Me.Line123.X2 = 3.665278!
        Me.Line123.Y1 = 1.416667!
        Me.Line123.Y2 = 1.416667!
        '
        'Line127
        '
        Me.Line127.Height = 0!
        Me.Line127.Left = 3.708333!
        Me.Line127.LineWeight = 0!
        Me.Line127.Name = "Line127"
        Me.Line127.Tag = ""
        Me.Line127.Top = 1.416667!
        Me.Line127.Width = 2.373611!
        Me.Line127.X1 = 3.708333!
        Me.Line127.X2 = 6.081944!
        Me.Line127.Y1 = 1.416667!
        Me.Line127.Y2 = 1.416667!
        '
        'Line131
        '
        Me.Line131.Height = 0!
        Me.Line131.Left = 6.125!
        Me.Line131.LineWeight = 0!
        Me.Line131.Name = "Line131"
        Me.Line131.Tag = ""
        Me.Line131.Top = 1.416667!
        Me.Line131.Width = 2.373611!
        Me.Line131.X1 = 6.125!
        Me.Line131.X2 = 8.498611!
        Me.Line131.Y1 = 1.416667!
        Me.Line131.Y2 = 1.416667!
        '
        'Line135
        '
        Me.Line135.Height = 0!
        Me.Line135.Left = 8.552083!
        Me.Line135.LineWeight = 0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 1.416667!
        Me.Line135.Width = 2.373607!
        Me.Line135.X1 = 8.552083!
        Me.Line135.X2 = 10.92569!
        Me.Line135.Y1 = 1.416667!
        Me.Line135.Y2 = 1.416667!
        '
        'Line139
        '
        Me.Line139.Height = 0!
        Me.Line139.Left = 10.96875!
        Me.Line139.LineWeight = 0!
        Me.Line139.Name = "Line139"
        Me.Line139.Tag = ""
        Me.Line139.Top = 1.416667!
        Me.Line139.Width = 2.37361!
        Me.Line139.X1 = 10.96875!
        Me.Line139.X2 = 13.34236!
        Me.Line139.Y1 = 1.416667!
        Me.Line139.Y2 = 1.416667!
        '
        'Line141
        '
        Me.Line141.Height = 1.332639!
        Me.Line141.Left = 3.666667!
        Me.Line141.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line141.LineWeight = 1.0!
        Me.Line141.Name = "Line141"
        Me.Line141.Tag = ""
        Me.Line141.Top = 0.21875!
        Me.Line141.Width = 0!
        Me.Line141.X1 = 3.666667!
        Me.Line141.X2 = 3.666667!
        Me.Line141.Y1 = 0.21875!
        Me.Line141.Y2 = 1.551389!
        '
        'Line142
        '
        Me.Line142.Height = 1.332639!
        Me.Line142.Left = 6.083333!
        Me.Line142.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line142.LineWeight = 1.0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 0.21875!
        Me.Line142.Width = 0!
        Me.Line142.X1 = 6.083333!
        Me.Line142.X2 = 6.083333!
        Me.Line142.Y1 = 0.21875!
        Me.Line142.Y2 = 1.551389!
        '
        'Line143
        '
        Me.Line143.Height = 1.332639!
        Me.Line143.Left = 8.5!
        Me.Line143.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line143.LineWeight = 1.0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.2291667!
        Me.Line143.Width = 0!
        Me.Line143.X1 = 8.5!
        Me.Line143.X2 = 8.5!
        Me.Line143.Y1 = 0.2291667!
        Me.Line143.Y2 = 1.561806!
        '
        'Line144
        '
        Me.Line144.Height = 1.332639!
        Me.Line144.Left = 10.92708!
        Me.Line144.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line144.LineWeight = 1.0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.21875!
        Me.Line144.Width = 0!
        Me.Line144.X1 = 10.92708!
        Me.Line144.X2 = 10.92708!
        Me.Line144.Y1 = 0.21875!
        Me.Line144.Y2 = 1.551389!
        '
        'Line145
        '
        Me.Line145.Height = 1.363667!
        Me.Line145.Left = 13.33!
        Me.Line145.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line145.LineWeight = 1.0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.2083333!
        Me.Line145.Width = 0.003330231!
        Me.Line145.X1 = 13.33333!
        Me.Line145.X2 = 13.33!
        Me.Line145.Y1 = 0.2083333!
        Me.Line145.Y2 = 1.572!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeaderSection
        '
        Me.PageHeaderSection.Height = 0!
        Me.PageHeaderSection.Name = "PageHeaderSection"
        '
        'PageFooterSection
        '
        Me.PageFooterSection.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label59, Me.Label60, Me.ReportInfo1})
        Me.PageFooterSection.Height = 0.21875!
        Me.PageFooterSection.Name = "PageFooterSection"
        '
        'Label59
        '
        Me.Label59.Height = 0.21875!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Note for Parents:"
        Me.Label59.Top = 0!
        Me.Label59.Width = 1.416667!
        '
        'Label60
        '
        Me.Label60.Height = 0.2083333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.083333!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Please enter the time in and out and your full signature in the space provided."
        Me.Label60.Top = 0!
        Me.Label60.Width = 9.375!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 12.885!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 0.5!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.DataField = "ProviderID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtStartWeek, Me.Label90, Me.Label229, Me.txtStopWeek, Me.txtAgencyName, Me.txtReportHeader, Me.Label146, Me.txtNow})
        Me.GroupHeader2.DataField = "WeekStart"
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 0.875!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtStartWeek
        '
        Me.txtStartWeek.DataField = "WeekStart"
        Me.txtStartWeek.Height = 0.1875!
        Me.txtStartWeek.Left = 11.58333!
        Me.txtStartWeek.Name = "txtStartWeek"
        Me.txtStartWeek.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtStartWeek.Tag = ""
        Me.txtStartWeek.Text = "WeekStart"
        Me.txtStartWeek.Top = 0.625!
        Me.txtStartWeek.Width = 0.7916667!
        '
        'Label90
        '
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 10.75!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label90.Tag = ""
        Me.Label90.Text = " WEEK OF"
        Me.Label90.Top = 0.625!
        Me.Label90.Width = 0.7916667!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 12.375!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label229.Tag = ""
        Me.Label229.Text = "-"
        Me.Label229.Top = 0.625!
        Me.Label229.Width = 0.09375!
        '
        'txtStopWeek
        '
        Me.txtStopWeek.DataField = "WeekStop"
        Me.txtStopWeek.Height = 0.1875!
        Me.txtStopWeek.Left = 12.5!
        Me.txtStopWeek.Name = "txtStopWeek"
        Me.txtStopWeek.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtStopWeek.Tag = ""
        Me.txtStopWeek.Text = "WeekStop"
        Me.txtStopWeek.Top = 0.625!
        Me.txtStopWeek.Width = 0.8333333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 13.33333!
        '
        'txtReportHeader
        '
        Me.txtReportHeader.Height = 0.2083333!
        Me.txtReportHeader.Left = 0!
        Me.txtReportHeader.Name = "txtReportHeader"
        Me.txtReportHeader.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: center"
        Me.txtReportHeader.Tag = ""
        Me.txtReportHeader.Text = "Weekly Sign In Sheet"
        Me.txtReportHeader.Top = 0.2916667!
        Me.txtReportHeader.Width = 13.33333!
        '
        'Label146
        '
        Me.Label146.Height = 0.2916667!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 11.16667!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Date Printed:"
        Me.Label146.Top = 0.0!
        Me.Label146.Width = 1.083333!
        '
        'txtNow
        '
        Me.txtNow.Height = 0.1875!
        Me.txtNow.Left = 12.25!
        Me.txtNow.Name = "txtNow"
        Me.txtNow.OutputFormat = resources.GetString("txtNow.OutputFormat")
        Me.txtNow.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" & _
            "ext-align: left"
        Me.txtNow.Tag = ""
        Me.txtNow.Text = "=Now()"
        Me.txtNow.Top = 0.0!
        Me.txtNow.Width = 1.092!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line8, Me.Line9, Me.Text14, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Line82, Me.Text94, Me.Text95, Me.Text96, Me.Text97, Me.Line108, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Line120, Me.Text2, Me.Label4, Me.Label5, Me.Text6, Me.Label63, Me.Text64})
        Me.GroupHeader3.DataField = "ClassroomName"
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader3.Height = 0.9166667!
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader3.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 1.302083!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.5625!
        Me.Line8.Width = 12.07292!
        Me.Line8.X1 = 1.302083!
        Me.Line8.X2 = 13.375!
        Me.Line8.Y1 = 0.5625!
        Me.Line8.Y2 = 0.5625!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 1.292!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.842!
        Me.Line9.Width = 12.07333!
        Me.Line9.X1 = 1.292!
        Me.Line9.X2 = 13.36533!
        Me.Line9.Y1 = 0.842!
        Me.Line9.Y2 = 0.842!
        '
        'Text14
        '
        Me.Text14.DataField = "MondayDayDate"
        Me.Text14.Height = 0.1668333!
        Me.Text14.Left = 1.354!
        Me.Text14.Name = "Text14"
        Me.Text14.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text14.Tag = ""
        Me.Text14.Text = "=[Monday]+"" - Monday"""
        Me.Text14.Top = 0.354!
        Me.Text14.Width = 2.311!
        '
        'Label32
        '
        Me.Label32.Height = 0.178!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 8.552!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = "In"
        Me.Label32.Top = 0.5930001!
        Me.Label32.Width = 1.158417!
        '
        'Label33
        '
        Me.Label33.Height = 0.178!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 9.740001!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Out"
        Me.Label33.Top = 0.5930001!
        Me.Label33.Width = 1.135!
        '
        'Label34
        '
        Me.Label34.Height = 0.178!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 10.969!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "In"
        Me.Label34.Top = 0.5930001!
        Me.Label34.Width = 1.137249!
        '
        'Label35
        '
        Me.Label35.Height = 0.178!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 12.168!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Out"
        Me.Label35.Top = 0.5930001!
        Me.Label35.Width = 1.162001!
        '
        'Label65
        '
        Me.Label65.Height = 0.178!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 3.75!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label65.Tag = ""
        Me.Label65.Text = "In"
        Me.Label65.Top = 0.5930001!
        Me.Label65.Width = 1.16875!
        '
        'Label66
        '
        Me.Label66.Height = 0.178!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.969!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Out"
        Me.Label66.Top = 0.5930001!
        Me.Label66.Width = 1.146!
        '
        'Label67
        '
        Me.Label67.Height = 0.178!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 6.156!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label67.Tag = ""
        Me.Label67.Text = "In"
        Me.Label67.Top = 0.5930001!
        Me.Label67.Width = 1.158583!
        '
        'Label68
        '
        Me.Label68.Height = 0.178!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 7.344!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Out"
        Me.Label68.Top = 0.5930001!
        Me.Label68.Width = 1.116!
        '
        'Label69
        '
        Me.Label69.Height = 0.1778333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 1.322917!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label69.Tag = ""
        Me.Label69.Text = "In"
        Me.Label69.Top = 0.5930001!
        Me.Label69.Width = 1.2!
        '
        'Label70
        '
        Me.Label70.Height = 0.1778333!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.552!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Out"
        Me.Label70.Top = 0.5930001!
        Me.Label70.Width = 1.113!
        '
        'Line82
        '
        Me.Line82.Height = 0!
        Me.Line82.Left = 1.302083!
        Me.Line82.LineWeight = 1.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Tag = ""
        Me.Line82.Top = 0.3125!
        Me.Line82.Width = 12.07292!
        Me.Line82.X1 = 1.302083!
        Me.Line82.X2 = 13.375!
        Me.Line82.Y1 = 0.3125!
        Me.Line82.Y2 = 0.3125!
        '
        'Text94
        '
        Me.Text94.DataField = "TuesdayDayDate"
        Me.Text94.Height = 0.17725!
        Me.Text94.Left = 3.75!
        Me.Text94.Name = "Text94"
        Me.Text94.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text94.Tag = ""
        Me.Text94.Text = "=[Tuesday]+"" - Tuesday"""
        Me.Text94.Top = 0.354!
        Me.Text94.Width = 2.36875!
        '
        'Text95
        '
        Me.Text95.DataField = "WednesdayDayDate"
        Me.Text95.Height = 0.167!
        Me.Text95.Left = 6.156!
        Me.Text95.Name = "Text95"
        Me.Text95.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text95.Tag = ""
        Me.Text95.Text = "=[Wednesday]+"" - Wednesday"""
        Me.Text95.Top = 0.354!
        Me.Text95.Width = 2.304!
        '
        'Text96
        '
        Me.Text96.DataField = "ThursdayDayDate"
        Me.Text96.Height = 0.167!
        Me.Text96.Left = 8.552!
        Me.Text96.Name = "Text96"
        Me.Text96.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text96.Tag = ""
        Me.Text96.Text = "=[Thursday]+"" - Thursday"""
        Me.Text96.Top = 0.354!
        Me.Text96.Width = 2.323001!
        '
        'Text97
        '
        Me.Text97.DataField = "FridayDayDate"
        Me.Text97.Height = 0.167!
        Me.Text97.Left = 10.969!
        Me.Text97.Name = "Text97"
        Me.Text97.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.Text97.Tag = ""
        Me.Text97.Text = "=[Friday]+"" - Friday"""
        Me.Text97.Top = 0.354!
        Me.Text97.Width = 2.361!
        '
        'Line108
        '
        Me.Line108.Height = 0.5201389!
        Me.Line108.Left = 3.708333!
        Me.Line108.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line108.LineWeight = 1.0!
        Me.Line108.Name = "Line108"
        Me.Line108.Tag = ""
        Me.Line108.Top = 0.3125!
        Me.Line108.Width = 0!
        Me.Line108.X1 = 3.708333!
        Me.Line108.X2 = 3.708333!
        Me.Line108.Y1 = 0.3125!
        Me.Line108.Y2 = 0.8326389!
        '
        'Line116
        '
        Me.Line116.Height = 0.5201389!
        Me.Line116.Left = 6.125!
        Me.Line116.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line116.LineWeight = 1.0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = ""
        Me.Line116.Top = 0.3125!
        Me.Line116.Width = 0!
        Me.Line116.X1 = 6.125!
        Me.Line116.X2 = 6.125!
        Me.Line116.Y1 = 0.3125!
        Me.Line116.Y2 = 0.8326389!
        '
        'Line117
        '
        Me.Line117.Height = 0.5201389!
        Me.Line117.Left = 8.5!
        Me.Line117.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line117.LineWeight = 1.0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = ""
        Me.Line117.Top = 0.3125!
        Me.Line117.Width = 0!
        Me.Line117.X1 = 8.5!
        Me.Line117.X2 = 8.5!
        Me.Line117.Y1 = 0.3125!
        Me.Line117.Y2 = 0.8326389!
        '
        'Line118
        '
        Me.Line118.Height = 0.5201389!
        Me.Line118.Left = 10.91667!
        Me.Line118.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line118.LineWeight = 1.0!
        Me.Line118.Name = "Line118"
        Me.Line118.Tag = ""
        Me.Line118.Top = 0.3125!
        Me.Line118.Width = 0!
        Me.Line118.X1 = 10.91667!
        Me.Line118.X2 = 10.91667!
        Me.Line118.Y1 = 0.3125!
        Me.Line118.Y2 = 0.8326389!
        '
        'Line119
        '
        Me.Line119.Height = 0.5298611!
        Me.Line119.Left = 13.375!
        Me.Line119.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line119.LineWeight = 1.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 0.3125!
        Me.Line119.Width = 0!
        Me.Line119.X1 = 13.375!
        Me.Line119.X2 = 13.375!
        Me.Line119.Y1 = 0.3125!
        Me.Line119.Y2 = 0.8423611!
        '
        'Line120
        '
        Me.Line120.Height = 0.5300001!
        Me.Line120.Left = 1.302!
        Me.Line120.LineColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Line120.LineWeight = 1.0!
        Me.Line120.Name = "Line120"
        Me.Line120.Tag = ""
        Me.Line120.Top = 0.312!
        Me.Line120.Width = 0!
        Me.Line120.X1 = 1.302!
        Me.Line120.X2 = 1.302!
        Me.Line120.Y1 = 0.312!
        Me.Line120.Y2 = 0.8420001!
        '
        'Text2
        '
        Me.Text2.DataField = "ProviderName"
        Me.Text2.Height = 0.2083333!
        Me.Text2.Left = 0.8333333!
        Me.Text2.Name = "Text2"
        Me.Text2.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-" & _
            "align: left"
        Me.Text2.Tag = ""
        Me.Text2.Text = "ProviderName"
        Me.Text2.Top = 0!
        Me.Text2.Width = 3.916667!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04166667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Center:"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.7083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: right"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Center ID:"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1!
        '
        'Text6
        '
        Me.Text6.DataField = "ProviderID"
        Me.Text6.Height = 0.2291667!
        Me.Text6.Left = 6.083333!
        Me.Text6.Name = "Text6"
        Me.Text6.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text6.Tag = ""
        Me.Text6.Text = "ProviderID"
        Me.Text6.Top = 0!
        Me.Text6.Width = 1.208333!
        '
        'Label63
        '
        Me.Label63.Height = 0.25!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 7.958333!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Classroom:"
        Me.Label63.Top = 0!
        Me.Label63.Width = 0.8958333!
        '
        'Text64
        '
        Me.Text64.DataField = "ClassroomName"
        Me.Text64.Height = 0.25!
        Me.Text64.Left = 8.854167!
        Me.Text64.Name = "Text64"
        Me.Text64.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
            "-align: left"
        Me.Text64.Tag = ""
        Me.Text64.Text = "ClassroomName"
        Me.Text64.Top = 0!
        Me.Text64.Width = 4.479167!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.CanGrow = False
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.KeepTogether = True
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'AttendanceSheetReport_WelvorixWeekly
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe.CORP\Desktop\CARE Re" & _
            "ports New 5.26.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 13.38541!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeaderSection)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooterSection)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
                    "nt-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-se" & _
                    "t: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text457 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line98 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line100 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line102 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line104 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line122 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line123 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line127 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line131 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line139 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line141 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtStartWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStopWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReportHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text96 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line108 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line116 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line117 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line118 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line119 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line120 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtNow As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
