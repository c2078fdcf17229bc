<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceHistoryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceHistoryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TimeIn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TimeOut = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkBreakfast = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkLunch = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkSnack = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Dinner = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AttendanceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AttendanceDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AbsenceTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CareTimeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AttendanceDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBreakfast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLunch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSnack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttendanceDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsenceTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTimeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.txtEffectiveDate, Me.Label0, Me.ChildID, Me.ChildName, Me.Label2, Me.ProviderID, Me.ProviderName, Me.Label19, Me.Label21, Me.ProviderType, Me.Line49, Me.Label52, Me.Label53, Me.Label54, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Box18})
        Me.PageHeader.Height = 1.458333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label231
        '
        Me.Label231.Height = 0.2291667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.0!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "ATTENDANCE HISTORY REPORT"
        Me.Label231.Top = 0.0!
        Me.Label231.Width = 8.0!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.CanGrow = False
        Me.txtEffectiveDate.DataField = "DateRange"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 0.0!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "DateRange"
        Me.txtEffectiveDate.Top = 0.3333333!
        Me.txtEffectiveDate.Width = 8.0!
        '
        'Label0
        '
        Me.Label0.Height = 0.1979167!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Child ID:"
        Me.Label0.Top = 0.5729167!
        Me.Label0.Width = 0.6354167!
        '
        'ChildID
        '
        Me.ChildID.CanGrow = False
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 0.625!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; " &
    "ddo-char-set: 1"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.5729167!
        Me.ChildID.Width = 0.875!
        '
        'ChildName
        '
        Me.ChildName.CanGrow = False
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 1.6875!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.5729167!
        Me.ChildName.Width = 2.020833!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04166667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider ID"
        Me.Label2.Top = 0.7916667!
        Me.Label2.Width = 0.7395833!
        '
        'ProviderID
        '
        Me.ProviderID.CanGrow = False
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.1666667!
        Me.ProviderID.Left = 0.04166667!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 1.0!
        Me.ProviderID.Width = 0.75!
        '
        'ProviderName
        '
        Me.ProviderName.CanGrow = False
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.1666667!
        Me.ProviderName.Left = 0.9166667!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 1.0!
        Me.ProviderName.Width = 4.165972!
        '
        'Label19
        '
        Me.Label19.Height = 0.15625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.9166667!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Provider Name"
        Me.Label19.Top = 0.7916667!
        Me.Label19.Width = 4.166667!
        '
        'Label21
        '
        Me.Label21.Height = 0.15625!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.208333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Provider Type"
        Me.Label21.Top = 0.7916667!
        Me.Label21.Width = 2.697917!
        '
        'ProviderType
        '
        Me.ProviderType.CanGrow = False
        Me.ProviderType.DataField = "ProviderType"
        Me.ProviderType.Height = 0.1666667!
        Me.ProviderType.Left = 5.208333!
        Me.ProviderType.Name = "ProviderType"
        Me.ProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ProviderType.Tag = ""
        Me.ProviderType.Text = "ProviderType"
        Me.ProviderType.Top = 1.0!
        Me.ProviderType.Width = 2.697222!
        '
        'Line49
        '
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 0.0!
        Me.Line49.LineWeight = 0.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 1.0!
        Me.Line49.Width = 7.958333!
        Me.Line49.X1 = 0.0!
        Me.Line49.X2 = 7.958333!
        Me.Line49.Y1 = 1.0!
        Me.Line49.Y2 = 1.0!
        '
        'Label52
        '
        Me.Label52.Height = 0.15625!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.125!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Date"
        Me.Label52.Top = 1.239583!
        Me.Label52.Width = 0.6666667!
        '
        'Label53
        '
        Me.Label53.Height = 0.15625!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.84375!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Day"
        Me.Label53.Top = 1.239583!
        Me.Label53.Width = 0.4270833!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.322917!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Absence Type"
        Me.Label54.Top = 1.239583!
        Me.Label54.Width = 0.8958333!
        '
        'Label58
        '
        Me.Label58.Height = 0.15625!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 5.885417!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Breakfast"
        Me.Label58.Top = 1.239583!
        Me.Label58.Width = 0.625!
        '
        'Label59
        '
        Me.Label59.Height = 0.15625!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 6.5625!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Lunch"
        Me.Label59.Top = 1.239583!
        Me.Label59.Width = 0.4166667!
        '
        'Label60
        '
        Me.Label60.Height = 0.15625!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 7.03125!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Snack"
        Me.Label60.Top = 1.239583!
        Me.Label60.Width = 0.4166667!
        '
        'Label61
        '
        Me.Label61.Height = 0.15625!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 7.489583!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label61.Tag = ""
        Me.Label61.Text = "Dinner"
        Me.Label61.Top = 1.239583!
        Me.Label61.Width = 0.4166667!
        '
        'Label62
        '
        Me.Label62.Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.833333!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Attendance Type"
        Me.Label62.Top = 1.239583!
        Me.Label62.Width = 0.9791667!
        '
        'Label63
        '
        Me.Label63.Height = 0.1770833!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 2.5!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Hours"
        Me.Label63.Top = 1.25!
        Me.Label63.Width = 0.5!
        '
        'Label64
        '
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.104167!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Program"
        Me.Label64.Top = 1.239583!
        Me.Label64.Width = 0.5416667!
        '
        'Label65
        '
        Me.Label65.Height = 0.1666667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 3.677083!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Classroom"
        Me.Label65.Top = 1.239583!
        Me.Label65.Width = 0.90625!
        '
        'Box18
        '
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 0.40625!
        Me.Box18.Left = 0.0!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box18.Tag = ""
        Me.Box18.Top = 0.78125!
        Me.Box18.Width = 7.958333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TimeIn, Me.TimeOut, Me.Hours, Me.ProgramCode, Me.ClassName})
        Me.Detail.Height = 0.1667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TimeIn
        '
        Me.TimeIn.CanGrow = False
        Me.TimeIn.DataField = "TimeIn"
        Me.TimeIn.Height = 0.1666667!
        Me.TimeIn.Left = 1.385417!
        Me.TimeIn.Name = "TimeIn"
        Me.TimeIn.OutputFormat = resources.GetString("TimeIn.OutputFormat")
        Me.TimeIn.Style = "background-color: White; color: Black; font-size: 7pt; font-style: italic; font-w" &
    "eight: normal; text-align: left; ddo-char-set: 1"
        Me.TimeIn.Tag = ""
        Me.TimeIn.Text = "TimeIn"
        Me.TimeIn.Top = 0.0!
        Me.TimeIn.Width = 0.5729167!
        '
        'TimeOut
        '
        Me.TimeOut.CanGrow = False
        Me.TimeOut.DataField = "TimeOut"
        Me.TimeOut.Height = 0.1666667!
        Me.TimeOut.Left = 2.010417!
        Me.TimeOut.Name = "TimeOut"
        Me.TimeOut.OutputFormat = resources.GetString("TimeOut.OutputFormat")
        Me.TimeOut.Style = "background-color: White; color: Black; font-size: 7pt; font-style: italic; font-w" &
    "eight: normal; text-align: left; ddo-char-set: 1"
        Me.TimeOut.Tag = ""
        Me.TimeOut.Text = "TimeOut"
        Me.TimeOut.Top = 0.0!
        Me.TimeOut.Width = 0.5208333!
        '
        'Hours
        '
        Me.Hours.CanGrow = False
        Me.Hours.DataField = "Hours"
        Me.Hours.Height = 0.1666667!
        Me.Hours.Left = 2.541667!
        Me.Hours.Name = "Hours"
        Me.Hours.OutputFormat = resources.GetString("Hours.OutputFormat")
        Me.Hours.Style = "background-color: White; color: Black; font-size: 7pt; font-style: italic; font-w" &
    "eight: normal; text-align: center; ddo-char-set: 1"
        Me.Hours.Tag = ""
        Me.Hours.Text = "Hours"
        Me.Hours.Top = 0.0!
        Me.Hours.Width = 0.4583333!
        '
        'ProgramCode
        '
        Me.ProgramCode.CanGrow = False
        Me.ProgramCode.DataField = "ProgramCode"
        Me.ProgramCode.Height = 0.1666667!
        Me.ProgramCode.Left = 3.125!
        Me.ProgramCode.Name = "ProgramCode"
        Me.ProgramCode.Style = "background-color: White; color: Black; font-size: 7pt; font-style: italic; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.ProgramCode.Tag = ""
        Me.ProgramCode.Text = "ProgramCode"
        Me.ProgramCode.Top = 0.0!
        Me.ProgramCode.Width = 0.4895833!
        '
        'ClassName
        '
        Me.ClassName.CanGrow = False
        Me.ClassName.DataField = "ClassName"
        Me.ClassName.Height = 0.1666667!
        Me.ClassName.Left = 3.729167!
        Me.ClassName.Name = "ClassName"
        Me.ClassName.Style = "background-color: White; color: Black; font-size: 7pt; font-style: italic; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.ClassName.Tag = ""
        Me.ClassName.Text = "ClassName"
        Me.ClassName.Top = 0.0!
        Me.ClassName.Width = 1.114583!
        '
        'chkBreakfast
        '
        Me.chkBreakfast.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBreakfast.DataField = "Breakfast"
        Me.chkBreakfast.Height = 0.1667!
        Me.chkBreakfast.Left = 5.885!
        Me.chkBreakfast.Name = "chkBreakfast"
        Me.chkBreakfast.Style = ""
        Me.chkBreakfast.Text = ""
        Me.chkBreakfast.Top = 0.083!
        Me.chkBreakfast.Width = 0.625!
        '
        'chkLunch
        '
        Me.chkLunch.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLunch.DataField = "Lunch"
        Me.chkLunch.Height = 0.1667!
        Me.chkLunch.Left = 6.562!
        Me.chkLunch.Name = "chkLunch"
        Me.chkLunch.Style = ""
        Me.chkLunch.Text = ""
        Me.chkLunch.Top = 0.083!
        Me.chkLunch.Width = 0.4170003!
        '
        'chkSnack
        '
        Me.chkSnack.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSnack.DataField = "Snack"
        Me.chkSnack.Height = 0.1667!
        Me.chkSnack.Left = 7.031!
        Me.chkSnack.Name = "chkSnack"
        Me.chkSnack.Style = ""
        Me.chkSnack.Text = ""
        Me.chkSnack.Top = 0.083!
        Me.chkSnack.Width = 0.4170003!
        '
        'Dinner
        '
        Me.Dinner.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Dinner.DataField = "Dinner"
        Me.Dinner.Height = 0.1667!
        Me.Dinner.Left = 7.49!
        Me.Dinner.Name = "Dinner"
        Me.Dinner.Style = ""
        Me.Dinner.Text = ""
        Me.Dinner.Top = 0.083!
        Me.Dinner.Width = 0.4159999!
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
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'AttendanceDateHeader
        '
        Me.AttendanceDateHeader.BackColor = System.Drawing.Color.White
        Me.AttendanceDateHeader.CanGrow = False
        Me.AttendanceDateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AttendanceDate, Me.AttendanceDay, Me.AbsenceTypeID, Me.CareTimeID, Me.TotalHours, Me.chkBreakfast, Me.chkLunch, Me.chkSnack, Me.Dinner})
        Me.AttendanceDateHeader.DataField = "AttendanceDate"
        Me.AttendanceDateHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.AttendanceDateHeader.Height = 0.28125!
        Me.AttendanceDateHeader.Name = "AttendanceDateHeader"
        '
        'AttendanceDate
        '
        Me.AttendanceDate.CanGrow = False
        Me.AttendanceDate.DataField = "AttendanceDate"
        Me.AttendanceDate.Height = 0.1666667!
        Me.AttendanceDate.Left = 0.125!
        Me.AttendanceDate.Name = "AttendanceDate"
        Me.AttendanceDate.OutputFormat = resources.GetString("AttendanceDate.OutputFormat")
        Me.AttendanceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AttendanceDate.Tag = ""
        Me.AttendanceDate.Text = "AttendanceDate"
        Me.AttendanceDate.Top = 0.08333334!
        Me.AttendanceDate.Width = 0.6666667!
        '
        'AttendanceDay
        '
        Me.AttendanceDay.CanGrow = False
        Me.AttendanceDay.DataField = "AttendanceDay"
        Me.AttendanceDay.Height = 0.1666667!
        Me.AttendanceDay.Left = 0.8541667!
        Me.AttendanceDay.Name = "AttendanceDay"
        Me.AttendanceDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AttendanceDay.Tag = ""
        Me.AttendanceDay.Text = "AttendanceDay"
        Me.AttendanceDay.Top = 0.08333334!
        Me.AttendanceDay.Width = 0.4166667!
        '
        'AbsenceTypeID
        '
        Me.AbsenceTypeID.CanGrow = False
        Me.AbsenceTypeID.DataField = "AbsenceTypeID"
        Me.AbsenceTypeID.Height = 0.1770833!
        Me.AbsenceTypeID.Left = 1.3125!
        Me.AbsenceTypeID.Name = "AbsenceTypeID"
        Me.AbsenceTypeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AbsenceTypeID.Tag = ""
        Me.AbsenceTypeID.Text = "AbsenceTypeID"
        Me.AbsenceTypeID.Top = 0.08333334!
        Me.AbsenceTypeID.Width = 1.21875!
        '
        'CareTimeID
        '
        Me.CareTimeID.CanGrow = False
        Me.CareTimeID.DataField = "CareTimeID"
        Me.CareTimeID.Height = 0.1666667!
        Me.CareTimeID.Left = 4.900694!
        Me.CareTimeID.Name = "CareTimeID"
        Me.CareTimeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.CareTimeID.Tag = ""
        Me.CareTimeID.Text = "CareTimeID"
        Me.CareTimeID.Top = 0.08333334!
        Me.CareTimeID.Width = 0.9166667!
        '
        'TotalHours
        '
        Me.TotalHours.CanGrow = False
        Me.TotalHours.DataField = "TotalHours"
        Me.TotalHours.Height = 0.1666667!
        Me.TotalHours.Left = 2.541667!
        Me.TotalHours.Name = "TotalHours"
        Me.TotalHours.OutputFormat = resources.GetString("TotalHours.OutputFormat")
        Me.TotalHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.TotalHours.Tag = ""
        Me.TotalHours.Text = "TotalHours"
        Me.TotalHours.Top = 0.09375!
        Me.TotalHours.Width = 0.5!
        '
        'AttendanceDateFooter
        '
        Me.AttendanceDateFooter.Height = 0.0!
        Me.AttendanceDateFooter.Name = "AttendanceDateFooter"
        '
        'AttendanceHistoryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAttendanceHistory]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.AttendanceDateHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceDateFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBreakfast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLunch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSnack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttendanceDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsenceTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTimeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TimeIn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TimeOut As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ClassName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents ProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AttendanceDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents AttendanceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AttendanceDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AbsenceTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTimeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AttendanceDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents chkBreakfast As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkLunch As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSnack As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Dinner As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
