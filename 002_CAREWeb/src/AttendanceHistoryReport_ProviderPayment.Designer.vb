<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceHistoryReport_ProviderPayment
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer generated code"

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "Report Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceHistoryReport_ProviderPayment))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeIn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AttendanceDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialistNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtGrandTotals_Reg = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotals_EveWknd = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotals_EveWkndPercent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.WeekHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtEveningWeekendTotals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtWeeklyEveWkndPercent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CalculationHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.subCalc = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialistNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotals_Reg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotals_EveWknd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotals_EveWkndPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEveningWeekendTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeeklyEveWkndPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1979167!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 1.819!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Child Name:"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 1.31!
        '
        'ChildName
        '
        Me.ChildName.CanGrow = False
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 3.129!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.0!
        Me.ChildName.Width = 2.416!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.819!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Name:"
        Me.Label1.Top = 0.327!
        Me.Label1.Width = 1.31!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ProviderName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 3.129!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderName"
        Me.TextBox1.Top = 0.3270833!
        Me.TextBox1.Width = 4.787!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.654!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Month:"
        Me.Label3.Top = 8.329749E-05!
        Me.Label3.Width = 0.642!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "MonthYear"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 6.379!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "MonthYear"
        Me.TextBox2.Top = 8.329749E-05!
        Me.TextBox2.Width = 1.579333!
        '
        'Label2
        '
        Me.Label2.Height = 0.198!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.115!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Week"
        Me.Label2.Top = 0.05000001!
        Me.Label2.Width = 0.581!
        '
        'Label19
        '
        Me.Label19.DataField = "WeekNum"
        Me.Label19.Height = 0.15625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.696!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "WeekNum"
        Me.Label19.Top = 0.05000001!
        Me.Label19.Width = 1.192!
        '
        'Label53
        '
        Me.Label53.Height = 0.2309999!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.705!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Days"
        Me.Label53.Top = 0.3!
        Me.Label53.Width = 0.477!
        '
        'Label63
        '
        Me.Label63.Height = 0.231!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 6.490001!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Total"
        Me.Label63.Top = 0.304!
        Me.Label63.Width = 0.5!
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.LightGray
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 0.3040001!
        Me.Box18.Left = 0!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box18.Tag = ""
        Me.Box18.Top = 0!
        Me.Box18.Width = 7.958333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.TimeIn, Me.AttendanceDay, Me.TextBox3, Me.Hours, Me.TextBox5, Me.TextBox6, Me.Line9, Me.Line10, Me.Line11, Me.Line15, Me.Line16, Me.Line21, Me.TextBox9, Me.Line5, Me.Shape2})
        Me.Detail.Height = 0.231!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "AbsenceType"
        Me.TextBox4.Height = 0.231!
        Me.TextBox4.Left = 1.182!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Absence Type"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 1.056!
        '
        'TimeIn
        '
        Me.TimeIn.CanGrow = False
        Me.TimeIn.DataField = "TimeStr"
        Me.TimeIn.Height = 0.231!
        Me.TimeIn.Left = 2.344!
        Me.TimeIn.Name = "TimeIn"
        Me.TimeIn.OutputFormat = resources.GetString("TimeIn.OutputFormat")
        Me.TimeIn.Style = "color: Black; font-size: 10pt; font-style: italic; font-weight: normal; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TimeIn.Tag = ""
        Me.TimeIn.Text = "TimeIn"
        Me.TimeIn.Top = 0.0!
        Me.TimeIn.Width = 2.644!
        '
        'AttendanceDay
        '
        Me.AttendanceDay.CanGrow = False
        Me.AttendanceDay.DataField = "AttendanceDay"
        Me.AttendanceDay.Height = 0.231!
        Me.AttendanceDay.Left = 0.696!
        Me.AttendanceDay.Name = "AttendanceDay"
        Me.AttendanceDay.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.AttendanceDay.Tag = ""
        Me.AttendanceDay.Text = "AttendanceDay"
        Me.AttendanceDay.Top = 0.0!
        Me.AttendanceDay.Width = 0.477!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "CalendarDate"
        Me.TextBox3.Height = 0.231!
        Me.TextBox3.Left = 0.02800012!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CalendarDate"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.6269999!
        '
        'Hours
        '
        Me.Hours.CanGrow = False
        Me.Hours.DataField = "RegTotals"
        Me.Hours.Height = 0.231!
        Me.Hours.Left = 5.021!
        Me.Hours.Name = "Hours"
        Me.Hours.OutputFormat = resources.GetString("Hours.OutputFormat")
        Me.Hours.Style = "color: Black; font-size: 10pt; font-style: italic; font-weight: normal; text-align" &
    ": center; ddo-char-set: 1"
        Me.Hours.Tag = ""
        Me.Hours.Text = "Hours"
        Me.Hours.Top = 0.0!
        Me.Hours.Width = 0.7389997!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "EveningWeekendTotals"
        Me.TextBox5.Height = 0.231!
        Me.TextBox5.Left = 5.76!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-size: 10pt; font-style: italic; font-weight: normal; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Hours"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.73!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Totals"
        Me.TextBox6.Height = 0.231!
        Me.TextBox6.Left = 6.490001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 10pt; font-style: italic; font-weight: normal; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Hours"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.5000002!
        '
        'Line9
        '
        Me.Line9.Height = 0.231!
        Me.Line9.Left = 6.990001!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 6.990001!
        Me.Line9.X2 = 6.990001!
        Me.Line9.Y1 = 0.231!
        Me.Line9.Y2 = 0.0!
        '
        'Line10
        '
        Me.Line10.Height = 0.231!
        Me.Line10.Left = 5.76!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 5.76!
        Me.Line10.X2 = 5.76!
        Me.Line10.Y1 = 0.231!
        Me.Line10.Y2 = 0.0!
        '
        'Line11
        '
        Me.Line11.Height = 0.231!
        Me.Line11.Left = 5.021!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 5.021!
        Me.Line11.X2 = 5.021!
        Me.Line11.Y1 = 0.231!
        Me.Line11.Y2 = 0.0!
        '
        'Line15
        '
        Me.Line15.Height = 0.231!
        Me.Line15.Left = 1.182!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 1.182!
        Me.Line15.X2 = 1.182!
        Me.Line15.Y1 = 0.231!
        Me.Line15.Y2 = 0.0!
        '
        'Line16
        '
        Me.Line16.Height = 0.231!
        Me.Line16.Left = 6.490001!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 6.490001!
        Me.Line16.X2 = 6.490001!
        Me.Line16.Y1 = 0.231!
        Me.Line16.Y2 = 0.0!
        '
        'Line21
        '
        Me.Line21.Height = 0.231!
        Me.Line21.Left = 2.304!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.0!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 2.304!
        Me.Line21.X2 = 2.304!
        Me.Line21.Y1 = 0.231!
        Me.Line21.Y2 = 0.0!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "EveningWeekendPercent"
        Me.TextBox9.Height = 0.231!
        Me.TextBox9.Left = 7.035001!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 10pt; font-style: italic; font-weight: normal; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Eve\Wknd %"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.881!
        '
        'Line5
        '
        Me.Line5.Height = 0.231!
        Me.Line5.Left = 0.696!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 0.696!
        Me.Line5.X2 = 0.696!
        Me.Line5.Y1 = 0.231!
        Me.Line5.Y2 = 0.0!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.231!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 7.958!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.BackColor = System.Drawing.Color.White
        Me.ChildNameHeader.CanGrow = False
        Me.ChildNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.ChildName, Me.Label1, Me.TextBox1, Me.Label3, Me.TextBox2, Me.Label10, Me.TextBox7, Me.Label11, Me.TextBox8})
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ChildNameHeader.Height = 0.5850832!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'Label10
        '
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.028!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Child ID:"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 1.007!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "ChildID"
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 1.035!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ChildID"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.6600001!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Provider ID:"
        Me.Label11.Top = 0.327!
        Me.Label11.Width = 1.035!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "ProviderID"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 1.035!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ProviderID"
        Me.TextBox8.Top = 0.327!
        Me.TextBox8.Width = 0.6600001!
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label428, Me.Label7, Me.txtFamilySpecialistNotes, Me.txtPaymentNotes})
        Me.ChildNameFooter.Height = 1.604667!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'Label428
        '
        Me.Label428.Height = 0.1666667!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 0.0!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label428.Tag = ""
        Me.Label428.Text = " Payment Notes:"
        Me.Label428.Top = 0.142!
        Me.Label428.Width = 1.587!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Family Specialist Notes:"
        Me.Label7.Top = 0.888!
        Me.Label7.Width = 2.795!
        '
        'txtFamilySpecialistNotes
        '
        Me.txtFamilySpecialistNotes.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilySpecialistNotes.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilySpecialistNotes.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilySpecialistNotes.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilySpecialistNotes.Height = 0.4580001!
        Me.txtFamilySpecialistNotes.Left = 0!
        Me.txtFamilySpecialistNotes.Name = "txtFamilySpecialistNotes"
        Me.txtFamilySpecialistNotes.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtFamilySpecialistNotes.Tag = ""
        Me.txtFamilySpecialistNotes.Text = "Family Specialist Notes"
        Me.txtFamilySpecialistNotes.Top = 1.055!
        Me.txtFamilySpecialistNotes.Width = 7.479167!
        '
        'txtPaymentNotes
        '
        Me.txtPaymentNotes.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentNotes.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentNotes.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentNotes.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentNotes.Height = 0.4580001!
        Me.txtPaymentNotes.Left = 0!
        Me.txtPaymentNotes.Name = "txtPaymentNotes"
        Me.txtPaymentNotes.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtPaymentNotes.Tag = ""
        Me.txtPaymentNotes.Text = "Payment Notes"
        Me.txtPaymentNotes.Top = 0.3090001!
        Me.txtPaymentNotes.Width = 7.479167!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.3040001!
        Me.Shape6.Left = 0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0!
        Me.Shape6.Width = 7.958333!
        '
        'Label5
        '
        Me.Label5.Height = 0.198!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.021!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Grand Total"
        Me.Label5.Top = 0.841!
        Me.Label5.Width = 1.358!
        '
        'txtGrandTotals_Reg
        '
        Me.txtGrandTotals_Reg.CanGrow = False
        Me.txtGrandTotals_Reg.DataField = "RegTotals"
        Me.txtGrandTotals_Reg.Height = 0.231!
        Me.txtGrandTotals_Reg.Left = 5.021!
        Me.txtGrandTotals_Reg.Name = "txtGrandTotals_Reg"
        Me.txtGrandTotals_Reg.OutputFormat = resources.GetString("txtGrandTotals_Reg.OutputFormat")
        Me.txtGrandTotals_Reg.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtGrandTotals_Reg.SummaryGroup = "ChildNameHeader"
        Me.txtGrandTotals_Reg.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGrandTotals_Reg.Tag = ""
        Me.txtGrandTotals_Reg.Text = "TotalHours"
        Me.txtGrandTotals_Reg.Top = 0.05000001!
        Me.txtGrandTotals_Reg.Width = 0.739!
        '
        'txtGrandTotals_EveWknd
        '
        Me.txtGrandTotals_EveWknd.CanGrow = False
        Me.txtGrandTotals_EveWknd.DataField = "EveningWeekendTotals"
        Me.txtGrandTotals_EveWknd.Height = 0.231!
        Me.txtGrandTotals_EveWknd.Left = 5.76!
        Me.txtGrandTotals_EveWknd.Name = "txtGrandTotals_EveWknd"
        Me.txtGrandTotals_EveWknd.OutputFormat = resources.GetString("txtGrandTotals_EveWknd.OutputFormat")
        Me.txtGrandTotals_EveWknd.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtGrandTotals_EveWknd.SummaryGroup = "ChildNameHeader"
        Me.txtGrandTotals_EveWknd.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGrandTotals_EveWknd.Tag = ""
        Me.txtGrandTotals_EveWknd.Text = "TotalHours"
        Me.txtGrandTotals_EveWknd.Top = 0.05!
        Me.txtGrandTotals_EveWknd.Width = 0.739!
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.CanGrow = False
        Me.txtGrandTotal.DataField = "Totals"
        Me.txtGrandTotal.Height = 0.231!
        Me.txtGrandTotal.Left = 6.499001!
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.OutputFormat = resources.GetString("txtGrandTotal.OutputFormat")
        Me.txtGrandTotal.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtGrandTotal.SummaryGroup = "ChildNameHeader"
        Me.txtGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGrandTotal.Tag = ""
        Me.txtGrandTotal.Text = "TotalHours"
        Me.txtGrandTotal.Top = 0.05000001!
        Me.txtGrandTotal.Width = 0.5000001!
        '
        'txtGrandTotals_EveWkndPercent
        '
        Me.txtGrandTotals_EveWkndPercent.CanGrow = False
        Me.txtGrandTotals_EveWkndPercent.DataField = "EveningWeekendPercent"
        Me.txtGrandTotals_EveWkndPercent.Height = 0.231!
        Me.txtGrandTotals_EveWkndPercent.Left = 7.035001!
        Me.txtGrandTotals_EveWkndPercent.Name = "txtGrandTotals_EveWkndPercent"
        Me.txtGrandTotals_EveWkndPercent.OutputFormat = resources.GetString("txtGrandTotals_EveWkndPercent.OutputFormat")
        Me.txtGrandTotals_EveWkndPercent.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: bold; text-align" &
    ": center; ddo-char-set: 1"
        Me.txtGrandTotals_EveWkndPercent.Tag = ""
        Me.txtGrandTotals_EveWkndPercent.Text = "Eve\Wknd %"
        Me.txtGrandTotals_EveWkndPercent.Top = 0.017!
        Me.txtGrandTotals_EveWkndPercent.Width = 0.881!
        '
        'Line23
        '
        Me.Line23.Height = 0.304!
        Me.Line23.Left = 6.990001!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.0!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 6.990001!
        Me.Line23.X2 = 6.990001!
        Me.Line23.Y1 = 0.304!
        Me.Line23.Y2 = 0.0!
        '
        'Line26
        '
        Me.Line26.Height = 0.3040001!
        Me.Line26.Left = 6.490001!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.0!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 6.490001!
        Me.Line26.X2 = 6.490001!
        Me.Line26.Y1 = 0.3040001!
        Me.Line26.Y2 = 0.0!
        '
        'Line27
        '
        Me.Line27.Height = 0.3040001!
        Me.Line27.Left = 5.76!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.0!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 5.76!
        Me.Line27.X2 = 5.76!
        Me.Line27.Y1 = 0.3040001!
        Me.Line27.Y2 = 0.0!
        '
        'Line28
        '
        Me.Line28.Height = 0.3040001!
        Me.Line28.Left = 5.021!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 0.0!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 5.021!
        Me.Line28.X2 = 5.021!
        Me.Line28.Y1 = 0.3040001!
        Me.Line28.Y2 = 0.0!
        '
        'TotalHours
        '
        Me.TotalHours.CanGrow = False
        Me.TotalHours.DataField = "RegTotals"
        Me.TotalHours.Height = 0.231!
        Me.TotalHours.Left = 5.021!
        Me.TotalHours.Name = "TotalHours"
        Me.TotalHours.OutputFormat = resources.GetString("TotalHours.OutputFormat")
        Me.TotalHours.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TotalHours.SummaryGroup = "WeekHeader"
        Me.TotalHours.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TotalHours.Tag = ""
        Me.TotalHours.Text = "TotalHours"
        Me.TotalHours.Top = 0.0!
        Me.TotalHours.Width = 0.7389998!
        '
        'Label8
        '
        Me.Label8.Height = 0.2309999!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.344!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Time In / Time Out"
        Me.Label8.Top = 0.304!
        Me.Label8.Width = 2.644!
        '
        'Label12
        '
        Me.Label12.Height = 0.2309999!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.021!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Regular"
        Me.Label12.Top = 0.304!
        Me.Label12.Width = 0.739!
        '
        'Label13
        '
        Me.Label13.Height = 0.2309999!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.76!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Eve/Wknd"
        Me.Label13.Top = 0.304!
        Me.Label13.Width = 0.739!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.231!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.3040001!
        Me.Shape1.Width = 7.958333!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.231!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.0!
        Me.Shape3.Width = 7.958333!
        '
        'WeekHeader
        '
        Me.WeekHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Label53, Me.Label6, Me.Label4, Me.Label63, Me.Box18, Me.Label2, Me.Label19, Me.Label8, Me.Label12, Me.Label13, Me.Line1, Me.Line2, Me.Line3, Me.Line7, Me.Line8, Me.Line20, Me.Line4, Me.Shape1})
        Me.WeekHeader.DataField = "weeknum"
        Me.WeekHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.WeekHeader.Height = 0.5420001!
        Me.WeekHeader.Name = "WeekHeader"
        '
        'Label9
        '
        Me.Label9.DataField = "A"
        Me.Label9.Height = 0.2309999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.182!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Absence Type"
        Me.Label9.Top = 0.3!
        Me.Label9.Width = 1.056!
        '
        'Label6
        '
        Me.Label6.Height = 0.2309999!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.02800012!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date"
        Me.Label6.Top = 0.3!
        Me.Label6.Width = 0.6269999!
        '
        'Label4
        '
        Me.Label4.Height = 0.2309999!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.035001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Eve/Wknd %"
        Me.Label4.Top = 0.3039999!
        Me.Label4.Width = 0.8810002!
        '
        'Line1
        '
        Me.Line1.Height = 0.2310001!
        Me.Line1.Left = 6.990001!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3039999!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 6.990001!
        Me.Line1.X2 = 6.990001!
        Me.Line1.Y1 = 0.535!
        Me.Line1.Y2 = 0.3039999!
        '
        'Line2
        '
        Me.Line2.Height = 0.2310001!
        Me.Line2.Left = 5.76!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.3039999!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 5.76!
        Me.Line2.X2 = 5.76!
        Me.Line2.Y1 = 0.535!
        Me.Line2.Y2 = 0.3039999!
        '
        'Line3
        '
        Me.Line3.Height = 0.2310001!
        Me.Line3.Left = 5.021!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.3039999!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 5.021!
        Me.Line3.X2 = 5.021!
        Me.Line3.Y1 = 0.535!
        Me.Line3.Y2 = 0.3039999!
        '
        'Line7
        '
        Me.Line7.Height = 0.2310001!
        Me.Line7.Left = 1.182!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.311!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 1.182!
        Me.Line7.X2 = 1.182!
        Me.Line7.Y1 = 0.5420001!
        Me.Line7.Y2 = 0.311!
        '
        'Line8
        '
        Me.Line8.Height = 0.2310001!
        Me.Line8.Left = 6.490001!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.3039999!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 6.490001!
        Me.Line8.X2 = 6.490001!
        Me.Line8.Y1 = 0.535!
        Me.Line8.Y2 = 0.3039999!
        '
        'Line20
        '
        Me.Line20.Height = 0.231!
        Me.Line20.Left = 2.304!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 0.304!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 2.304!
        Me.Line20.X2 = 2.304!
        Me.Line20.Y1 = 0.535!
        Me.Line20.Y2 = 0.304!
        '
        'Line4
        '
        Me.Line4.Height = 0.2310001!
        Me.Line4.Left = 0.696!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.311!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.696!
        Me.Line4.X2 = 0.696!
        Me.Line4.Y1 = 0.5420001!
        Me.Line4.Y2 = 0.311!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TotalHours, Me.txtEveningWeekendTotals, Me.txtTotalHours, Me.Label14, Me.Line17, Me.Line18, Me.Line19, Me.Line24, Me.txtWeeklyEveWkndPercent, Me.Shape3})
        Me.GroupFooter1.Height = 0.2391111!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtEveningWeekendTotals
        '
        Me.txtEveningWeekendTotals.CanGrow = False
        Me.txtEveningWeekendTotals.DataField = "EveningWeekendTotals"
        Me.txtEveningWeekendTotals.Height = 0.231!
        Me.txtEveningWeekendTotals.Left = 5.76!
        Me.txtEveningWeekendTotals.Name = "txtEveningWeekendTotals"
        Me.txtEveningWeekendTotals.OutputFormat = resources.GetString("txtEveningWeekendTotals.OutputFormat")
        Me.txtEveningWeekendTotals.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtEveningWeekendTotals.SummaryGroup = "WeekHeader"
        Me.txtEveningWeekendTotals.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtEveningWeekendTotals.Tag = ""
        Me.txtEveningWeekendTotals.Text = "TotalHours"
        Me.txtEveningWeekendTotals.Top = 0.0!
        Me.txtEveningWeekendTotals.Width = 0.739!
        '
        'txtTotalHours
        '
        Me.txtTotalHours.CanGrow = False
        Me.txtTotalHours.DataField = "Totals"
        Me.txtTotalHours.Height = 0.231!
        Me.txtTotalHours.Left = 6.490001!
        Me.txtTotalHours.Name = "txtTotalHours"
        Me.txtTotalHours.OutputFormat = resources.GetString("txtTotalHours.OutputFormat")
        Me.txtTotalHours.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtTotalHours.SummaryGroup = "WeekHeader"
        Me.txtTotalHours.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalHours.Tag = ""
        Me.txtTotalHours.Text = "TotalHours"
        Me.txtTotalHours.Top = 0.0!
        Me.txtTotalHours.Width = 0.5000002!
        '
        'Label14
        '
        Me.Label14.Height = 0.1979999!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.115!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Weekly Total"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 1.156!
        '
        'Line17
        '
        Me.Line17.Height = 0.231!
        Me.Line17.Left = 6.990001!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.0!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 6.990001!
        Me.Line17.X2 = 6.990001!
        Me.Line17.Y1 = 0.231!
        Me.Line17.Y2 = 0.0!
        '
        'Line18
        '
        Me.Line18.Height = 0.231!
        Me.Line18.Left = 5.76!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 5.76!
        Me.Line18.X2 = 5.76!
        Me.Line18.Y1 = 0.231!
        Me.Line18.Y2 = 0.0!
        '
        'Line19
        '
        Me.Line19.Height = 0.231!
        Me.Line19.Left = 5.021!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.0!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 5.021!
        Me.Line19.X2 = 5.021!
        Me.Line19.Y1 = 0.231!
        Me.Line19.Y2 = 0.0!
        '
        'Line24
        '
        Me.Line24.Height = 0.231!
        Me.Line24.Left = 6.490001!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.0!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 6.490001!
        Me.Line24.X2 = 6.490001!
        Me.Line24.Y1 = 0.231!
        Me.Line24.Y2 = 0.0!
        '
        'txtWeeklyEveWkndPercent
        '
        Me.txtWeeklyEveWkndPercent.CanGrow = False
        Me.txtWeeklyEveWkndPercent.DataField = "EveningWeekendPercent"
        Me.txtWeeklyEveWkndPercent.Height = 0.231!
        Me.txtWeeklyEveWkndPercent.Left = 7.035001!
        Me.txtWeeklyEveWkndPercent.Name = "txtWeeklyEveWkndPercent"
        Me.txtWeeklyEveWkndPercent.OutputFormat = resources.GetString("txtWeeklyEveWkndPercent.OutputFormat")
        Me.txtWeeklyEveWkndPercent.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: bold; text-align" &
    ": center; ddo-char-set: 1"
        Me.txtWeeklyEveWkndPercent.Tag = ""
        Me.txtWeeklyEveWkndPercent.Text = "Eve\Wknd %"
        Me.txtWeeklyEveWkndPercent.Top = 0.0!
        Me.txtWeeklyEveWkndPercent.Width = 0.881!
        '
        'CalculationHeader
        '
        Me.CalculationHeader.Height = 0.0!
        Me.CalculationHeader.Name = "CalculationHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.Label22, Me.Label20, Me.Shape5, Me.Label15, Me.Label16, Me.Label18, Me.Shape4, Me.Label21, Me.Label23, Me.Label24, Me.Label25, Me.Line6, Me.Line12, Me.Line13, Me.Line14, Me.Line22, Me.Line29, Me.Line30, Me.Line31, Me.subCalc, Me.Shape6, Me.Label5, Me.txtGrandTotals_Reg, Me.txtGrandTotals_EveWknd, Me.txtGrandTotal, Me.txtGrandTotals_EveWkndPercent, Me.Line23, Me.Line26, Me.Line27, Me.Line28, Me.TextBox10})
        Me.GroupFooter2.Height = 1.707667!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label22
        '
        Me.Label22.Height = 0.2309999!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.021!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Care Time"
        Me.Label22.Top = 1.102!
        Me.Label22.Width = 0.872333!
        '
        'Label20
        '
        Me.Label20.Height = 0.231!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.229001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Total"
        Me.Label20.Top = 1.102!
        Me.Label20.Width = 0.6869998!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.231!
        Me.Shape5.Left = 0.01666665!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 1.095!
        Me.Shape5.Width = 7.958333!
        '
        'Label17
        '
        Me.Label17.Height = 0.2309999!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.04466677!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Start Date"
        Me.Label17.Top = 1.091!
        Me.Label17.Width = 0.9343333!
        '
        'Label15
        '
        Me.Label15.Height = 0.2309999!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.969!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Payee"
        Me.Label15.Top = 1.091!
        Me.Label15.Width = 0.8170002!
        '
        'Label16
        '
        Me.Label16.Height = 0.2309999!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.035!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Stop Date"
        Me.Label16.Top = 1.102!
        Me.Label16.Width = 0.934!
        '
        'Label18
        '
        Me.Label18.Height = 0.2309999!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.107!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Rate Type"
        Me.Label18.Top = 1.102!
        Me.Label18.Width = 0.881!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.3040001!
        Me.Shape4.Left = 0.01666665!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.791!
        Me.Shape4.Width = 7.958333!
        '
        'Label21
        '
        Me.Label21.Height = 0.198!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.1316667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Calculation"
        Me.Label21.Top = 0.841!
        Me.Label21.Width = 2.229333!
        '
        'Label23
        '
        Me.Label23.Height = 0.2309999!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.786!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Payment Type"
        Me.Label23.Top = 1.102!
        Me.Label23.Width = 1.219333!
        '
        'Label24
        '
        Me.Label24.Height = 0.2309999!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.893!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Rate"
        Me.Label24.Top = 1.102!
        Me.Label24.Width = 0.739!
        '
        'Label25
        '
        Me.Label25.Height = 0.2309999!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.632!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Units"
        Me.Label25.Top = 1.102!
        Me.Label25.Width = 0.5970001!
        '
        'Line6
        '
        Me.Line6.Height = 0.2309999!
        Me.Line6.Left = 7.229001!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.102!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 7.229001!
        Me.Line6.X2 = 7.229001!
        Me.Line6.Y1 = 1.333!
        Me.Line6.Y2 = 1.102!
        '
        'Line12
        '
        Me.Line12.Height = 0.2310001!
        Me.Line12.Left = 5.893!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.091!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 5.893!
        Me.Line12.X2 = 5.893!
        Me.Line12.Y1 = 1.322!
        Me.Line12.Y2 = 1.091!
        '
        'Line13
        '
        Me.Line13.Height = 0.2309999!
        Me.Line13.Left = 5.037667!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.095!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 5.037667!
        Me.Line13.X2 = 5.037667!
        Me.Line13.Y1 = 1.326!
        Me.Line13.Y2 = 1.095!
        '
        'Line14
        '
        Me.Line14.Height = 0.2309999!
        Me.Line14.Left = 1.969!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.102!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 1.969!
        Me.Line14.X2 = 1.969!
        Me.Line14.Y1 = 1.333!
        Me.Line14.Y2 = 1.102!
        '
        'Line22
        '
        Me.Line22.Height = 0.2310001!
        Me.Line22.Left = 6.632!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 1.091!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 6.632!
        Me.Line22.X2 = 6.632!
        Me.Line22.Y1 = 1.322!
        Me.Line22.Y2 = 1.091!
        '
        'Line29
        '
        Me.Line29.Height = 0.2310001!
        Me.Line29.Left = 4.107!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 1.091!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 4.107!
        Me.Line29.X2 = 4.107!
        Me.Line29.Y1 = 1.322!
        Me.Line29.Y2 = 1.091!
        '
        'Line30
        '
        Me.Line30.Height = 0.2310001!
        Me.Line30.Left = 0.979!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 1.091!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 0.979!
        Me.Line30.X2 = 0.979!
        Me.Line30.Y1 = 1.322!
        Me.Line30.Y2 = 1.091!
        '
        'Line31
        '
        Me.Line31.Height = 0.2309999!
        Me.Line31.Left = 2.786!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 1.102!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 2.786!
        Me.Line31.X2 = 2.786!
        Me.Line31.Y1 = 1.333!
        Me.Line31.Y2 = 1.102!
        '
        'subCalc
        '
        Me.subCalc.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subCalc.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subCalc.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subCalc.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subCalc.CloseBorder = False
        Me.subCalc.Height = 0.333!
        Me.subCalc.Left = 0.017!
        Me.subCalc.Name = "subCalc"
        Me.subCalc.Report = Nothing
        Me.subCalc.ReportName = "rptAttendance_Calc"
        Me.subCalc.Top = 1.333!
        Me.subCalc.Width = 7.958!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox10.DataField = "CalcGrandTotal"
        Me.TextBox10.Height = 0.198!
        Me.TextBox10.Left = 5.893!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "CalcGrandTotal"
        Me.TextBox10.Top = 0.841!
        Me.TextBox10.Width = 1.883!
        '
        'AttendanceHistoryReport_ProviderPayment
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAttendanceHistory]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.975334!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.CalculationHeader)
        Me.Sections.Add(Me.WeekHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotals_Reg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotals_EveWknd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotals_EveWkndPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEveningWeekendTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeeklyEveWkndPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents TimeIn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents AttendanceDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents WeekHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtEveningWeekendTotals As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPaymentNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label428 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilySpecialistNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWeeklyEveWkndPercent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtGrandTotals_Reg As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotals_EveWknd As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotals_EveWkndPercent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CalculationHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents subCalc As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region

#End Region

End Class
