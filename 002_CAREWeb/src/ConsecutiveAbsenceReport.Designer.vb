<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsecutiveAbsenceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsecutiveAbsenceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtAbsName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAbsCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAttendanceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStopdate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtDataSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.DetailHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.DetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.SortIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.txtAbsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbsCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendanceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAbsName, Me.txtAbsCode, Me.txtAttendanceDate, Me.txtClassroom, Me.txtProviderName, Me.txtChildName, Me.txtCounter})
        Me.Detail.Height = 0.3942778!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtAbsName
        '
        Me.txtAbsName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsName.DataField = "AbsName"
        Me.txtAbsName.Height = 0.3826945!
        Me.txtAbsName.Left = 8.184!
        Me.txtAbsName.Name = "txtAbsName"
        Me.txtAbsName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtAbsName.Tag = ""
        Me.txtAbsName.Text = "AbsName"
        Me.txtAbsName.Top = 0.0!
        Me.txtAbsName.Width = 1.808001!
        '
        'txtAbsCode
        '
        Me.txtAbsCode.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsCode.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsCode.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAbsCode.DataField = "AbsCode"
        Me.txtAbsCode.Height = 0.3826945!
        Me.txtAbsCode.Left = 7.012001!
        Me.txtAbsCode.Name = "txtAbsCode"
        Me.txtAbsCode.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; white-spac" & _
            "e: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtAbsCode.Tag = ""
        Me.txtAbsCode.Text = "AbsCode"
        Me.txtAbsCode.Top = 0.0!
        Me.txtAbsCode.Width = 1.171999!
        '
        'txtAttendanceDate
        '
        Me.txtAttendanceDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAttendanceDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAttendanceDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAttendanceDate.DataField = "AttendanceDate"
        Me.txtAttendanceDate.Height = 0.3826945!
        Me.txtAttendanceDate.Left = 6.124!
        Me.txtAttendanceDate.Name = "txtAttendanceDate"
        Me.txtAttendanceDate.OutputFormat = resources.GetString("txtAttendanceDate.OutputFormat")
        Me.txtAttendanceDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; white-spac" & _
            "e: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtAttendanceDate.Tag = ""
        Me.txtAttendanceDate.Text = "AttendanceDate"
        Me.txtAttendanceDate.Top = 0.0!
        Me.txtAttendanceDate.Width = 0.8880005!
        '
        'txtClassroom
        '
        Me.txtClassroom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.DataField = "Classroom"
        Me.txtClassroom.DistinctField = ""
        Me.txtClassroom.Height = 0.3826945!
        Me.txtClassroom.Left = 4.801!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtClassroom.SummaryGroup = ""
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "Classroom"
        Me.txtClassroom.Top = 0.0!
        Me.txtClassroom.Width = 1.323!
        '
        'txtProviderName
        '
        Me.txtProviderName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.DistinctField = ""
        Me.txtProviderName.Height = 0.3826945!
        Me.txtProviderName.Left = 3.095!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtProviderName.SummaryGroup = ""
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 1.706!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.3826945!
        Me.txtChildName.Left = 1.417!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" & _
            " inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.678!
        '
        'txtCounter
        '
        Me.txtCounter.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.DataField = "ChildID"
        Me.txtCounter.Height = 0.3826945!
        Me.txtCounter.Left = 0.0!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.0!
        Me.txtCounter.Width = 1.417!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Height = 0.313!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0315!
        Me.Line32.Width = 10.292!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.292!
        Me.Line32.Y1 = 0.0315!
        Me.Line32.Y2 = 0.0315!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.809!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.08149999!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0003004074!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.08149999!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.621707!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.07316665!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.txtStartDate, Me.txtStopdate, Me.Label300, Me.txtDataSource})
        Me.CriteriaHeader.Height = 0.801!
        Me.CriteriaHeader.KeepTogether = True
        Me.CriteriaHeader.Name = "CriteriaHeader"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.275!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: center; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Consecutive Absences"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 9.991667!
        '
        'txtStartDate
        '
        Me.txtStartDate.Height = 0.2083333!
        Me.txtStartDate.Left = 3.643!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.275!
        Me.txtStartDate.Width = 1.158!
        '
        'txtStopdate
        '
        Me.txtStopdate.Height = 0.2083333!
        Me.txtStopdate.Left = 5.109!
        Me.txtStopdate.Name = "txtStopdate"
        Me.txtStopdate.OutputFormat = resources.GetString("txtStopdate.OutputFormat")
        Me.txtStopdate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: left; ddo-char-set: 1"
        Me.txtStopdate.Tag = ""
        Me.txtStopdate.Text = "Stopdate"
        Me.txtStopdate.Top = 0.275!
        Me.txtStopdate.Width = 1.083!
        '
        'Label300
        '
        Me.Label300.Height = 0.208!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.859!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "to"
        Me.Label300.Top = 0.275!
        Me.Label300.Width = 0.25!
        '
        'txtDataSource
        '
        Me.txtDataSource.CanGrow = False
        Me.txtDataSource.DataField = "DataSource"
        Me.txtDataSource.Height = 0.275!
        Me.txtDataSource.Left = 3.643!
        Me.txtDataSource.Name = "txtDataSource"
        Me.txtDataSource.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: center; ddo-char-set: 1"
        Me.txtDataSource.Tag = ""
        Me.txtDataSource.Text = "DataSource"
        Me.txtDataSource.Top = 0.526!
        Me.txtDataSource.Width = 2.549!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        Me.CriteriaFooter.Visible = False
        '
        'DetailHeader
        '
        Me.DetailHeader.BackColor = System.Drawing.Color.White
        Me.DetailHeader.CanGrow = False
        Me.DetailHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label11, Me.Label6, Me.Label7, Me.Label9, Me.Label5, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line9, Me.Line12, Me.Shape3})
        Me.DetailHeader.Height = 0.3403333!
        Me.DetailHeader.KeepTogether = True
        Me.DetailHeader.Name = "DetailHeader"
        Me.DetailHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label3
        '
        Me.Label3.Height = 0.167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.562!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child"
        Me.Label3.Top = 0.021!
        Me.Label3.Width = 1.533!
        '
        'Label11
        '
        Me.Label11.Height = 0.1669!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Child ID"
        Me.Label11.Top = 0.021!
        Me.Label11.Width = 1.292!
        '
        'Label6
        '
        Me.Label6.Height = 0.167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.245!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Absence Name"
        Me.Label6.Top = 0.021!
        Me.Label6.Width = 1.688998!
        '
        'Label2
        '
        Me.Label2.Height = 0.167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.801!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Classroom"
        Me.Label2.Top = 0.021!
        Me.Label2.Width = 1.206!
        '
        'Label7
        '
        Me.Label7.Height = 0.325!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.124!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Absence " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label7.Top = 0.021!
        Me.Label7.Width = 0.946!
        '
        'Label9
        '
        Me.Label9.Height = 0.325!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.07!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Absence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Code"
        Me.Label9.Top = 0.021!
        Me.Label9.Width = 1.105999!
        '
        'Label5
        '
        Me.Label5.Height = 0.1659!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.095!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" & _
            "r-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Provider"
        Me.Label5.Top = 0.021!
        Me.Label5.Width = 1.596!
        '
        'Line4
        '
        Me.Line4.Height = 0.335!
        Me.Line4.Left = 8.184!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.011!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 8.184!
        Me.Line4.X2 = 8.184!
        Me.Line4.Y1 = 0.346!
        Me.Line4.Y2 = 0.011!
        '
        'Line5
        '
        Me.Line5.Height = 0.346!
        Me.Line5.Left = 7.012001!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.490116E-08!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 7.012001!
        Me.Line5.X2 = 7.012001!
        Me.Line5.Y1 = 0.346!
        Me.Line5.Y2 = 1.490116E-08!
        '
        'Line6
        '
        Me.Line6.Height = 0.335!
        Me.Line6.Left = 6.124!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.01100001!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 6.124!
        Me.Line6.X2 = 6.124!
        Me.Line6.Y1 = 0.346!
        Me.Line6.Y2 = 0.01100001!
        '
        'Line7
        '
        Me.Line7.Height = 0.335!
        Me.Line7.Left = 4.801!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.01099999!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 4.801!
        Me.Line7.X2 = 4.801!
        Me.Line7.Y1 = 0.346!
        Me.Line7.Y2 = 0.01099999!
        '
        'Line9
        '
        Me.Line9.Height = 0.346!
        Me.Line9.Left = 3.095!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 1.490116E-08!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 3.095!
        Me.Line9.X2 = 3.095!
        Me.Line9.Y1 = 0.346!
        Me.Line9.Y2 = 1.490116E-08!
        '
        'Line12
        '
        Me.Line12.Height = 0.346!
        Me.Line12.Left = 1.417!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 1.417!
        Me.Line12.X2 = 1.417!
        Me.Line12.Y1 = 0.346!
        Me.Line12.Y2 = 0.0!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3459998!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 2.384186E-07!
        Me.Shape3.Width = 9.992001!
        '
        'DetailFooter
        '
        Me.DetailFooter.Height = 0.0!
        Me.DetailFooter.Name = "DetailFooter"
        Me.DetailFooter.Visible = False
        '
        'SortIDHeader
        '
        Me.SortIDHeader.DataField = "SortID"
        Me.SortIDHeader.Height = 0.0!
        Me.SortIDHeader.Name = "SortIDHeader"
        '
        'SortIDFooter
        '
        Me.SortIDFooter.CanGrow = False
        Me.SortIDFooter.Height = 0.01233333!
        Me.SortIDFooter.KeepTogether = True
        Me.SortIDFooter.Name = "SortIDFooter"
        '
        'ConsecutiveAbsenceReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User " & _
            "ID="""";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL2005;I" & _
            "nitial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptChildAbsence 0, NULL, NULL, NULL, NULL, NULL, 0, 1, 2, NULL, NULL"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.992001!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.DetailHeader)
        Me.Sections.Add(Me.SortIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.SortIDFooter)
        Me.Sections.Add(Me.DetailFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAbsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbsCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendanceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DetailHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DetailFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAbsName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAbsCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAttendanceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
