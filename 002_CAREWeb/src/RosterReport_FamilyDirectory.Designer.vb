<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RosterReport_FamilyDirectory
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '匿名のSectionReportModel関連クラスに関するComponentResourceManagerを作成します
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterReport_FamilyDirectory))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line295 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text310 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ParentEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text313 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text314 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text315 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBlankLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSemester = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSemesterYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSemesterYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtBirthDate, Me.txtFamilyName, Me.Line295, Me.txtStopDate, Me.txtStartDate, Me.txtPhoneNumber, Me.Text310, Me.ParentEmail, Me.Text313, Me.Text314, Me.Text315, Me.txtBlankLine, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.Detail1.Height = 0.6145834!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.4166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.02083333!
        Me.txtChildName.Width = 1.500333!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.1666667!
        Me.txtBirthDate.Left = 2.083333!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.02083333!
        Me.txtBirthDate.Width = 0.7076389!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 2.791667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0.02083333!
        Me.txtFamilyName.Width = 1.250333!
        '
        'Line295
        '
        Me.Line295.Height = 0.0!
        Me.Line295.Left = 0.04166667!
        Me.Line295.LineWeight = 0.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 0.0!
        Me.Line295.Width = 9.916666!
        Me.Line295.X1 = 0.04166667!
        Me.Line295.X2 = 9.958333!
        Me.Line295.Y1 = 0.0!
        Me.Line295.Y2 = 0.0!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 9.270833!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.02083333!
        Me.txtStopDate.Width = 0.7076389!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 8.5625!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.02083333!
        Me.txtStartDate.Width = 0.7076389!
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.DataField = "PrimaryHomePhone"
        Me.txtPhoneNumber.Height = 0.1666667!
        Me.txtPhoneNumber.Left = 5.427033!
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtPhoneNumber.Tag = ""
        Me.txtPhoneNumber.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.txtPhoneNumber.Top = 0.02043335!
        Me.txtPhoneNumber.Width = 0.8534722!
        '
        'Text310
        '
        Me.Text310.DataField = "Counter"
        Me.Text310.Height = 0.1666667!
        Me.Text310.Left = 0.04166667!
        Me.Text310.Name = "Text310"
        Me.Text310.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Text310.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text310.Tag = ""
        Me.Text310.Text = "Counter"
        Me.Text310.Top = 0.02083333!
        Me.Text310.Width = 0.3743055!
        '
        'ParentEmail
        '
        Me.ParentEmail.DataField = "PrimaryEmailAddress"
        Me.ParentEmail.Height = 0.1659722!
        Me.ParentEmail.Left = 4.11575!
        Me.ParentEmail.Name = "ParentEmail"
        Me.ParentEmail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.ParentEmail.Tag = ""
        Me.ParentEmail.Text = "PrimaryEmailAddress"
        Me.ParentEmail.Top = 0.02083333!
        Me.ParentEmail.Width = 1.18725!
        '
        'Text313
        '
        Me.Text313.DataField = "SecondaryEmailAddress"
        Me.Text313.Height = 0.1659722!
        Me.Text313.Left = 4.11575!
        Me.Text313.Name = "Text313"
        Me.Text313.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.Text313.Tag = ""
        Me.Text313.Text = "SecondaryEmailAddress"
        Me.Text313.Top = 0.21875!
        Me.Text313.Width = 1.18725!
        '
        'Text314
        '
        Me.Text314.DataField = "ParentName2"
        Me.Text314.Height = 0.1666667!
        Me.Text314.Left = 2.791667!
        Me.Text314.Name = "Text314"
        Me.Text314.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.Text314.Tag = ""
        Me.Text314.Text = "ParentName2"
        Me.Text314.Top = 0.21875!
        Me.Text314.Width = 1.250333!
        '
        'Text315
        '
        Me.Text315.DataField = "SecondaryHomePhone"
        Me.Text315.Height = 0.1666667!
        Me.Text315.Left = 5.427033!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Text315.Tag = ""
        Me.Text315.Text = "=FormatField([SecondaryHomePhone],""PhoneNumber"")"
        Me.Text315.Top = 0.21835!
        Me.Text315.Width = 0.8534722!
        '
        'txtBlankLine
        '
        Me.txtBlankLine.Height = 0.1979167!
        Me.txtBlankLine.Left = 0.037!
        Me.txtBlankLine.Name = "txtBlankLine"
        Me.txtBlankLine.Text = Nothing
        Me.txtBlankLine.Top = 0.385!
        Me.txtBlankLine.Visible = False
        Me.txtBlankLine.Width = 9.957999!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "PrimaryCellPhone"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 6.334!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.TextBox3.Top = 0.021!
        Me.TextBox3.Width = 0.8534722!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "SecondarycellPhone"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 6.334!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=FormatField([SecondaryHomePhone],""PhoneNumber"")"
        Me.TextBox4.Top = 0.219!
        Me.TextBox4.Width = 0.8534722!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "PrimaryWorkPhoneExt"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 7.265!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.TextBox5.Top = 0.021!
        Me.TextBox5.Width = 1.239999!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "SecondaryWorkPhoneExt"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 7.265!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FormatField([SecondaryHomePhone],""PhoneNumber"")"
        Me.TextBox6.Top = 0.219!
        Me.TextBox6.Width = 1.239999!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119, Me.Line32})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.03675032!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.004166648!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.817451!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.004166648!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.619208!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083331!
        Me.Label119.Width = 0.7565833!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 9.958333!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 9.958333!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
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
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.txtSemester, Me.txtSemesterYear, Me.txtDateRange, Me.txtWeekStop, Me.Label300})
        Me.GroupHeader1.DataField = "ProviderID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.6666667!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 0.04166667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.2083333!
        Me.txtProvider.Width = 9.916667!
        '
        'Label231
        '
        Me.Label231.Height = 0.2083333!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.04166667!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "ROSTER"
        Me.Label231.Top = 0.0!
        Me.Label231.Width = 9.916667!
        '
        'txtSemester
        '
        Me.txtSemester.DataField = "Semester"
        Me.txtSemester.Height = 0.2083333!
        Me.txtSemester.Left = 4.520833!
        Me.txtSemester.Name = "txtSemester"
        Me.txtSemester.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtSemester.Tag = ""
        Me.txtSemester.Text = "Semester"
        Me.txtSemester.Top = 0.4166667!
        Me.txtSemester.Width = 0.4791667!
        '
        'txtSemesterYear
        '
        Me.txtSemesterYear.DataField = "SemesterYear"
        Me.txtSemesterYear.Height = 0.2083333!
        Me.txtSemesterYear.Left = 5.0!
        Me.txtSemesterYear.Name = "txtSemesterYear"
        Me.txtSemesterYear.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtSemesterYear.Tag = ""
        Me.txtSemesterYear.Text = "SemesterYear"
        Me.txtSemesterYear.Top = 0.4166667!
        Me.txtSemesterYear.Width = 0.4583333!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "WeekStart"
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 0.04166667!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "WeekStart"
        Me.txtDateRange.Top = 0.0!
        Me.txtDateRange.Width = 0.75!
        '
        'txtWeekStop
        '
        Me.txtWeekStop.DataField = "WeekStop"
        Me.txtWeekStop.Height = 0.2083333!
        Me.txtWeekStop.Left = 1.104167!
        Me.txtWeekStop.Name = "txtWeekStop"
        Me.txtWeekStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & _
    "o-char-set: 1"
        Me.txtWeekStop.Tag = ""
        Me.txtWeekStop.Text = "WeekStop"
        Me.txtWeekStop.Top = 0.0!
        Me.txtWeekStop.Width = 0.75!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.8333333!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
    " 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "To"
        Me.Label300.Top = 0.02083333!
        Me.Label300.Width = 0.2083333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox1, Me.Label10, Me.Label11})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.5833!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Name"
        Me.Label1.Top = 0.3854!
        Me.Label1.Width = 1.875!
        '
        'Label2
        '
        Me.Label2.Height = 0.1979!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.0833!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "DOB"
        Me.Label2.Top = 0.3854!
        Me.Label2.Width = 0.3646!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.7924!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Family Name"
        Me.Label3.Top = 0.3854!
        Me.Label3.Width = 1.25!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.116!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Email Address"
        Me.Label4.Top = 0.385!
        Me.Label4.Width = 1.2602!
        '
        'Label5
        '
        Me.Label5.Height = 0.1979!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.427!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Phone No. "
        Me.Label5.Top = 0.385!
        Me.Label5.Width = 0.8333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.9063!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Schedule "
        Me.Label6.Top = 0.1875!
        Me.Label6.Width = 0.7083!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 8.5625!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Start Date"
        Me.Label7.Top = 0.3854!
        Me.Label7.Width = 0.7083!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 9.2708!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Stop Date"
        Me.Label8.Top = 0.3854!
        Me.Label8.Width = 0.7083!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Classname"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" & _
    "align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ClassName"
        Me.TextBox1.Top = 0.0417!
        Me.TextBox1.Width = 4.1667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1979!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.265!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Work No. "
        Me.Label10.Top = 0.385!
        Me.Label10.Width = 1.24!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.334!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Cell No. "
        Me.Label11.Top = 0.385!
        Me.Label11.Width = 0.8333!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Shape2, Me.Label9, Me.TextBox2, Me.Line2})
        Me.ClassroomIDFooter.Height = 0.4062167!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.Height = 0.198!
        Me.Shape1.Left = 0.042!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.156!
        Me.Shape1.Width = 2.406!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Height = 0.3022!
        Me.Shape2.Left = 0.04199982!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 2.375!
        '
        'Label9
        '
        Me.Label9.Height = 0.1563!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.093!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Total Children:"
        Me.Label9.Top = 0.07300001!
        Me.Label9.Width = 1.1563!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ChildID"
        Me.TextBox2.Height = 0.1458!
        Me.TextBox2.Left = 1.249!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" & _
    " 1"
        Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox2.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=Count([ChildID])"
        Me.TextBox2.Top = 0.07300001!
        Me.TextBox2.Width = 1.0729!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 9.978001!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 9.978001!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'RosterReport_FamilyDirectory
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\mivafen\Desktop\5.25Report" & _
    "_Roster_FamilyDirectory.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRoster]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.994999!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlankLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSemesterYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text310 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ParentEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text313 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text314 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text315 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSemester As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSemesterYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWeekStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtBlankLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
