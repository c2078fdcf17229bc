<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MELRATIA9600Report_EmploymentSchoolHours2
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MELRATIA9600Report_EmploymentSchoolHours2))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTo1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSunday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSunday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSaturday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSaturday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFriday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblThursday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblWednesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMonday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boxDates = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDays = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.boxDates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTo1, Me.lblSunday, Me.txtSunday, Me.txtSaturday, Me.lblSaturday, Me.txtFriday, Me.lblFriday, Me.txtThursday, Me.lblThursday, Me.txtWednesday, Me.lblWednesday, Me.lblTuesday, Me.txtTuesday, Me.txtMonday, Me.lblMonday, Me.txtStartDate, Me.txtStopDate, Me.Label77, Me.Label22, Me.boxDates, Me.lblDays})
        Me.Detail1.Height = 0.317!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtTo1
        '
        Me.txtTo1.Height = 0.125!
        Me.txtTo1.Left = 1.541667!
        Me.txtTo1.Name = "txtTo1"
        Me.txtTo1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtTo1.Tag = ""
        Me.txtTo1.Text = Nothing
        Me.txtTo1.Top = 0.04166667!
        Me.txtTo1.Width = 0.625!
        '
        'lblSunday
        '
        Me.lblSunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Height = 0.1666667!
        Me.lblSunday.HyperLink = Nothing
        Me.lblSunday.Left = 7.166667!
        Me.lblSunday.Name = "lblSunday"
        Me.lblSunday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblSunday.Tag = ""
        Me.lblSunday.Text = "Sun"
        Me.lblSunday.Top = 0!
        Me.lblSunday.Width = 0.8333333!
        '
        'txtSunday
        '
        Me.txtSunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.DataField = "Sunday"
        Me.txtSunday.Height = 0.125!
        Me.txtSunday.Left = 7.166667!
        Me.txtSunday.Name = "txtSunday"
        Me.txtSunday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtSunday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSunday.Tag = "source=Sunday"
        Me.txtSunday.Text = "Sunday"
        Me.txtSunday.Top = 0.1666667!
        Me.txtSunday.Width = 0.8333333!
        '
        'txtSaturday
        '
        Me.txtSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.DataField = "Saturday"
        Me.txtSaturday.Height = 0.125!
        Me.txtSaturday.Left = 6.333333!
        Me.txtSaturday.Name = "txtSaturday"
        Me.txtSaturday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtSaturday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSaturday.Tag = "source=Saturday"
        Me.txtSaturday.Text = "Saturday"
        Me.txtSaturday.Top = 0.1666667!
        Me.txtSaturday.Width = 0.8333333!
        '
        'lblSaturday
        '
        Me.lblSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Height = 0.1666667!
        Me.lblSaturday.HyperLink = Nothing
        Me.lblSaturday.Left = 6.333333!
        Me.lblSaturday.Name = "lblSaturday"
        Me.lblSaturday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblSaturday.Tag = ""
        Me.lblSaturday.Text = "Sat"
        Me.lblSaturday.Top = 0!
        Me.lblSaturday.Width = 0.8333333!
        '
        'txtFriday
        '
        Me.txtFriday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.DataField = "Friday"
        Me.txtFriday.Height = 0.125!
        Me.txtFriday.Left = 5.5!
        Me.txtFriday.Name = "txtFriday"
        Me.txtFriday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtFriday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtFriday.Tag = "source=Friday"
        Me.txtFriday.Text = "Friday"
        Me.txtFriday.Top = 0.1666667!
        Me.txtFriday.Width = 0.8333333!
        '
        'lblFriday
        '
        Me.lblFriday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Height = 0.1666667!
        Me.lblFriday.HyperLink = Nothing
        Me.lblFriday.Left = 5.5!
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblFriday.Tag = ""
        Me.lblFriday.Text = "Fri"
        Me.lblFriday.Top = 0!
        Me.lblFriday.Width = 0.8333333!
        '
        'txtThursday
        '
        Me.txtThursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.DataField = "Thursday"
        Me.txtThursday.Height = 0.125!
        Me.txtThursday.Left = 4.666667!
        Me.txtThursday.Name = "txtThursday"
        Me.txtThursday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtThursday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtThursday.Tag = "source=Thursday"
        Me.txtThursday.Text = "Thursday"
        Me.txtThursday.Top = 0.1666667!
        Me.txtThursday.Width = 0.8333333!
        '
        'lblThursday
        '
        Me.lblThursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Height = 0.1666667!
        Me.lblThursday.HyperLink = Nothing
        Me.lblThursday.Left = 4.666667!
        Me.lblThursday.Name = "lblThursday"
        Me.lblThursday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblThursday.Tag = ""
        Me.lblThursday.Text = "Thurs"
        Me.lblThursday.Top = 0!
        Me.lblThursday.Width = 0.8333333!
        '
        'txtWednesday
        '
        Me.txtWednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.DataField = "Wednesday"
        Me.txtWednesday.Height = 0.125!
        Me.txtWednesday.Left = 3.833333!
        Me.txtWednesday.Name = "txtWednesday"
        Me.txtWednesday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtWednesday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtWednesday.Tag = "source=Wednesday"
        Me.txtWednesday.Text = "Wednesday"
        Me.txtWednesday.Top = 0.1666667!
        Me.txtWednesday.Width = 0.8333333!
        '
        'lblWednesday
        '
        Me.lblWednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Height = 0.1666667!
        Me.lblWednesday.HyperLink = Nothing
        Me.lblWednesday.Left = 3.833333!
        Me.lblWednesday.Name = "lblWednesday"
        Me.lblWednesday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblWednesday.Tag = ""
        Me.lblWednesday.Text = "Wed"
        Me.lblWednesday.Top = 0!
        Me.lblWednesday.Width = 0.8333333!
        '
        'lblTuesday
        '
        Me.lblTuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Height = 0.1666667!
        Me.lblTuesday.HyperLink = Nothing
        Me.lblTuesday.Left = 3.0!
        Me.lblTuesday.Name = "lblTuesday"
        Me.lblTuesday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblTuesday.Tag = ""
        Me.lblTuesday.Text = "Tues"
        Me.lblTuesday.Top = 0!
        Me.lblTuesday.Width = 0.8333333!
        '
        'txtTuesday
        '
        Me.txtTuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.DataField = "Tuesday"
        Me.txtTuesday.Height = 0.125!
        Me.txtTuesday.Left = 3.0!
        Me.txtTuesday.Name = "txtTuesday"
        Me.txtTuesday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtTuesday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtTuesday.Tag = "source=Tuesday"
        Me.txtTuesday.Text = "Tuesday"
        Me.txtTuesday.Top = 0.1666667!
        Me.txtTuesday.Width = 0.8333333!
        '
        'txtMonday
        '
        Me.txtMonday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.DataField = "Monday"
        Me.txtMonday.Height = 0.125!
        Me.txtMonday.Left = 2.166667!
        Me.txtMonday.Name = "txtMonday"
        Me.txtMonday.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtMonday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtMonday.Tag = "source=Monday"
        Me.txtMonday.Text = "Monday"
        Me.txtMonday.Top = 0.1666667!
        Me.txtMonday.Width = 0.8333333!
        '
        'lblMonday
        '
        Me.lblMonday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Height = 0.1666667!
        Me.lblMonday.HyperLink = Nothing
        Me.lblMonday.Left = 2.166667!
        Me.lblMonday.Name = "lblMonday"
        Me.lblMonday.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblMonday.Tag = ""
        Me.lblMonday.Text = "Mon"
        Me.lblMonday.Top = 0!
        Me.lblMonday.Width = 0.8333333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.125!
        Me.txtStartDate.Left = 1.541667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtStartDate.Tag = "Source=StartDate"
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.02083333!
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.125!
        Me.txtStopDate.Left = 1.541667!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtStopDate.Tag = "Source=StopDate"
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.1458333!
        Me.txtStopDate.Width = 0.5833333!
        '
        'Label77
        '
        Me.Label77.Height = 0.125!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 1.25!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "To:"
        Me.Label77.Top = 0.1458333!
        Me.Label77.Width = 0.2916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.125!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.25!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "From:"
        Me.Label22.Top = 0.02083333!
        Me.Label22.Width = 0.2916667!
        '
        'boxDates
        '
        Me.boxDates.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.DataField = ""
        Me.boxDates.DistinctField = ""
        Me.boxDates.Height = 0.317!
        Me.boxDates.Left = 1.167!
        Me.boxDates.Name = "boxDates"
        Me.boxDates.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.boxDates.SummaryGroup = ""
        Me.boxDates.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.boxDates.Tag = ""
        Me.boxDates.Text = Nothing
        Me.boxDates.Top = 0.0!
        Me.boxDates.Width = 1.0!
        '
        'lblDays
        '
        Me.lblDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.DistinctField = ""
        Me.lblDays.Height = 0.317!
        Me.lblDays.Left = 0.0!
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblDays.SummaryGroup = ""
        Me.lblDays.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.lblDays.Tag = ""
        Me.lblDays.Text = "Days and Working/ Training Hours:"
        Me.lblDays.Top = 0.0!
        Me.lblDays.Width = 1.167!
        '
        'MELRATIA9600Report_EmploymentSchoolHours2
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\brarotia\" &
    "Desktop\CARE2003_512.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9600_EmploymentSchoolHours2]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010417!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Detail_Pr" &
    "int(Cancel As Integer, PrintCount As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    FormatEmploymentSchoolHours Me" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "End Su*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.boxDates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents lblMonday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTuesday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblWednesday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblThursday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblFriday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblSunday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblSaturday As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMonday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtThursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFriday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSaturday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSunday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTo1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents boxDates As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblDays As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
