Partial Public Class HourlyChildCountReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDbDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HourlyChildCountReport_Beanstalk))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTime24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTime4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTeacherName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMaximumEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label426 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text431 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterFlag = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text428 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label538 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotal24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CalendarDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CalendarDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DayDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DayDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtTime24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeacherName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal22, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTime24, Me.txtTime23, Me.txtTime22, Me.txtTime21, Me.txtTime20, Me.txtTime19, Me.txtTime18, Me.txtTime17, Me.txtTime16, Me.txtTime15, Me.txtTime14, Me.txtTime13, Me.txtTime12, Me.txtTime11, Me.txtTime10, Me.txtTime9, Me.txtTime8, Me.txtTime7, Me.txtTime6, Me.txtTime5, Me.txtTime2, Me.txtTime1, Me.txtTime3, Me.txtTime4, Me.txtChildName})
        Me.Detail.Height = 0.1667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtTime24
        '
        Me.txtTime24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime24.DataField = "_1800"
        Me.txtTime24.Height = 0.1666667!
        Me.txtTime24.Left = 10.79167!
        Me.txtTime24.Name = "txtTime24"
        Me.txtTime24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime24.Tag = "Position=22"
        Me.txtTime24.Text = "_1800"
        Me.txtTime24.Top = 0.0!
        Me.txtTime24.Width = 0.375!
        '
        'txtTime23
        '
        Me.txtTime23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime23.DataField = "_1730"
        Me.txtTime23.Height = 0.1666667!
        Me.txtTime23.Left = 10.41667!
        Me.txtTime23.Name = "txtTime23"
        Me.txtTime23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime23.Tag = "Position=21"
        Me.txtTime23.Text = "_1730"
        Me.txtTime23.Top = 0.0!
        Me.txtTime23.Width = 0.375!
        '
        'txtTime22
        '
        Me.txtTime22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime22.DataField = "_1700"
        Me.txtTime22.Height = 0.1666667!
        Me.txtTime22.Left = 10.04167!
        Me.txtTime22.Name = "txtTime22"
        Me.txtTime22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime22.Tag = "Position=20"
        Me.txtTime22.Text = "_1700"
        Me.txtTime22.Top = 0.0!
        Me.txtTime22.Width = 0.375!
        '
        'txtTime21
        '
        Me.txtTime21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime21.DataField = "_1630"
        Me.txtTime21.Height = 0.1666667!
        Me.txtTime21.Left = 9.666667!
        Me.txtTime21.Name = "txtTime21"
        Me.txtTime21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime21.Tag = "Position=19"
        Me.txtTime21.Text = "_1630"
        Me.txtTime21.Top = 0.0!
        Me.txtTime21.Width = 0.375!
        '
        'txtTime20
        '
        Me.txtTime20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime20.DataField = "_1600"
        Me.txtTime20.Height = 0.1666667!
        Me.txtTime20.Left = 9.291667!
        Me.txtTime20.Name = "txtTime20"
        Me.txtTime20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime20.Tag = "Position=18"
        Me.txtTime20.Text = "_1600"
        Me.txtTime20.Top = 0.0!
        Me.txtTime20.Width = 0.375!
        '
        'txtTime19
        '
        Me.txtTime19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime19.DataField = "_1530"
        Me.txtTime19.Height = 0.1666667!
        Me.txtTime19.Left = 8.916667!
        Me.txtTime19.Name = "txtTime19"
        Me.txtTime19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime19.Tag = "Position=17"
        Me.txtTime19.Text = "_1530"
        Me.txtTime19.Top = 0.0!
        Me.txtTime19.Width = 0.375!
        '
        'txtTime18
        '
        Me.txtTime18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime18.DataField = "_1500"
        Me.txtTime18.Height = 0.1666667!
        Me.txtTime18.Left = 8.541667!
        Me.txtTime18.Name = "txtTime18"
        Me.txtTime18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime18.Tag = "Position=16"
        Me.txtTime18.Text = "_1500"
        Me.txtTime18.Top = 0.0!
        Me.txtTime18.Width = 0.375!
        '
        'txtTime17
        '
        Me.txtTime17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime17.DataField = "_1430"
        Me.txtTime17.Height = 0.1666667!
        Me.txtTime17.Left = 8.166667!
        Me.txtTime17.Name = "txtTime17"
        Me.txtTime17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime17.Tag = "Position=15"
        Me.txtTime17.Text = "_1430"
        Me.txtTime17.Top = 0.0!
        Me.txtTime17.Width = 0.375!
        '
        'txtTime16
        '
        Me.txtTime16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime16.DataField = "_1400"
        Me.txtTime16.Height = 0.1666667!
        Me.txtTime16.Left = 7.791667!
        Me.txtTime16.Name = "txtTime16"
        Me.txtTime16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime16.Tag = "Position=14"
        Me.txtTime16.Text = "_1400"
        Me.txtTime16.Top = 0.0!
        Me.txtTime16.Width = 0.375!
        '
        'txtTime15
        '
        Me.txtTime15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime15.DataField = "_1330"
        Me.txtTime15.Height = 0.1666667!
        Me.txtTime15.Left = 7.416667!
        Me.txtTime15.Name = "txtTime15"
        Me.txtTime15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime15.Tag = "Position=13"
        Me.txtTime15.Text = "_1330"
        Me.txtTime15.Top = 0.0!
        Me.txtTime15.Width = 0.375!
        '
        'txtTime14
        '
        Me.txtTime14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime14.DataField = "_1300"
        Me.txtTime14.Height = 0.1666667!
        Me.txtTime14.Left = 7.041667!
        Me.txtTime14.Name = "txtTime14"
        Me.txtTime14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime14.Tag = "Position=12"
        Me.txtTime14.Text = "_1300"
        Me.txtTime14.Top = 0.0!
        Me.txtTime14.Width = 0.375!
        '
        'txtTime13
        '
        Me.txtTime13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime13.DataField = "_1230"
        Me.txtTime13.Height = 0.1666667!
        Me.txtTime13.Left = 6.666667!
        Me.txtTime13.Name = "txtTime13"
        Me.txtTime13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime13.Tag = "Position=11"
        Me.txtTime13.Text = "_1230"
        Me.txtTime13.Top = 0.0!
        Me.txtTime13.Width = 0.375!
        '
        'txtTime12
        '
        Me.txtTime12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime12.DataField = "_1200"
        Me.txtTime12.Height = 0.1666667!
        Me.txtTime12.Left = 6.291667!
        Me.txtTime12.Name = "txtTime12"
        Me.txtTime12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime12.Tag = "Position=10"
        Me.txtTime12.Text = "_1200"
        Me.txtTime12.Top = 0.0!
        Me.txtTime12.Width = 0.375!
        '
        'txtTime11
        '
        Me.txtTime11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime11.DataField = "_1130"
        Me.txtTime11.Height = 0.1666667!
        Me.txtTime11.Left = 5.916667!
        Me.txtTime11.Name = "txtTime11"
        Me.txtTime11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime11.Tag = "Position=9"
        Me.txtTime11.Text = "_1130"
        Me.txtTime11.Top = 0.0!
        Me.txtTime11.Width = 0.375!
        '
        'txtTime10
        '
        Me.txtTime10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime10.DataField = "_1100"
        Me.txtTime10.Height = 0.1666667!
        Me.txtTime10.Left = 5.541667!
        Me.txtTime10.Name = "txtTime10"
        Me.txtTime10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime10.Tag = "Position=8"
        Me.txtTime10.Text = "_1100"
        Me.txtTime10.Top = 0.0!
        Me.txtTime10.Width = 0.375!
        '
        'txtTime9
        '
        Me.txtTime9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime9.DataField = "_1030"
        Me.txtTime9.Height = 0.1666667!
        Me.txtTime9.Left = 5.166667!
        Me.txtTime9.Name = "txtTime9"
        Me.txtTime9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime9.Tag = "Position=7"
        Me.txtTime9.Text = "_1030"
        Me.txtTime9.Top = 0.0!
        Me.txtTime9.Width = 0.375!
        '
        'txtTime8
        '
        Me.txtTime8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime8.DataField = "_1000"
        Me.txtTime8.Height = 0.1666667!
        Me.txtTime8.Left = 4.791667!
        Me.txtTime8.Name = "txtTime8"
        Me.txtTime8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime8.Tag = "Position=6"
        Me.txtTime8.Text = "_1000"
        Me.txtTime8.Top = 0.0!
        Me.txtTime8.Width = 0.375!
        '
        'txtTime7
        '
        Me.txtTime7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime7.DataField = "_930"
        Me.txtTime7.Height = 0.1666667!
        Me.txtTime7.Left = 4.416667!
        Me.txtTime7.Name = "txtTime7"
        Me.txtTime7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime7.Tag = "Position=5"
        Me.txtTime7.Text = "_930"
        Me.txtTime7.Top = 0.0!
        Me.txtTime7.Width = 0.375!
        '
        'txtTime6
        '
        Me.txtTime6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime6.DataField = "_900"
        Me.txtTime6.Height = 0.1666667!
        Me.txtTime6.Left = 4.042!
        Me.txtTime6.Name = "txtTime6"
        Me.txtTime6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime6.Tag = "Position=4"
        Me.txtTime6.Text = "_900"
        Me.txtTime6.Top = 0.0!
        Me.txtTime6.Width = 0.3850827!
        '
        'txtTime5
        '
        Me.txtTime5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime5.DataField = "_830"
        Me.txtTime5.Height = 0.1666667!
        Me.txtTime5.Left = 3.666667!
        Me.txtTime5.Name = "txtTime5"
        Me.txtTime5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime5.Tag = "Position=3"
        Me.txtTime5.Text = "_830"
        Me.txtTime5.Top = 0.0!
        Me.txtTime5.Width = 0.375!
        '
        'txtTime2
        '
        Me.txtTime2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime2.DataField = "_700"
        Me.txtTime2.Height = 0.1666667!
        Me.txtTime2.Left = 2.541667!
        Me.txtTime2.Name = "txtTime2"
        Me.txtTime2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime2.Tag = "Position=22"
        Me.txtTime2.Text = "_700"
        Me.txtTime2.Top = 0.0!
        Me.txtTime2.Width = 0.375!
        '
        'txtTime1
        '
        Me.txtTime1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime1.DataField = "_630"
        Me.txtTime1.Height = 0.1666667!
        Me.txtTime1.Left = 2.166667!
        Me.txtTime1.Name = "txtTime1"
        Me.txtTime1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime1.Tag = "Position=22"
        Me.txtTime1.Text = "_630"
        Me.txtTime1.Top = 0.0!
        Me.txtTime1.Width = 0.375!
        '
        'txtTime3
        '
        Me.txtTime3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime3.DataField = "_730"
        Me.txtTime3.Height = 0.1666667!
        Me.txtTime3.Left = 2.916667!
        Me.txtTime3.Name = "txtTime3"
        Me.txtTime3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime3.Tag = "Position=1"
        Me.txtTime3.Text = "_730"
        Me.txtTime3.Top = 0.0!
        Me.txtTime3.Width = 0.375!
        '
        'txtTime4
        '
        Me.txtTime4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTime4.DataField = "_800"
        Me.txtTime4.Height = 0.1666667!
        Me.txtTime4.Left = 3.291667!
        Me.txtTime4.Name = "txtTime4"
        Me.txtTime4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTime4.Tag = "Position=2"
        Me.txtTime4.Text = "_800"
        Me.txtTime4.Top = 0.0!
        Me.txtTime4.Width = 0.375!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "SortBy"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "SortBy"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 2.167!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 4.552!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 8.042001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008!
        Me.ReportInfo2.Width = 3.125!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.txtClassroom, Me.txtTeacherName, Me.Text463, Me.txtClassroomID})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 1.1667!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 0.04166668!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.4791667!
        Me.txtProvider.Width = 10.41667!
        '
        'Label231
        '
        Me.Label231.Height = 0.2083333!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.04166668!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "HOURLY COUNT OF CHILDREN"
        Me.Label231.Top = 0.2708333!
        Me.Label231.Width = 10.41667!
        '
        'txtClassroom
        '
        Me.txtClassroom.DataField = "ClassName"
        Me.txtClassroom.Height = 0.2083333!
        Me.txtClassroom.Left = 0.04166668!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "ClassName"
        Me.txtClassroom.Top = 0.6875!
        Me.txtClassroom.Width = 10.41667!
        '
        'txtTeacherName
        '
        Me.txtTeacherName.DataField = "TeacherName"
        Me.txtTeacherName.Height = 0.21875!
        Me.txtTeacherName.Left = 0.04166668!
        Me.txtTeacherName.Name = "txtTeacherName"
        Me.txtTeacherName.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtTeacherName.Tag = ""
        Me.txtTeacherName.Text = "TeacherName"
        Me.txtTeacherName.Top = 0.8958333!
        Me.txtTeacherName.Width = 10.41667!
        '
        'Text463
        '
        Me.Text463.DataField = "DayDate"
        Me.Text463.Height = 0.2083333!
        Me.Text463.Left = 4.208333!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.Text463.Tag = ""
        Me.Text463.Text = "DayDate"
        Me.Text463.Top = 0.04166668!
        Me.Text463.Width = 2.083333!
        '
        'txtClassroomID
        '
        Me.txtClassroomID.DataField = "ClassRoomID"
        Me.txtClassroomID.Height = 0.1666667!
        Me.txtClassroomID.Left = 0.3333333!
        Me.txtClassroomID.Name = "txtClassroomID"
        Me.txtClassroomID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtClassroomID.Tag = "Position=1"
        Me.txtClassroomID.Text = "ClassRoomID"
        Me.txtClassroomID.Top = 0.04166668!
        Me.txtClassroomID.Visible = False
        Me.txtClassroomID.Width = 0.9166667!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.CanGrow = False
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label433, Me.txtMaximumEnrollment, Me.Label426, Me.Label429, Me.Text431, Me.txtFooterFlag, Me.Text428})
        Me.ProviderIDFooter.Height = 0.33!
        Me.ProviderIDFooter.KeepTogether = True
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label433
        '
        Me.Label433.Height = 0.1666667!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 5.958333!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label433.Tag = ""
        Me.Label433.Text = "Difference"
        Me.Label433.Top = 0.08333334!
        Me.Label433.Width = 0.6666667!
        '
        'txtMaximumEnrollment
        '
        Me.txtMaximumEnrollment.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment.Height = 0.1666667!
        Me.txtMaximumEnrollment.Left = 2.916667!
        Me.txtMaximumEnrollment.Name = "txtMaximumEnrollment"
        Me.txtMaximumEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtMaximumEnrollment.Tag = ""
        Me.txtMaximumEnrollment.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment.Top = 0.08333334!
        Me.txtMaximumEnrollment.Width = 0.8333333!
        '
        'Label426
        '
        Me.Label426.Height = 0.1666667!
        Me.Label426.HyperLink = Nothing
        Me.Label426.Left = 1.541667!
        Me.Label426.Name = "Label426"
        Me.Label426.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label426.Tag = ""
        Me.Label426.Text = "Maximum Enrollment"
        Me.Label426.Top = 0.08333334!
        Me.Label426.Width = 1.291667!
        '
        'Label429
        '
        Me.Label429.Height = 0.1666667!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 3.875!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label429.Tag = ""
        Me.Label429.Text = "Children Enrolled"
        Me.Label429.Top = 0.08333334!
        Me.Label429.Width = 1.083333!
        '
        'Text431
        '
        Me.Text431.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text431.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text431.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text431.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text431.DataField = "EnrollmentDifference"
        Me.Text431.Height = 0.1666667!
        Me.Text431.Left = 6.625!
        Me.Text431.Name = "Text431"
        Me.Text431.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text431.Tag = ""
        Me.Text431.Text = "EnrollmentDifference"
        Me.Text431.Top = 0.08333334!
        Me.Text431.Width = 0.8333333!
        '
        'txtFooterFlag
        '
        Me.txtFooterFlag.DataField = "FooterFlag"
        Me.txtFooterFlag.Height = 0.1666667!
        Me.txtFooterFlag.Left = 0.125!
        Me.txtFooterFlag.Name = "txtFooterFlag"
        Me.txtFooterFlag.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFooterFlag.Tag = "Position=1"
        Me.txtFooterFlag.Text = "FooterFlag"
        Me.txtFooterFlag.Top = 0.04166668!
        Me.txtFooterFlag.Visible = False
        Me.txtFooterFlag.Width = 0.375!
        '
        'Text428
        '
        Me.Text428.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.DataField = "ChildCount"
        Me.Text428.Height = 0.1666667!
        Me.Text428.Left = 4.958333!
        Me.Text428.Name = "Text428"
        Me.Text428.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text428.Tag = ""
        Me.Text428.Text = "ChildCount"
        Me.Text428.Top = 0.08333334!
        Me.Text428.Width = 0.8333333!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.CanGrow = False
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label371, Me.Label370, Me.Label369, Me.Label368, Me.Label367, Me.Label366, Me.Label365, Me.Label364, Me.Label363, Me.Label362, Me.Label361, Me.Label360, Me.Label359, Me.Label358, Me.Label357, Me.Label356, Me.Label355, Me.Label354, Me.Label353, Me.Label314, Me.Label313, Me.Label312, Me.Label538, Me.Label540, Me.Label311})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.1666333!
        Me.ClassroomIDHeader.KeepTogether = True
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        Me.ClassroomIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 10.79167!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label371.Tag = ""
        Me.Label371.Text = "6:00"
        Me.Label371.Top = 0.0!
        Me.Label371.Width = 0.375!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 0.1666667!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 10.41667!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label370.Tag = ""
        Me.Label370.Text = "5:30"
        Me.Label370.Top = 0.0!
        Me.Label370.Width = 0.375!
        '
        'Label369
        '
        Me.Label369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Height = 0.1666667!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 10.04167!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label369.Tag = ""
        Me.Label369.Text = "5:00"
        Me.Label369.Top = 0.0!
        Me.Label369.Width = 0.375!
        '
        'Label368
        '
        Me.Label368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Height = 0.1666667!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 9.666667!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label368.Tag = ""
        Me.Label368.Text = "4:30"
        Me.Label368.Top = 0.0!
        Me.Label368.Width = 0.375!
        '
        'Label367
        '
        Me.Label367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Height = 0.1666667!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 9.291667!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label367.Tag = ""
        Me.Label367.Text = "4:00"
        Me.Label367.Top = 0.0!
        Me.Label367.Width = 0.375!
        '
        'Label366
        '
        Me.Label366.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Height = 0.1666667!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 8.916667!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label366.Tag = ""
        Me.Label366.Text = "3:30"
        Me.Label366.Top = 0.0!
        Me.Label366.Width = 0.375!
        '
        'Label365
        '
        Me.Label365.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 8.541667!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label365.Tag = ""
        Me.Label365.Text = "3:00"
        Me.Label365.Top = 0.0!
        Me.Label365.Width = 0.375!
        '
        'Label364
        '
        Me.Label364.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Height = 0.1666667!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 8.166667!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label364.Tag = ""
        Me.Label364.Text = "2:30"
        Me.Label364.Top = 0.0!
        Me.Label364.Width = 0.375!
        '
        'Label363
        '
        Me.Label363.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Height = 0.1666667!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 7.791667!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label363.Tag = ""
        Me.Label363.Text = "2:00"
        Me.Label363.Top = 0.0!
        Me.Label363.Width = 0.375!
        '
        'Label362
        '
        Me.Label362.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 7.416667!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label362.Tag = ""
        Me.Label362.Text = "1:30"
        Me.Label362.Top = 0.0!
        Me.Label362.Width = 0.375!
        '
        'Label361
        '
        Me.Label361.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Height = 0.1666667!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 7.041667!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label361.Tag = ""
        Me.Label361.Text = "1:00"
        Me.Label361.Top = 0.0!
        Me.Label361.Width = 0.375!
        '
        'Label360
        '
        Me.Label360.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Height = 0.1666667!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 6.666667!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label360.Tag = ""
        Me.Label360.Text = "12:30"
        Me.Label360.Top = 0.0!
        Me.Label360.Width = 0.375!
        '
        'Label359
        '
        Me.Label359.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Height = 0.1666667!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 6.291667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label359.Tag = ""
        Me.Label359.Text = "12:00"
        Me.Label359.Top = 0.0!
        Me.Label359.Width = 0.375!
        '
        'Label358
        '
        Me.Label358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Height = 0.1666667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 5.916667!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label358.Tag = ""
        Me.Label358.Text = "11:30"
        Me.Label358.Top = 0.0!
        Me.Label358.Width = 0.375!
        '
        'Label357
        '
        Me.Label357.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Height = 0.1666667!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 5.541667!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label357.Tag = ""
        Me.Label357.Text = "11:00"
        Me.Label357.Top = 0.0!
        Me.Label357.Width = 0.375!
        '
        'Label356
        '
        Me.Label356.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Height = 0.1666667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 5.166667!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label356.Tag = ""
        Me.Label356.Text = "10:30"
        Me.Label356.Top = 0.0!
        Me.Label356.Width = 0.375!
        '
        'Label355
        '
        Me.Label355.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Height = 0.1666667!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 4.791667!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label355.Tag = ""
        Me.Label355.Text = "10:00"
        Me.Label355.Top = 0.0!
        Me.Label355.Width = 0.375!
        '
        'Label354
        '
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.1666667!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 4.416667!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label354.Tag = ""
        Me.Label354.Text = "9:30"
        Me.Label354.Top = 0.0!
        Me.Label354.Width = 0.375!
        '
        'Label353
        '
        Me.Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Height = 0.1666667!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 4.041667!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label353.Tag = ""
        Me.Label353.Text = "9:00"
        Me.Label353.Top = 0.0!
        Me.Label353.Width = 0.375!
        '
        'Label314
        '
        Me.Label314.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Height = 0.1666667!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 3.666667!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label314.Tag = ""
        Me.Label314.Text = "8:30"
        Me.Label314.Top = 0.0!
        Me.Label314.Width = 0.375!
        '
        'Label313
        '
        Me.Label313.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.291667!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label313.Tag = ""
        Me.Label313.Text = "8:00"
        Me.Label313.Top = 0.0!
        Me.Label313.Width = 0.375!
        '
        'Label312
        '
        Me.Label312.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 2.916667!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label312.Tag = ""
        Me.Label312.Text = "7:30"
        Me.Label312.Top = 0.0!
        Me.Label312.Width = 0.375!
        '
        'Label538
        '
        Me.Label538.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label538.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label538.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label538.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label538.Height = 0.1666667!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 2.541667!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label538.Tag = ""
        Me.Label538.Text = "7:00"
        Me.Label538.Top = 0.0!
        Me.Label538.Width = 0.375!
        '
        'Label540
        '
        Me.Label540.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.166667!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label540.Tag = ""
        Me.Label540.Text = "6:30"
        Me.Label540.Top = 0.0!
        Me.Label540.Width = 0.375!
        '
        'Label311
        '
        Me.Label311.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label311.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label311.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label311.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label311.Height = 0.1666667!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.0!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label311.Tag = ""
        Me.Label311.Text = "Child Name"
        Me.Label311.Top = 0.0!
        Me.Label311.Width = 2.166667!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.CanGrow = False
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotal24, Me.txtTotal23, Me.Label530, Me.txtTotal1, Me.txtTotal2, Me.txtTotal3, Me.txtTotal4, Me.txtTotal5, Me.txtTotal6, Me.txtTotal7, Me.txtTotal8, Me.txtTotal9, Me.txtTotal10, Me.txtTotal11, Me.txtTotal12, Me.txtTotal13, Me.txtTotal14, Me.txtTotal15, Me.txtTotal16, Me.txtTotal17, Me.txtTotal18, Me.txtTotal19, Me.txtTotal20, Me.txtTotal21, Me.txtTotal22})
        Me.ClassroomIDFooter.Height = 0.2083!
        Me.ClassroomIDFooter.KeepTogether = True
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'txtTotal24
        '
        Me.txtTotal24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal24.DataField = "_1800"
        Me.txtTotal24.Height = 0.1666667!
        Me.txtTotal24.Left = 10.79653!
        Me.txtTotal24.Name = "txtTotal24"
        Me.txtTotal24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal24.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal24.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal24.Tag = "Position=22"
        Me.txtTotal24.Text = "_1800"
        Me.txtTotal24.Top = 0.0!
        Me.txtTotal24.Width = 0.375!
        '
        'txtTotal23
        '
        Me.txtTotal23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal23.DataField = "_1730"
        Me.txtTotal23.Height = 0.1666667!
        Me.txtTotal23.Left = 10.42153!
        Me.txtTotal23.Name = "txtTotal23"
        Me.txtTotal23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal23.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal23.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal23.Tag = "Position=22"
        Me.txtTotal23.Text = "_1730"
        Me.txtTotal23.Top = 0.0!
        Me.txtTotal23.Width = 0.375!
        '
        'Label530
        '
        Me.Label530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Height = 0.1666667!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.0!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label530.Tag = ""
        Me.Label530.Text = "Hourly Subtotals"
        Me.Label530.Top = 0.0!
        Me.Label530.Width = 2.167!
        '
        'txtTotal1
        '
        Me.txtTotal1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal1.DataField = "_630"
        Me.txtTotal1.Height = 0.1666667!
        Me.txtTotal1.Left = 2.166667!
        Me.txtTotal1.Name = "txtTotal1"
        Me.txtTotal1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal1.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal1.Tag = "Position=1"
        Me.txtTotal1.Text = "_630"
        Me.txtTotal1.Top = 0.0!
        Me.txtTotal1.Width = 0.3854167!
        '
        'txtTotal2
        '
        Me.txtTotal2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal2.DataField = "_700"
        Me.txtTotal2.Height = 0.1666667!
        Me.txtTotal2.Left = 2.541667!
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal2.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal2.Tag = "Position=2"
        Me.txtTotal2.Text = "_700"
        Me.txtTotal2.Top = 0.0!
        Me.txtTotal2.Width = 0.375!
        '
        'txtTotal3
        '
        Me.txtTotal3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal3.DataField = "_730"
        Me.txtTotal3.Height = 0.1666667!
        Me.txtTotal3.Left = 2.916667!
        Me.txtTotal3.Name = "txtTotal3"
        Me.txtTotal3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal3.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal3.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal3.Tag = "Position=3"
        Me.txtTotal3.Text = "_730"
        Me.txtTotal3.Top = 0.0!
        Me.txtTotal3.Width = 0.375!
        '
        'txtTotal4
        '
        Me.txtTotal4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal4.DataField = "_800"
        Me.txtTotal4.Height = 0.1666667!
        Me.txtTotal4.Left = 3.292!
        Me.txtTotal4.Name = "txtTotal4"
        Me.txtTotal4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal4.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal4.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal4.Tag = "Position=4"
        Me.txtTotal4.Text = "_800"
        Me.txtTotal4.Top = 0.0!
        Me.txtTotal4.Width = 0.375!
        '
        'txtTotal5
        '
        Me.txtTotal5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal5.DataField = "_830"
        Me.txtTotal5.Height = 0.1666667!
        Me.txtTotal5.Left = 3.666667!
        Me.txtTotal5.Name = "txtTotal5"
        Me.txtTotal5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal5.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal5.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal5.Tag = "Position=5"
        Me.txtTotal5.Text = "_830"
        Me.txtTotal5.Top = 0.0!
        Me.txtTotal5.Width = 0.375!
        '
        'txtTotal6
        '
        Me.txtTotal6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal6.DataField = "_900"
        Me.txtTotal6.Height = 0.1666667!
        Me.txtTotal6.Left = 4.041667!
        Me.txtTotal6.Name = "txtTotal6"
        Me.txtTotal6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal6.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal6.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal6.Tag = "Position=6"
        Me.txtTotal6.Text = "_900"
        Me.txtTotal6.Top = 0.0!
        Me.txtTotal6.Width = 0.375!
        '
        'txtTotal7
        '
        Me.txtTotal7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal7.DataField = "_930"
        Me.txtTotal7.Height = 0.1666667!
        Me.txtTotal7.Left = 4.416667!
        Me.txtTotal7.Name = "txtTotal7"
        Me.txtTotal7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal7.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal7.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal7.Tag = "Position=7"
        Me.txtTotal7.Text = "_930"
        Me.txtTotal7.Top = 0.0!
        Me.txtTotal7.Width = 0.375!
        '
        'txtTotal8
        '
        Me.txtTotal8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal8.DataField = "_1000"
        Me.txtTotal8.Height = 0.1666667!
        Me.txtTotal8.Left = 4.791667!
        Me.txtTotal8.Name = "txtTotal8"
        Me.txtTotal8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal8.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal8.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal8.Tag = "Position=8"
        Me.txtTotal8.Text = "_1000"
        Me.txtTotal8.Top = 0.0!
        Me.txtTotal8.Width = 0.375!
        '
        'txtTotal9
        '
        Me.txtTotal9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal9.DataField = "_1030"
        Me.txtTotal9.Height = 0.1666667!
        Me.txtTotal9.Left = 5.166667!
        Me.txtTotal9.Name = "txtTotal9"
        Me.txtTotal9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal9.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal9.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal9.Tag = "Position=9"
        Me.txtTotal9.Text = "_1030"
        Me.txtTotal9.Top = 0.0!
        Me.txtTotal9.Width = 0.375!
        '
        'txtTotal10
        '
        Me.txtTotal10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal10.DataField = "_1100"
        Me.txtTotal10.Height = 0.1666667!
        Me.txtTotal10.Left = 5.541667!
        Me.txtTotal10.Name = "txtTotal10"
        Me.txtTotal10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal10.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal10.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal10.Tag = "Position=10"
        Me.txtTotal10.Text = "_1100"
        Me.txtTotal10.Top = 0.0!
        Me.txtTotal10.Width = 0.375!
        '
        'txtTotal11
        '
        Me.txtTotal11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal11.DataField = "_1130"
        Me.txtTotal11.Height = 0.1666667!
        Me.txtTotal11.Left = 5.921528!
        Me.txtTotal11.Name = "txtTotal11"
        Me.txtTotal11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal11.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal11.Tag = "Position=11"
        Me.txtTotal11.Text = "_1130"
        Me.txtTotal11.Top = 0.0!
        Me.txtTotal11.Width = 0.375!
        '
        'txtTotal12
        '
        Me.txtTotal12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal12.DataField = "_1200"
        Me.txtTotal12.Height = 0.1666667!
        Me.txtTotal12.Left = 6.296528!
        Me.txtTotal12.Name = "txtTotal12"
        Me.txtTotal12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal12.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal12.Tag = "Position=12"
        Me.txtTotal12.Text = "_1200"
        Me.txtTotal12.Top = 0.0!
        Me.txtTotal12.Width = 0.375!
        '
        'txtTotal13
        '
        Me.txtTotal13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal13.DataField = "_1230"
        Me.txtTotal13.Height = 0.1666667!
        Me.txtTotal13.Left = 6.671528!
        Me.txtTotal13.Name = "txtTotal13"
        Me.txtTotal13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal13.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal13.Tag = "Position=13"
        Me.txtTotal13.Text = "_1230"
        Me.txtTotal13.Top = 0.0!
        Me.txtTotal13.Width = 0.375!
        '
        'txtTotal14
        '
        Me.txtTotal14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal14.DataField = "_1300"
        Me.txtTotal14.Height = 0.1666667!
        Me.txtTotal14.Left = 7.046528!
        Me.txtTotal14.Name = "txtTotal14"
        Me.txtTotal14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal14.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal14.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal14.Tag = "Position=14"
        Me.txtTotal14.Text = "_1300"
        Me.txtTotal14.Top = 0.0!
        Me.txtTotal14.Width = 0.375!
        '
        'txtTotal15
        '
        Me.txtTotal15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal15.DataField = "_1330"
        Me.txtTotal15.Height = 0.1666667!
        Me.txtTotal15.Left = 7.421528!
        Me.txtTotal15.Name = "txtTotal15"
        Me.txtTotal15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal15.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal15.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal15.Tag = "Position=15"
        Me.txtTotal15.Text = "_1330"
        Me.txtTotal15.Top = 0.0!
        Me.txtTotal15.Width = 0.375!
        '
        'txtTotal16
        '
        Me.txtTotal16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal16.DataField = "_1400"
        Me.txtTotal16.Height = 0.1666667!
        Me.txtTotal16.Left = 7.796528!
        Me.txtTotal16.Name = "txtTotal16"
        Me.txtTotal16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal16.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal16.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal16.Tag = "Position=16"
        Me.txtTotal16.Text = "_1400"
        Me.txtTotal16.Top = 0.0!
        Me.txtTotal16.Width = 0.375!
        '
        'txtTotal17
        '
        Me.txtTotal17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal17.DataField = "_1430"
        Me.txtTotal17.Height = 0.1666667!
        Me.txtTotal17.Left = 8.171528!
        Me.txtTotal17.Name = "txtTotal17"
        Me.txtTotal17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal17.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal17.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal17.Tag = "Position=17"
        Me.txtTotal17.Text = "_1430"
        Me.txtTotal17.Top = 0.0!
        Me.txtTotal17.Width = 0.375!
        '
        'txtTotal18
        '
        Me.txtTotal18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal18.DataField = "_1500"
        Me.txtTotal18.Height = 0.1666667!
        Me.txtTotal18.Left = 8.546528!
        Me.txtTotal18.Name = "txtTotal18"
        Me.txtTotal18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal18.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal18.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal18.Tag = "Position=18"
        Me.txtTotal18.Text = "_1500"
        Me.txtTotal18.Top = 0.0!
        Me.txtTotal18.Width = 0.375!
        '
        'txtTotal19
        '
        Me.txtTotal19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal19.DataField = "_1530"
        Me.txtTotal19.Height = 0.1666667!
        Me.txtTotal19.Left = 8.921528!
        Me.txtTotal19.Name = "txtTotal19"
        Me.txtTotal19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal19.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal19.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal19.Tag = "Position=19"
        Me.txtTotal19.Text = "_1530"
        Me.txtTotal19.Top = 0.0!
        Me.txtTotal19.Width = 0.375!
        '
        'txtTotal20
        '
        Me.txtTotal20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal20.DataField = "_1600"
        Me.txtTotal20.Height = 0.1666667!
        Me.txtTotal20.Left = 9.296528!
        Me.txtTotal20.Name = "txtTotal20"
        Me.txtTotal20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal20.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal20.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal20.Tag = "Position=20"
        Me.txtTotal20.Text = "_1600"
        Me.txtTotal20.Top = 0.0!
        Me.txtTotal20.Width = 0.375!
        '
        'txtTotal21
        '
        Me.txtTotal21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal21.DataField = "_1630"
        Me.txtTotal21.Height = 0.1666667!
        Me.txtTotal21.Left = 9.671528!
        Me.txtTotal21.Name = "txtTotal21"
        Me.txtTotal21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal21.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal21.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal21.Tag = "Position=21"
        Me.txtTotal21.Text = "_1630"
        Me.txtTotal21.Top = 0.0!
        Me.txtTotal21.Width = 0.375!
        '
        'txtTotal22
        '
        Me.txtTotal22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotal22.DataField = "_1700"
        Me.txtTotal22.Height = 0.1666667!
        Me.txtTotal22.Left = 10.04653!
        Me.txtTotal22.Name = "txtTotal22"
        Me.txtTotal22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtTotal22.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtTotal22.SummaryGroup = "ClassroomIDHeader"
        Me.txtTotal22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal22.Tag = "Position=22"
        Me.txtTotal22.Text = "_1700"
        Me.txtTotal22.Top = 0.0!
        Me.txtTotal22.Width = 0.375!
        '
        'CalendarDateHeader
        '
        Me.CalendarDateHeader.DataField = "CalendarDate"
        Me.CalendarDateHeader.Height = 0.0!
        Me.CalendarDateHeader.Name = "CalendarDateHeader"
        '
        'CalendarDateFooter
        '
        Me.CalendarDateFooter.Height = 0.0!
        Me.CalendarDateFooter.Name = "CalendarDateFooter"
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
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'DayDateHeader
        '
        Me.DayDateHeader.DataField = "DayDate"
        Me.DayDateHeader.Height = 0.0!
        Me.DayDateHeader.Name = "DayDateHeader"
        '
        'DayDateFooter
        '
        Me.DayDateFooter.Height = 0.0!
        Me.DayDateFooter.Name = "DayDateFooter"
        '
        'HourlyChildCountReport_Beanstalk
        '
        Me.MasterReport = False
        OleDbDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CARERep" &
    "orts2000.mdb"
        OleDbDataSource1.SQL = "Select * from [qrptHourlyChildCount_Beanstalk]"
        Me.DataSource = OleDbDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 1.4!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 11.25!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CalendarDateHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.DayDateHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.DayDateFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.CalendarDateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTime24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeacherName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
