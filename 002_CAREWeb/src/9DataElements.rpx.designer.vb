Option Strict Off
Option Explicit On

''' <summary>
''' Summary description for NineDataElementsReport_Default_EmploymentSchoolHours1.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_Default_EmploymentSchoolHours1
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New
		'Required to design this report using the Visual Basic Report Designer
		InitializeComponent
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the Visual Basic Report Designer
	'It can be modified using the Visual Basic Report Designer.
	'Do not modify it using the code editor.
	<Global.System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_Default_EmploymentSchoolHours1))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblSaturday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSunday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFriday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblThursday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblWednesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMonday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSunday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSaturday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.boxDates = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblSaturday, Me.lblSunday, Me.lblFriday, Me.lblThursday, Me.lblWednesday, Me.lblTuesday, Me.lblMonday, Me.txtSunday, Me.txtSaturday, Me.txtFriday, Me.txtThursday, Me.txtWednesday, Me.txtTuesday, Me.txtMonday, Me.lblDays, Me.Label77, Me.Label22, Me.txtStartDate, Me.txtStopDate, Me.boxDates})
        Me.Detail.Height = 0.2916667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'lblSaturday
        '
        Me.lblSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Height = 0.1666667!
        Me.lblSaturday.HyperLink = Nothing
        Me.lblSaturday.Left = 5.552083!
        Me.lblSaturday.Name = "lblSaturday"
        Me.lblSaturday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblSaturday.Tag = ""
        Me.lblSaturday.Text = "Sat"
        Me.lblSaturday.Top = 0.0!
        Me.lblSaturday.Width = 0.7604167!
        '
        'lblSunday
        '
        Me.lblSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Height = 0.1666667!
        Me.lblSunday.HyperLink = Nothing
        Me.lblSunday.Left = 6.3125!
        Me.lblSunday.Name = "lblSunday"
        Me.lblSunday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblSunday.Tag = ""
        Me.lblSunday.Text = "Sun"
        Me.lblSunday.Top = 0.0!
        Me.lblSunday.Width = 0.7604167!
        '
        'lblFriday
        '
        Me.lblFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Height = 0.1666667!
        Me.lblFriday.HyperLink = Nothing
        Me.lblFriday.Left = 4.791667!
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblFriday.Tag = ""
        Me.lblFriday.Text = "Fri"
        Me.lblFriday.Top = 0.0!
        Me.lblFriday.Width = 0.7604167!
        '
        'lblThursday
        '
        Me.lblThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Height = 0.1666667!
        Me.lblThursday.HyperLink = Nothing
        Me.lblThursday.Left = 4.03125!
        Me.lblThursday.Name = "lblThursday"
        Me.lblThursday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblThursday.Tag = ""
        Me.lblThursday.Text = "Thurs"
        Me.lblThursday.Top = 0.0!
        Me.lblThursday.Width = 0.7604167!
        '
        'lblWednesday
        '
        Me.lblWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Height = 0.1666667!
        Me.lblWednesday.HyperLink = Nothing
        Me.lblWednesday.Left = 3.270833!
        Me.lblWednesday.Name = "lblWednesday"
        Me.lblWednesday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblWednesday.Tag = ""
        Me.lblWednesday.Text = "Wed"
        Me.lblWednesday.Top = 0.0!
        Me.lblWednesday.Width = 0.7604167!
        '
        'lblTuesday
        '
        Me.lblTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Height = 0.1666667!
        Me.lblTuesday.HyperLink = Nothing
        Me.lblTuesday.Left = 2.510417!
        Me.lblTuesday.Name = "lblTuesday"
        Me.lblTuesday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblTuesday.Tag = ""
        Me.lblTuesday.Text = "Tues"
        Me.lblTuesday.Top = 0.0!
        Me.lblTuesday.Width = 0.7604167!
        '
        'lblMonday
        '
        Me.lblMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Height = 0.1666667!
        Me.lblMonday.HyperLink = Nothing
        Me.lblMonday.Left = 1.75!
        Me.lblMonday.Name = "lblMonday"
        Me.lblMonday.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblMonday.Tag = ""
        Me.lblMonday.Text = "Mon"
        Me.lblMonday.Top = 0.0!
        Me.lblMonday.Width = 0.7604167!
        '
        'txtSunday
        '
        Me.txtSunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday.DataField = "Sunday"
        Me.txtSunday.Height = 0.15!
        Me.txtSunday.Left = 6.3125!
        Me.txtSunday.Name = "txtSunday"
        Me.txtSunday.OutputFormat = resources.GetString("txtSunday.OutputFormat")
        Me.txtSunday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtSunday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSunday.Tag = "source=Sunday"
        Me.txtSunday.Text = "Sunday"
        Me.txtSunday.Top = 0.1666667!
        Me.txtSunday.Width = 0.7604167!
        '
        'txtSaturday
        '
        Me.txtSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSaturday.DataField = "Saturday"
        Me.txtSaturday.Height = 0.15!
        Me.txtSaturday.Left = 5.552083!
        Me.txtSaturday.Name = "txtSaturday"
        Me.txtSaturday.OutputFormat = resources.GetString("txtSaturday.OutputFormat")
        Me.txtSaturday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtSaturday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSaturday.Tag = "source=Saturday"
        Me.txtSaturday.Text = "Saturday"
        Me.txtSaturday.Top = 0.1666667!
        Me.txtSaturday.Width = 0.7604167!
        '
        'txtFriday
        '
        Me.txtFriday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFriday.DataField = "Friday"
        Me.txtFriday.Height = 0.125!
        Me.txtFriday.Left = 4.791667!
        Me.txtFriday.Name = "txtFriday"
        Me.txtFriday.OutputFormat = resources.GetString("txtFriday.OutputFormat")
        Me.txtFriday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtFriday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtFriday.Tag = "source=Friday"
        Me.txtFriday.Text = "Friday"
        Me.txtFriday.Top = 0.1666667!
        Me.txtFriday.Width = 0.7604167!
        '
        'txtThursday
        '
        Me.txtThursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThursday.DataField = "Thursday"
        Me.txtThursday.Height = 0.125!
        Me.txtThursday.Left = 4.03125!
        Me.txtThursday.Name = "txtThursday"
        Me.txtThursday.OutputFormat = resources.GetString("txtThursday.OutputFormat")
        Me.txtThursday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtThursday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtThursday.Tag = "source=Thursday"
        Me.txtThursday.Text = "Thursday"
        Me.txtThursday.Top = 0.1666667!
        Me.txtThursday.Width = 0.7604167!
        '
        'txtWednesday
        '
        Me.txtWednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWednesday.DataField = "Wednesday"
        Me.txtWednesday.Height = 0.125!
        Me.txtWednesday.Left = 3.270833!
        Me.txtWednesday.Name = "txtWednesday"
        Me.txtWednesday.OutputFormat = resources.GetString("txtWednesday.OutputFormat")
        Me.txtWednesday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtWednesday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtWednesday.Tag = "source=Wednesday"
        Me.txtWednesday.Text = "Wednesday"
        Me.txtWednesday.Top = 0.1666667!
        Me.txtWednesday.Width = 0.7604167!
        '
        'txtTuesday
        '
        Me.txtTuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTuesday.DataField = "Tuesday"
        Me.txtTuesday.Height = 0.125!
        Me.txtTuesday.Left = 2.510417!
        Me.txtTuesday.Name = "txtTuesday"
        Me.txtTuesday.OutputFormat = resources.GetString("txtTuesday.OutputFormat")
        Me.txtTuesday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtTuesday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtTuesday.Tag = "source=Tuesday"
        Me.txtTuesday.Text = "Tuesday"
        Me.txtTuesday.Top = 0.1666667!
        Me.txtTuesday.Width = 0.7604167!
        '
        'txtMonday
        '
        Me.txtMonday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday.DataField = "Monday"
        Me.txtMonday.Height = 0.125!
        Me.txtMonday.Left = 1.75!
        Me.txtMonday.Name = "txtMonday"
        Me.txtMonday.OutputFormat = resources.GetString("txtMonday.OutputFormat")
        Me.txtMonday.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.txtMonday.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtMonday.Tag = "source=Monday"
        Me.txtMonday.Text = "Monday"
        Me.txtMonday.Top = 0.1666667!
        Me.txtMonday.Width = 0.7604167!
        '
        'lblDays
        '
        Me.lblDays.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDays.Height = 0.31!
        Me.lblDays.HyperLink = Nothing
        Me.lblDays.Left = 0.0!
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.lblDays.Tag = ""
        Me.lblDays.Text = "Working/Training Day and Hours:"
        Me.lblDays.Top = 0.0!
        Me.lblDays.Width = 0.9270833!
        '
        'Label77
        '
        Me.Label77.Height = 0.125!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.9277778!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "To:"
        Me.Label77.Top = 0.1666667!
        Me.Label77.Width = 0.2291667!
        '
        'Label22
        '
        Me.Label22.Height = 0.125!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.9270833!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "From:"
        Me.Label22.Top = 0.04166667!
        Me.Label22.Width = 0.2291667!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1041667!
        Me.txtStartDate.Left = 1.135417!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 6" &
    "pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtStartDate.Tag = "Source=StartDate"
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.04166667!
        Me.txtStartDate.Width = 0.6138889!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1041667!
        Me.txtStopDate.Left = 1.135417!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 6" &
    "pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtStopDate.Tag = "Source=StopDate"
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.1458333!
        Me.txtStopDate.Width = 0.6138889!
        '
        'boxDates
        '
        Me.boxDates.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDates.Height = 0.31!
        Me.boxDates.Left = 0.9270833!
        Me.boxDates.Name = "boxDates"
        Me.boxDates.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.boxDates.Tag = ""
        Me.boxDates.Top = 0.0!
        Me.boxDates.Width = 0.8229167!
        '
        'NineDataElementsReport_Default_EmploymentSchoolHours1
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_EmploymentSchoolHours1]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0729!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Detail_Print(Cancel As Integer, PrintCount As I" &
    "nteger)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    FormatEmploymentSchoolHours Me" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents boxDates As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents lblDays As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class
