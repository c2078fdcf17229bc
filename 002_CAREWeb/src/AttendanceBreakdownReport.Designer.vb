<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttendanceBreakdownReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDataSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtOutputType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtADA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnexcusedAbsences = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBestInterest = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTermDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEnrolledDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text365 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalProviderADA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalProviderPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalProviderEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblScheduledHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblActualHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label320 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotalProviderADA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProviderPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProviderEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotalClassroomADA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalClassroomPresent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalClassroomEnrolledDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox66 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOutputType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnexcusedAbsences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBestInterest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalProviderADA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalProviderPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalProviderEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduledHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActualHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProviderADA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProviderPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProviderEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalClassroomADA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalClassroomPresent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalClassroomEnrolledDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.txtDateRange, Me.txtDataSource})
        Me.PageHeader.Height = 0.778!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label231
        '
        Me.Label231.Height = 0.25!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Attendance Breakdown"
        Me.Label231.Top = 0!
        Me.Label231.Width = 10.5!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "DateRange"
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 0!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=[StartDate] & "" to "" & [StopDate]"
        Me.txtDateRange.Top = 0.2916667!
        Me.txtDateRange.Width = 10.47917!
        '
        'txtDataSource
        '
        Me.txtDataSource.CanGrow = False
        Me.txtDataSource.DataField = "DataSource"
        Me.txtDataSource.Height = 0.275!
        Me.txtDataSource.Left = 3.967!
        Me.txtDataSource.Name = "txtDataSource"
        Me.txtDataSource.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtDataSource.Tag = ""
        Me.txtDataSource.Text = "DataSource"
        Me.txtDataSource.Top = 0.5!
        Me.txtDataSource.Visible = False
        Me.txtDataSource.Width = 2.549!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtOutputType, Me.Text14, Me.txtADA, Me.txtExcusedAbsences, Me.txtPresent, Me.txtUnexcusedAbsences, Me.Text1532, Me.txtBestInterest, Me.txtEnrolledDays, Me.txtTermDate, Me.txtEnrolledDate})
        Me.Detail.Height = 0.271!
        Me.Detail.Name = "Detail"
        '
        'txtOutputType
        '
        Me.txtOutputType.DataField = "OutputType"
        Me.txtOutputType.Height = 0.1666667!
        Me.txtOutputType.Left = 10.375!
        Me.txtOutputType.Name = "txtOutputType"
        Me.txtOutputType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtOutputType.Tag = "Hide"
        Me.txtOutputType.Text = "OutputType"
        Me.txtOutputType.Top = 0!
        Me.txtOutputType.Visible = False
        Me.txtOutputType.Width = 0.03125!
        '
        'Text14
        '
        Me.Text14.DataField = "OperationalDays"
        Me.Text14.Height = 0.1666667!
        Me.Text14.Left = 10.41667!
        Me.Text14.Name = "Text14"
        Me.Text14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text14.Tag = "Hide"
        Me.Text14.Text = "OperationalDays"
        Me.Text14.Top = 0!
        Me.Text14.Visible = False
        Me.Text14.Width = 0.04166668!
        '
        'txtADA
        '
        Me.txtADA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtADA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtADA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtADA.Height = 0.271!
        Me.txtADA.Left = 7.611001!
        Me.txtADA.Name = "txtADA"
        Me.txtADA.OutputFormat = "#,##0"
        Me.txtADA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtADA.Tag = ""
        Me.txtADA.Text = "ADA"
        Me.txtADA.Top = 0!
        Me.txtADA.Width = 0.702!
        '
        'txtExcusedAbsences
        '
        Me.txtExcusedAbsences.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExcusedAbsences.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExcusedAbsences.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExcusedAbsences.DataField = "ExcusedAbsences"
        Me.txtExcusedAbsences.Height = 0.271!
        Me.txtExcusedAbsences.Left = 6.909!
        Me.txtExcusedAbsences.Name = "txtExcusedAbsences"
        Me.txtExcusedAbsences.OutputFormat = "#,##0"
        Me.txtExcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtExcusedAbsences.Tag = ""
        Me.txtExcusedAbsences.Text = "Excused"
        Me.txtExcusedAbsences.Top = 0!
        Me.txtExcusedAbsences.Width = 0.7020001!
        '
        'txtPresent
        '
        Me.txtPresent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPresent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPresent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPresent.DataField = "Present"
        Me.txtPresent.Height = 0.271!
        Me.txtPresent.Left = 4.033!
        Me.txtPresent.Name = "txtPresent"
        Me.txtPresent.OutputFormat = "#,##0"
        Me.txtPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtPresent.Tag = ""
        Me.txtPresent.Text = "Present"
        Me.txtPresent.Top = 0!
        Me.txtPresent.Width = 0.7590003!
        '
        'txtUnexcusedAbsences
        '
        Me.txtUnexcusedAbsences.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtUnexcusedAbsences.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtUnexcusedAbsences.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtUnexcusedAbsences.DataField = "UnexcusedAbsences"
        Me.txtUnexcusedAbsences.Height = 0.271!
        Me.txtUnexcusedAbsences.Left = 6.207!
        Me.txtUnexcusedAbsences.Name = "txtUnexcusedAbsences"
        Me.txtUnexcusedAbsences.OutputFormat = "#,##0"
        Me.txtUnexcusedAbsences.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtUnexcusedAbsences.Tag = ""
        Me.txtUnexcusedAbsences.Text = "Unexcused"
        Me.txtUnexcusedAbsences.Top = 0!
        Me.txtUnexcusedAbsences.Width = 0.7020003!
        '
        'Text1532
        '
        Me.Text1532.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.DataField = "ChildName"
        Me.Text1532.Height = 0.271!
        Me.Text1532.Left = 0!
        Me.Text1532.Name = "Text1532"
        Me.Text1532.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text1532.Tag = ""
        Me.Text1532.Text = "ChildName"
        Me.Text1532.Top = 0!
        Me.Text1532.Width = 4.033!
        '
        'txtBestInterest
        '
        Me.txtBestInterest.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBestInterest.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBestInterest.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBestInterest.DataField = "BestInterest"
        Me.txtBestInterest.Height = 0.271!
        Me.txtBestInterest.Left = 5.505!
        Me.txtBestInterest.Name = "txtBestInterest"
        Me.txtBestInterest.OutputFormat = "#,##0"
        Me.txtBestInterest.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtBestInterest.Tag = ""
        Me.txtBestInterest.Text = "Best Interest"
        Me.txtBestInterest.Top = 0!
        Me.txtBestInterest.Width = 0.7020001!
        '
        'txtEnrolledDays
        '
        Me.txtEnrolledDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDays.DataField = "EnrolledDays"
        Me.txtEnrolledDays.Height = 0.271!
        Me.txtEnrolledDays.Left = 4.792!
        Me.txtEnrolledDays.Name = "txtEnrolledDays"
        Me.txtEnrolledDays.OutputFormat = "#,##0"
        Me.txtEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEnrolledDays.Tag = ""
        Me.txtEnrolledDays.Text = "EnrolledDays"
        Me.txtEnrolledDays.Top = 0!
        Me.txtEnrolledDays.Width = 0.7129999!
        '
        'txtTermDate
        '
        Me.txtTermDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTermDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTermDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTermDate.DataField = "TermDate"
        Me.txtTermDate.Height = 0.271!
        Me.txtTermDate.Left = 9.415001!
        Me.txtTermDate.Name = "txtTermDate"
        Me.txtTermDate.OutputFormat = "M/d/yyyy"
        Me.txtTermDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTermDate.Tag = ""
        Me.txtTermDate.Text = "Term Date"
        Me.txtTermDate.Top = 0!
        Me.txtTermDate.Width = 0.9600004!
        '
        'txtEnrolledDate
        '
        Me.txtEnrolledDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.DataField = "FirstEnrolled"
        Me.txtEnrolledDate.Height = 0.271!
        Me.txtEnrolledDate.Left = 8.313001!
        Me.txtEnrolledDate.Name = "txtEnrolledDate"
        Me.txtEnrolledDate.OutputFormat = "M/d/yyyy"
        Me.txtEnrolledDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEnrolledDate.Tag = ""
        Me.txtEnrolledDate.Text = "EnrolledDate"
        Me.txtEnrolledDate.Top = 0!
        Me.txtEnrolledDate.Width = 1.102001!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.25!
        Me.txtProviderName.Left = 0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 3.725!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15, Me.Line4})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1875!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; ddo-char-set: " &
    "1"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.5!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.604!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: rig" &
    "ht; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.8333!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.5991!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.0184208!
        Me.Label15.Width = 1.3021!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0!
        Me.Line4.Width = 10.47917!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.47917!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text365, Me.txtGrandTotalProviderADA, Me.TextBox4, Me.txtGrandTotalProviderPresent, Me.TextBox8, Me.TextBox9, Me.txtGrandTotalProviderEnrolledDays, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label16})
        Me.ReportFooter.Height = 0.6043333!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Text365
        '
        Me.Text365.Height = 0.271!
        Me.Text365.Left = 0.09900001!
        Me.Text365.Name = "Text365"
        Me.Text365.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Text365.Tag = ""
        Me.Text365.Text = "Grand Total:"
        Me.Text365.Top = 0.333!
        Me.Text365.Width = 3.925!
        '
        'txtGrandTotalProviderADA
        '
        Me.txtGrandTotalProviderADA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderADA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderADA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderADA.Height = 0.271!
        Me.txtGrandTotalProviderADA.Left = 7.668!
        Me.txtGrandTotalProviderADA.Name = "txtGrandTotalProviderADA"
        Me.txtGrandTotalProviderADA.OutputFormat = "#,##0"
        Me.txtGrandTotalProviderADA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtGrandTotalProviderADA.Tag = ""
        Me.txtGrandTotalProviderADA.Text = "ADA by Provider"
        Me.txtGrandTotalProviderADA.Top = 0.333!
        Me.txtGrandTotalProviderADA.Width = 0.702!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "ExcusedAbsences"
        Me.TextBox4.Height = 0.271!
        Me.TextBox4.Left = 6.966001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = "#,##0"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox4.SummaryGroup = "ProviderIDHeader"
        Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Excused"
        Me.TextBox4.Top = 0.333!
        Me.TextBox4.Width = 0.702!
        '
        'txtGrandTotalProviderPresent
        '
        Me.txtGrandTotalProviderPresent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderPresent.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderPresent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderPresent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderPresent.DataField = "Present"
        Me.txtGrandTotalProviderPresent.Height = 0.271!
        Me.txtGrandTotalProviderPresent.Left = 4.09!
        Me.txtGrandTotalProviderPresent.Name = "txtGrandTotalProviderPresent"
        Me.txtGrandTotalProviderPresent.OutputFormat = "#,##0"
        Me.txtGrandTotalProviderPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtGrandTotalProviderPresent.SummaryGroup = "ProviderIDHeader"
        Me.txtGrandTotalProviderPresent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtGrandTotalProviderPresent.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalProviderPresent.Tag = ""
        Me.txtGrandTotalProviderPresent.Text = "Present"
        Me.txtGrandTotalProviderPresent.Top = 0.333!
        Me.txtGrandTotalProviderPresent.Width = 0.7589999!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "UnexcusedAbsences"
        Me.TextBox8.Height = 0.271!
        Me.TextBox8.Left = 6.264!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = "#,##0"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox8.SummaryGroup = "ProviderIDHeader"
        Me.TextBox8.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Unexcused"
        Me.TextBox8.Top = 0.333!
        Me.TextBox8.Width = 0.702!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "BestInterest"
        Me.TextBox9.Height = 0.271!
        Me.TextBox9.Left = 5.562!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = "#,##0"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox9.SummaryGroup = "ProviderIDHeader"
        Me.TextBox9.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Best Interest"
        Me.TextBox9.Top = 0.333!
        Me.TextBox9.Width = 0.702!
        '
        'txtGrandTotalProviderEnrolledDays
        '
        Me.txtGrandTotalProviderEnrolledDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderEnrolledDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderEnrolledDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderEnrolledDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGrandTotalProviderEnrolledDays.DataField = "EnrolledDays"
        Me.txtGrandTotalProviderEnrolledDays.Height = 0.271!
        Me.txtGrandTotalProviderEnrolledDays.Left = 4.848999!
        Me.txtGrandTotalProviderEnrolledDays.Name = "txtGrandTotalProviderEnrolledDays"
        Me.txtGrandTotalProviderEnrolledDays.OutputFormat = "#,##0"
        Me.txtGrandTotalProviderEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtGrandTotalProviderEnrolledDays.SummaryGroup = "ProviderIDHeader"
        Me.txtGrandTotalProviderEnrolledDays.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtGrandTotalProviderEnrolledDays.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalProviderEnrolledDays.Tag = ""
        Me.txtGrandTotalProviderEnrolledDays.Text = "EnrolledDays"
        Me.txtGrandTotalProviderEnrolledDays.Top = 0.333!
        Me.txtGrandTotalProviderEnrolledDays.Width = 0.713!
        '
        'Label10
        '
        Me.Label10.Height = 0.3333333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.860001!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Enrolled "
        Me.Label10.Top = 0!
        Me.Label10.Width = 0.702!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.090001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Present"
        Me.Label11.Top = 0!
        Me.Label11.Width = 0.7589999!
        '
        'Label12
        '
        Me.Label12.Height = 0.3333333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.966001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Excused "
        Me.Label12.Top = 0!
        Me.Label12.Width = 0.702!
        '
        'Label13
        '
        Me.Label13.Height = 0.3333333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.264001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 9.5pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Unexcused "
        Me.Label13.Top = 0!
        Me.Label13.Width = 0.7020007!
        '
        'Label14
        '
        Me.Label14.Height = 0.3333333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.668001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "ADA"
        Me.Label14.Top = 0!
        Me.Label14.Width = 0.7294993!
        '
        'Label16
        '
        Me.Label16.Height = 0.3333333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.562001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Best" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interest"
        Me.Label16.Top = 0!
        Me.Label16.Width = 0.702!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'lblScheduledHours
        '
        Me.lblScheduledHours.Height = 0.3333333!
        Me.lblScheduledHours.HyperLink = Nothing
        Me.lblScheduledHours.Left = 4.803!
        Me.lblScheduledHours.Name = "lblScheduledHours"
        Me.lblScheduledHours.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.lblScheduledHours.Tag = ""
        Me.lblScheduledHours.Text = "Enrolled "
        Me.lblScheduledHours.Top = 0.45!
        Me.lblScheduledHours.Width = 0.702!
        '
        'lblActualHours
        '
        Me.lblActualHours.Height = 0.3333333!
        Me.lblActualHours.HyperLink = Nothing
        Me.lblActualHours.Left = 4.033!
        Me.lblActualHours.Name = "lblActualHours"
        Me.lblActualHours.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.lblActualHours.Tag = ""
        Me.lblActualHours.Text = "Present"
        Me.lblActualHours.Top = 0.45!
        Me.lblActualHours.Width = 0.7590003!
        '
        'Label318
        '
        Me.Label318.Height = 0.3333333!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 6.909!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Excused "
        Me.Label318.Top = 0.45!
        Me.Label318.Width = 0.7019997!
        '
        'Label319
        '
        Me.Label319.Height = 0.3333333!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 8.341001!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label319.Tag = ""
        Me.Label319.Text = "Enroll"
        Me.Label319.Top = 0.45!
        Me.Label319.Width = 1.074!
        '
        'Label320
        '
        Me.Label320.Height = 0.3333333!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 6.207!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "color: Black; font-size: 9.5pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label320.Tag = ""
        Me.Label320.Text = "Unexcused "
        Me.Label320.Top = 0.45!
        Me.Label320.Width = 0.7020005!
        '
        'Label375
        '
        Me.Label375.Height = 0.3333333!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 7.611001!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label375.Tag = ""
        Me.Label375.Text = "ADA"
        Me.Label375.Top = 0.45!
        Me.Label375.Width = 0.7294993!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalProviderADA, Me.TextBox10, Me.txtTotalProviderPresent, Me.TextBox12, Me.TextBox13, Me.txtTotalProviderEnrolledDays, Me.TextBox28, Me.TextBox46, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9})
        Me.ProviderIDFooter.Height = 0.646!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtTotalProviderADA
        '
        Me.txtTotalProviderADA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderADA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderADA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderADA.Height = 0.271!
        Me.txtTotalProviderADA.Left = 7.611!
        Me.txtTotalProviderADA.Name = "txtTotalProviderADA"
        Me.txtTotalProviderADA.OutputFormat = "#,##0"
        Me.txtTotalProviderADA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalProviderADA.Tag = ""
        Me.txtTotalProviderADA.Text = "ADA by Provider"
        Me.txtTotalProviderADA.Top = 0.375!
        Me.txtTotalProviderADA.Width = 0.702!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "ExcusedAbsences"
        Me.TextBox10.Height = 0.271!
        Me.TextBox10.Left = 6.909001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = "#,##0"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox10.SummaryGroup = "ProviderIDHeader"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Excused"
        Me.TextBox10.Top = 0.375!
        Me.TextBox10.Width = 0.702!
        '
        'txtTotalProviderPresent
        '
        Me.txtTotalProviderPresent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderPresent.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderPresent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderPresent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderPresent.DataField = "Present"
        Me.txtTotalProviderPresent.Height = 0.271!
        Me.txtTotalProviderPresent.Left = 4.033!
        Me.txtTotalProviderPresent.Name = "txtTotalProviderPresent"
        Me.txtTotalProviderPresent.OutputFormat = "#,##0"
        Me.txtTotalProviderPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalProviderPresent.SummaryGroup = "ProviderIDHeader"
        Me.txtTotalProviderPresent.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalProviderPresent.Tag = ""
        Me.txtTotalProviderPresent.Text = "Present"
        Me.txtTotalProviderPresent.Top = 0.375!
        Me.txtTotalProviderPresent.Width = 0.7589999!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "UnexcusedAbsences"
        Me.TextBox12.Height = 0.271!
        Me.TextBox12.Left = 6.207!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = "#,##0"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox12.SummaryGroup = "ProviderIDHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Unexcused"
        Me.TextBox12.Top = 0.375!
        Me.TextBox12.Width = 0.702!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "BestInterest"
        Me.TextBox13.Height = 0.271!
        Me.TextBox13.Left = 5.505!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = "#,##0"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox13.SummaryGroup = "ProviderIDHeader"
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "Best Interest"
        Me.TextBox13.Top = 0.375!
        Me.TextBox13.Width = 0.702!
        '
        'txtTotalProviderEnrolledDays
        '
        Me.txtTotalProviderEnrolledDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderEnrolledDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderEnrolledDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderEnrolledDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalProviderEnrolledDays.DataField = "EnrolledDays"
        Me.txtTotalProviderEnrolledDays.Height = 0.271!
        Me.txtTotalProviderEnrolledDays.Left = 4.791999!
        Me.txtTotalProviderEnrolledDays.Name = "txtTotalProviderEnrolledDays"
        Me.txtTotalProviderEnrolledDays.OutputFormat = "#,##0"
        Me.txtTotalProviderEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalProviderEnrolledDays.SummaryGroup = "ProviderIDHeader"
        Me.txtTotalProviderEnrolledDays.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalProviderEnrolledDays.Tag = ""
        Me.txtTotalProviderEnrolledDays.Text = "EnrolledDays"
        Me.txtTotalProviderEnrolledDays.Top = 0.375!
        Me.txtTotalProviderEnrolledDays.Width = 0.713!
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.217!
        Me.TextBox28.Left = 0.04199997!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox28.Text = "Center Totals :"
        Me.TextBox28.Top = 0.375!
        Me.TextBox28.Width = 1.225!
        '
        'TextBox46
        '
        Me.TextBox46.DataField = "ProviderName"
        Me.TextBox46.Height = 0.217!
        Me.TextBox46.Left = 1.267!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox46.Text = "ProviderName"
        Me.TextBox46.Top = 0.375!
        Me.TextBox46.Width = 2.233!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.803!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Enrolled "
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.702!
        '
        'Label5
        '
        Me.Label5.Height = 0.3333333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.033!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Present"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.7590003!
        '
        'Label6
        '
        Me.Label6.Height = 0.3333333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.909!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Excused "
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.702!
        '
        'Label7
        '
        Me.Label7.Height = 0.3333333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.207!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9.5pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Unexcused "
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.7020007!
        '
        'Label8
        '
        Me.Label8.Height = 0.3333333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.611!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "ADA"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.7294993!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.505!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Best" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interest"
        Me.Label9.Top = 0!
        Me.Label9.Width = 0.702!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ClassName"
        Me.TextBox2.Height = 0.25!
        Me.TextBox2.Left = 4.033!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ClassName"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 2.571!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.TextBox2, Me.lblScheduledHours, Me.lblActualHours, Me.Label318, Me.Label319, Me.Label320, Me.Label375, Me.Label1, Me.Label2, Me.Label3})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.7833334!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.505!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Best" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interest"
        Me.Label1.Top = 0.45!
        Me.Label1.Width = 0.702!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 9.358001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Drop"
        Me.Label2.Top = 0.45!
        Me.Label2.Width = 1.016999!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child"
        Me.Label3.Top = 0.45!
        Me.Label3.Width = 4.09!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalClassroomADA, Me.TextBox3, Me.txtTotalClassroomPresent, Me.TextBox5, Me.TextBox6, Me.txtTotalClassroomEnrolledDays, Me.TextBox66, Me.TextBox82})
        Me.ClassroomIDFooter.Height = 0.271!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtTotalClassroomADA
        '
        Me.txtTotalClassroomADA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomADA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomADA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomADA.Height = 0.271!
        Me.txtTotalClassroomADA.Left = 7.611!
        Me.txtTotalClassroomADA.Name = "txtTotalClassroomADA"
        Me.txtTotalClassroomADA.OutputFormat = "#,##0"
        Me.txtTotalClassroomADA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalClassroomADA.Tag = ""
        Me.txtTotalClassroomADA.Text = "ADA by Classroom"
        Me.txtTotalClassroomADA.Top = 0!
        Me.txtTotalClassroomADA.Width = 0.702!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "ExcusedAbsences"
        Me.TextBox3.Height = 0.271!
        Me.TextBox3.Left = 6.909001!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = "#,##0"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox3.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Excused"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.702!
        '
        'txtTotalClassroomPresent
        '
        Me.txtTotalClassroomPresent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomPresent.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomPresent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomPresent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomPresent.DataField = "Present"
        Me.txtTotalClassroomPresent.Height = 0.271!
        Me.txtTotalClassroomPresent.Left = 4.033!
        Me.txtTotalClassroomPresent.Name = "txtTotalClassroomPresent"
        Me.txtTotalClassroomPresent.OutputFormat = "#,##0"
        Me.txtTotalClassroomPresent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalClassroomPresent.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotalClassroomPresent.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalClassroomPresent.Tag = ""
        Me.txtTotalClassroomPresent.Text = "Present"
        Me.txtTotalClassroomPresent.Top = 0!
        Me.txtTotalClassroomPresent.Width = 0.7589999!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "UnexcusedAbsences"
        Me.TextBox5.Height = 0.271!
        Me.TextBox5.Left = 6.207!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = "#,##0"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox5.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Unexcused"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.702!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "BestInterest"
        Me.TextBox6.Height = 0.271!
        Me.TextBox6.Left = 5.505!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = "#,##0"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox6.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Best Interest"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.702!
        '
        'txtTotalClassroomEnrolledDays
        '
        Me.txtTotalClassroomEnrolledDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomEnrolledDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomEnrolledDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomEnrolledDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalClassroomEnrolledDays.DataField = "EnrolledDays"
        Me.txtTotalClassroomEnrolledDays.Height = 0.271!
        Me.txtTotalClassroomEnrolledDays.Left = 4.792!
        Me.txtTotalClassroomEnrolledDays.Name = "txtTotalClassroomEnrolledDays"
        Me.txtTotalClassroomEnrolledDays.OutputFormat = "#,##0"
        Me.txtTotalClassroomEnrolledDays.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotalClassroomEnrolledDays.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotalClassroomEnrolledDays.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalClassroomEnrolledDays.Tag = ""
        Me.txtTotalClassroomEnrolledDays.Text = "EnrolledDays"
        Me.txtTotalClassroomEnrolledDays.Top = 0!
        Me.txtTotalClassroomEnrolledDays.Width = 0.713!
        '
        'TextBox66
        '
        Me.TextBox66.Height = 0.271!
        Me.TextBox66.Left = 0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox66.Text = "Classroom Totals:"
        Me.TextBox66.Top = 0!
        Me.TextBox66.Width = 1.609!
        '
        'TextBox82
        '
        Me.TextBox82.DataField = "Classname"
        Me.TextBox82.Height = 0.2713!
        Me.TextBox82.Left = 1.609!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox82.Text = "Classname"
        Me.TextBox82.Top = 0!
        Me.TextBox82.Width = 1.891!
        '
        'AttendanceBreakdownReport
        '
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5003!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOutputType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnexcusedAbsences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBestInterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalProviderADA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalProviderPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalProviderEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduledHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActualHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProviderADA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProviderPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProviderEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalClassroomADA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalClassroomPresent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalClassroomEnrolledDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOutputType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblScheduledHours As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblActualHours As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label319 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label320 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBestInterest As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUnexcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtExcusedAbsences As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTermDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEnrolledDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProviderADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProviderPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProviderEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalClassroomADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalClassroomPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalClassroomEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text365 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotalProviderADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotalProviderPresent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotalProviderEnrolledDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
