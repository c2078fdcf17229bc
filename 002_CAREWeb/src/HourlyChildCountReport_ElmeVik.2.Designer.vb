Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HourlyChildCountReport_ElmeVik))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtHasService_630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_700 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_730 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_800 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_830 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_900 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_930 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1000 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1030 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1100 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1130 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1200 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1300 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1330 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1400 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1430 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1500 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1530 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1600 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1700 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1730 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_1800 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label426 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMaximumEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text431 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooterFlag = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text428 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeID_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TypeIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.lblTeacherName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblChildren = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTeacher = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TypeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CalendarDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CalendarDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DayDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DayDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtHasService_630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_800, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_830, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_900, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_930, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1030, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1800, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooterFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeID_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.lblTeacherName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeacher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHasService_630, Me.txtHasService_700, Me.txtHasService_730, Me.txtHasService_800, Me.txtHasService_830, Me.txtHasService_900, Me.txtHasService_930, Me.txtHasService_1000, Me.txtHasService_1030, Me.txtHasService_1100, Me.txtHasService_1130, Me.txtHasService_1200, Me.txtHasService_1230, Me.txtHasService_1300, Me.txtHasService_1330, Me.txtHasService_1400, Me.txtHasService_1430, Me.txtHasService_1500, Me.txtHasService_1530, Me.txtHasService_1600, Me.txtHasService_1630, Me.txtHasService_1700, Me.txtHasService_1730, Me.txtHasService_1800, Me.txt1, Me.txt2, Me.txt3, Me.txt4, Me.txt5, Me.txt6, Me.txt7, Me.txt8, Me.txt9, Me.txt10, Me.txt11, Me.txt12, Me.txt13, Me.txt14, Me.txt15, Me.txt16, Me.txt17, Me.txt18, Me.txt19, Me.txt20, Me.txt21, Me.txt22, Me.txt23, Me.txt24, Me.txtChildName})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtHasService_630
        '
        Me.txtHasService_630.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_630.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_630.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_630.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_630.DataField = "HasService_630"
        Me.txtHasService_630.Height = 0.1666667!
        Me.txtHasService_630.Left = 2.208333!
        Me.txtHasService_630.Name = "txtHasService_630"
        Me.txtHasService_630.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_630.Tag = "Position=1"
        Me.txtHasService_630.Text = "HasService_630"
        Me.txtHasService_630.Top = 0.0!
        Me.txtHasService_630.Visible = False
        Me.txtHasService_630.Width = 0.375!
        '
        'txtHasService_700
        '
        Me.txtHasService_700.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_700.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_700.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_700.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_700.DataField = "HasService_700"
        Me.txtHasService_700.Height = 0.1666667!
        Me.txtHasService_700.Left = 2.583333!
        Me.txtHasService_700.Name = "txtHasService_700"
        Me.txtHasService_700.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_700.Tag = "Position=2"
        Me.txtHasService_700.Text = "HasService_700"
        Me.txtHasService_700.Top = 0.0!
        Me.txtHasService_700.Visible = False
        Me.txtHasService_700.Width = 0.375!
        '
        'txtHasService_730
        '
        Me.txtHasService_730.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_730.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_730.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_730.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_730.DataField = "HasService_730"
        Me.txtHasService_730.Height = 0.1666667!
        Me.txtHasService_730.Left = 2.958333!
        Me.txtHasService_730.Name = "txtHasService_730"
        Me.txtHasService_730.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_730.Tag = "Position=3"
        Me.txtHasService_730.Text = "HasService_730"
        Me.txtHasService_730.Top = 0.0!
        Me.txtHasService_730.Visible = False
        Me.txtHasService_730.Width = 0.3746672!
        '
        'txtHasService_800
        '
        Me.txtHasService_800.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_800.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_800.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_800.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_800.DataField = "HasService_800"
        Me.txtHasService_800.Height = 0.1666667!
        Me.txtHasService_800.Left = 3.333!
        Me.txtHasService_800.Name = "txtHasService_800"
        Me.txtHasService_800.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_800.Tag = "Position=4"
        Me.txtHasService_800.Text = "HasService_800"
        Me.txtHasService_800.Top = 0.0!
        Me.txtHasService_800.Visible = False
        Me.txtHasService_800.Width = 0.3857498!
        '
        'txtHasService_830
        '
        Me.txtHasService_830.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_830.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_830.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_830.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_830.DataField = "HasService_830"
        Me.txtHasService_830.Height = 0.1666667!
        Me.txtHasService_830.Left = 3.708333!
        Me.txtHasService_830.Name = "txtHasService_830"
        Me.txtHasService_830.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_830.Tag = "Position=5"
        Me.txtHasService_830.Text = "HasService_830"
        Me.txtHasService_830.Top = 0.0!
        Me.txtHasService_830.Visible = False
        Me.txtHasService_830.Width = 0.375!
        '
        'txtHasService_900
        '
        Me.txtHasService_900.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_900.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_900.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_900.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_900.DataField = "HasService_900"
        Me.txtHasService_900.Height = 0.1666667!
        Me.txtHasService_900.Left = 4.083333!
        Me.txtHasService_900.Name = "txtHasService_900"
        Me.txtHasService_900.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_900.Tag = "Position=6"
        Me.txtHasService_900.Text = "HasService_900"
        Me.txtHasService_900.Top = 0.0!
        Me.txtHasService_900.Visible = False
        Me.txtHasService_900.Width = 0.375!
        '
        'txtHasService_930
        '
        Me.txtHasService_930.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_930.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_930.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_930.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_930.DataField = "HasService_930"
        Me.txtHasService_930.Height = 0.1666667!
        Me.txtHasService_930.Left = 4.458333!
        Me.txtHasService_930.Name = "txtHasService_930"
        Me.txtHasService_930.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_930.Tag = "Position=7"
        Me.txtHasService_930.Text = "HasService_930"
        Me.txtHasService_930.Top = 0.0!
        Me.txtHasService_930.Visible = False
        Me.txtHasService_930.Width = 0.375!
        '
        'txtHasService_1000
        '
        Me.txtHasService_1000.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1000.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1000.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1000.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1000.DataField = "HasService_1000"
        Me.txtHasService_1000.Height = 0.1666667!
        Me.txtHasService_1000.Left = 4.833333!
        Me.txtHasService_1000.Name = "txtHasService_1000"
        Me.txtHasService_1000.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1000.Tag = "Position=8"
        Me.txtHasService_1000.Text = "HasService_1000"
        Me.txtHasService_1000.Top = 0.0!
        Me.txtHasService_1000.Visible = False
        Me.txtHasService_1000.Width = 0.375!
        '
        'txtHasService_1030
        '
        Me.txtHasService_1030.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1030.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1030.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1030.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1030.DataField = "HasService_1030"
        Me.txtHasService_1030.Height = 0.1666667!
        Me.txtHasService_1030.Left = 5.208333!
        Me.txtHasService_1030.Name = "txtHasService_1030"
        Me.txtHasService_1030.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1030.Tag = "Position=9"
        Me.txtHasService_1030.Text = "HasService_1030"
        Me.txtHasService_1030.Top = 0.0!
        Me.txtHasService_1030.Visible = False
        Me.txtHasService_1030.Width = 0.375!
        '
        'txtHasService_1100
        '
        Me.txtHasService_1100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1100.DataField = "HasService_1100"
        Me.txtHasService_1100.Height = 0.1666667!
        Me.txtHasService_1100.Left = 5.583333!
        Me.txtHasService_1100.Name = "txtHasService_1100"
        Me.txtHasService_1100.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1100.Tag = "Position=10"
        Me.txtHasService_1100.Text = "HasService_1100"
        Me.txtHasService_1100.Top = 0.0!
        Me.txtHasService_1100.Visible = False
        Me.txtHasService_1100.Width = 0.375!
        '
        'txtHasService_1130
        '
        Me.txtHasService_1130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1130.DataField = "HasService_1130"
        Me.txtHasService_1130.Height = 0.1666667!
        Me.txtHasService_1130.Left = 5.958333!
        Me.txtHasService_1130.Name = "txtHasService_1130"
        Me.txtHasService_1130.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1130.Tag = "Position=11"
        Me.txtHasService_1130.Text = "HasService_1130"
        Me.txtHasService_1130.Top = 0.0!
        Me.txtHasService_1130.Visible = False
        Me.txtHasService_1130.Width = 0.375!
        '
        'txtHasService_1200
        '
        Me.txtHasService_1200.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1200.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1200.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1200.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1200.DataField = "HasService_1200"
        Me.txtHasService_1200.Height = 0.1666667!
        Me.txtHasService_1200.Left = 6.333333!
        Me.txtHasService_1200.Name = "txtHasService_1200"
        Me.txtHasService_1200.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1200.Tag = "Position=12"
        Me.txtHasService_1200.Text = "HasService_1200"
        Me.txtHasService_1200.Top = 0.0!
        Me.txtHasService_1200.Visible = False
        Me.txtHasService_1200.Width = 0.375!
        '
        'txtHasService_1230
        '
        Me.txtHasService_1230.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1230.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1230.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1230.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1230.DataField = "HasService_1230"
        Me.txtHasService_1230.Height = 0.1666667!
        Me.txtHasService_1230.Left = 6.708333!
        Me.txtHasService_1230.Name = "txtHasService_1230"
        Me.txtHasService_1230.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1230.Tag = "Position=13"
        Me.txtHasService_1230.Text = "HasService_1230"
        Me.txtHasService_1230.Top = 0.0!
        Me.txtHasService_1230.Visible = False
        Me.txtHasService_1230.Width = 0.375!
        '
        'txtHasService_1300
        '
        Me.txtHasService_1300.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1300.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1300.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1300.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1300.DataField = "HasService_1300"
        Me.txtHasService_1300.Height = 0.1666667!
        Me.txtHasService_1300.Left = 7.083333!
        Me.txtHasService_1300.Name = "txtHasService_1300"
        Me.txtHasService_1300.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1300.Tag = "Position=14"
        Me.txtHasService_1300.Text = "HasService_1300"
        Me.txtHasService_1300.Top = 0.0!
        Me.txtHasService_1300.Visible = False
        Me.txtHasService_1300.Width = 0.375!
        '
        'txtHasService_1330
        '
        Me.txtHasService_1330.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1330.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1330.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1330.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1330.DataField = "HasService_1330"
        Me.txtHasService_1330.Height = 0.1666667!
        Me.txtHasService_1330.Left = 7.458333!
        Me.txtHasService_1330.Name = "txtHasService_1330"
        Me.txtHasService_1330.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1330.Tag = "Position=15"
        Me.txtHasService_1330.Text = "HasService_1330"
        Me.txtHasService_1330.Top = 0.0!
        Me.txtHasService_1330.Visible = False
        Me.txtHasService_1330.Width = 0.375!
        '
        'txtHasService_1400
        '
        Me.txtHasService_1400.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1400.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1400.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1400.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1400.DataField = "HasService_1400"
        Me.txtHasService_1400.Height = 0.1666667!
        Me.txtHasService_1400.Left = 7.833333!
        Me.txtHasService_1400.Name = "txtHasService_1400"
        Me.txtHasService_1400.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1400.Tag = "Position=16"
        Me.txtHasService_1400.Text = "HasService_1400"
        Me.txtHasService_1400.Top = 0.0!
        Me.txtHasService_1400.Visible = False
        Me.txtHasService_1400.Width = 0.375!
        '
        'txtHasService_1430
        '
        Me.txtHasService_1430.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1430.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1430.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1430.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1430.DataField = "HasService_1430"
        Me.txtHasService_1430.Height = 0.1666667!
        Me.txtHasService_1430.Left = 8.208333!
        Me.txtHasService_1430.Name = "txtHasService_1430"
        Me.txtHasService_1430.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1430.Tag = "Position=17"
        Me.txtHasService_1430.Text = "HasService_1430"
        Me.txtHasService_1430.Top = 0.0!
        Me.txtHasService_1430.Visible = False
        Me.txtHasService_1430.Width = 0.375!
        '
        'txtHasService_1500
        '
        Me.txtHasService_1500.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1500.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1500.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1500.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1500.DataField = "HasService_1500"
        Me.txtHasService_1500.Height = 0.1666667!
        Me.txtHasService_1500.Left = 8.583333!
        Me.txtHasService_1500.Name = "txtHasService_1500"
        Me.txtHasService_1500.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1500.Tag = "Position=18"
        Me.txtHasService_1500.Text = "HasService_1500"
        Me.txtHasService_1500.Top = 0.0!
        Me.txtHasService_1500.Visible = False
        Me.txtHasService_1500.Width = 0.375!
        '
        'txtHasService_1530
        '
        Me.txtHasService_1530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1530.DataField = "HasService_1530"
        Me.txtHasService_1530.Height = 0.1666667!
        Me.txtHasService_1530.Left = 8.958333!
        Me.txtHasService_1530.Name = "txtHasService_1530"
        Me.txtHasService_1530.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1530.Tag = "Position=19"
        Me.txtHasService_1530.Text = "HasService_1530"
        Me.txtHasService_1530.Top = 0.0!
        Me.txtHasService_1530.Visible = False
        Me.txtHasService_1530.Width = 0.375!
        '
        'txtHasService_1600
        '
        Me.txtHasService_1600.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1600.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1600.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1600.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1600.DataField = "HasService_1600"
        Me.txtHasService_1600.Height = 0.1666667!
        Me.txtHasService_1600.Left = 9.333333!
        Me.txtHasService_1600.Name = "txtHasService_1600"
        Me.txtHasService_1600.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1600.Tag = "Position=20"
        Me.txtHasService_1600.Text = "HasService_1600"
        Me.txtHasService_1600.Top = 0.0!
        Me.txtHasService_1600.Visible = False
        Me.txtHasService_1600.Width = 0.375!
        '
        'txtHasService_1630
        '
        Me.txtHasService_1630.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1630.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1630.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1630.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1630.DataField = "HasService_1630"
        Me.txtHasService_1630.Height = 0.1666667!
        Me.txtHasService_1630.Left = 9.708333!
        Me.txtHasService_1630.Name = "txtHasService_1630"
        Me.txtHasService_1630.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1630.Tag = "Position=21"
        Me.txtHasService_1630.Text = "HasService_1630"
        Me.txtHasService_1630.Top = 0.0!
        Me.txtHasService_1630.Visible = False
        Me.txtHasService_1630.Width = 0.375!
        '
        'txtHasService_1700
        '
        Me.txtHasService_1700.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1700.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1700.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1700.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1700.DataField = "HasService_1700"
        Me.txtHasService_1700.Height = 0.1666667!
        Me.txtHasService_1700.Left = 10.08333!
        Me.txtHasService_1700.Name = "txtHasService_1700"
        Me.txtHasService_1700.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1700.Tag = "Position=22"
        Me.txtHasService_1700.Text = "HasService_1700"
        Me.txtHasService_1700.Top = 0.0!
        Me.txtHasService_1700.Visible = False
        Me.txtHasService_1700.Width = 0.375!
        '
        'txtHasService_1730
        '
        Me.txtHasService_1730.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1730.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1730.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1730.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1730.DataField = "HasService_1730"
        Me.txtHasService_1730.Height = 0.1666667!
        Me.txtHasService_1730.Left = 10.45833!
        Me.txtHasService_1730.Name = "txtHasService_1730"
        Me.txtHasService_1730.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1730.Tag = "Position=23"
        Me.txtHasService_1730.Text = "HasService_1730"
        Me.txtHasService_1730.Top = 0.0!
        Me.txtHasService_1730.Visible = False
        Me.txtHasService_1730.Width = 0.375!
        '
        'txtHasService_1800
        '
        Me.txtHasService_1800.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1800.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1800.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1800.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHasService_1800.DataField = "HasService_1800"
        Me.txtHasService_1800.Height = 0.1666667!
        Me.txtHasService_1800.Left = 10.83333!
        Me.txtHasService_1800.Name = "txtHasService_1800"
        Me.txtHasService_1800.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHasService_1800.Tag = "Position=24"
        Me.txtHasService_1800.Text = "HasService_1800"
        Me.txtHasService_1800.Top = 0.0!
        Me.txtHasService_1800.Visible = False
        Me.txtHasService_1800.Width = 0.375!
        '
        'txt1
        '
        Me.txt1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.DataField = "_630"
        Me.txt1.Height = 0.1666667!
        Me.txt1.Left = 2.208333!
        Me.txt1.Name = "txt1"
        Me.txt1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt1.Tag = "Position=1"
        Me.txt1.Text = "_630"
        Me.txt1.Top = 0.0!
        Me.txt1.Width = 0.375!
        '
        'txt2
        '
        Me.txt2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.DataField = "_700"
        Me.txt2.Height = 0.1666667!
        Me.txt2.Left = 2.583333!
        Me.txt2.Name = "txt2"
        Me.txt2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txt2.Tag = "Position=2"
        Me.txt2.Text = "_700"
        Me.txt2.Top = 0.0!
        Me.txt2.Width = 0.375!
        '
        'txt3
        '
        Me.txt3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.DataField = "_730"
        Me.txt3.Height = 0.1666667!
        Me.txt3.Left = 2.958333!
        Me.txt3.Name = "txt3"
        Me.txt3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt3.Tag = "Position=3"
        Me.txt3.Text = "_730"
        Me.txt3.Top = 0.0!
        Me.txt3.Width = 0.375!
        '
        'txt4
        '
        Me.txt4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.DataField = "_800"
        Me.txt4.Height = 0.1666667!
        Me.txt4.Left = 3.333!
        Me.txt4.Name = "txt4"
        Me.txt4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt4.Tag = "Position=4"
        Me.txt4.Text = "_800"
        Me.txt4.Top = 0.0!
        Me.txt4.Width = 0.3857498!
        '
        'txt5
        '
        Me.txt5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.DataField = "_830"
        Me.txt5.Height = 0.1666667!
        Me.txt5.Left = 3.708333!
        Me.txt5.Name = "txt5"
        Me.txt5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt5.Tag = "Position=5"
        Me.txt5.Text = "_830"
        Me.txt5.Top = 0.0!
        Me.txt5.Width = 0.375!
        '
        'txt6
        '
        Me.txt6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.DataField = "_900"
        Me.txt6.Height = 0.1666667!
        Me.txt6.Left = 4.083333!
        Me.txt6.Name = "txt6"
        Me.txt6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt6.Tag = "Position=6"
        Me.txt6.Text = "_900"
        Me.txt6.Top = 0.0!
        Me.txt6.Width = 0.375!
        '
        'txt7
        '
        Me.txt7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.DataField = "_930"
        Me.txt7.Height = 0.1666667!
        Me.txt7.Left = 4.458333!
        Me.txt7.Name = "txt7"
        Me.txt7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt7.Tag = "Position=7"
        Me.txt7.Text = "_930"
        Me.txt7.Top = 0.0!
        Me.txt7.Width = 0.375!
        '
        'txt8
        '
        Me.txt8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.DataField = "_1000"
        Me.txt8.Height = 0.1666667!
        Me.txt8.Left = 4.833333!
        Me.txt8.Name = "txt8"
        Me.txt8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt8.Tag = "Position=8"
        Me.txt8.Text = "_1000"
        Me.txt8.Top = 0.0!
        Me.txt8.Width = 0.375!
        '
        'txt9
        '
        Me.txt9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.DataField = "_1030"
        Me.txt9.Height = 0.1666667!
        Me.txt9.Left = 5.208333!
        Me.txt9.Name = "txt9"
        Me.txt9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt9.Tag = "Position=9"
        Me.txt9.Text = "_1030"
        Me.txt9.Top = 0.0!
        Me.txt9.Width = 0.375!
        '
        'txt10
        '
        Me.txt10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.DataField = "_1100"
        Me.txt10.Height = 0.1666667!
        Me.txt10.Left = 5.583333!
        Me.txt10.Name = "txt10"
        Me.txt10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt10.Tag = "Position=10"
        Me.txt10.Text = "_1100"
        Me.txt10.Top = 0.0!
        Me.txt10.Width = 0.375!
        '
        'txt11
        '
        Me.txt11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.DataField = "_1130"
        Me.txt11.Height = 0.1666667!
        Me.txt11.Left = 5.958333!
        Me.txt11.Name = "txt11"
        Me.txt11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt11.Tag = "Position=11"
        Me.txt11.Text = "_1130"
        Me.txt11.Top = 0.0!
        Me.txt11.Width = 0.375!
        '
        'txt12
        '
        Me.txt12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.DataField = "_1200"
        Me.txt12.Height = 0.1666667!
        Me.txt12.Left = 6.333333!
        Me.txt12.Name = "txt12"
        Me.txt12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt12.Tag = "Position=12"
        Me.txt12.Text = "_1200"
        Me.txt12.Top = 0.0!
        Me.txt12.Width = 0.375!
        '
        'txt13
        '
        Me.txt13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.DataField = "_1230"
        Me.txt13.Height = 0.1666667!
        Me.txt13.Left = 6.708333!
        Me.txt13.Name = "txt13"
        Me.txt13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt13.Tag = "Position=13"
        Me.txt13.Text = "_1230"
        Me.txt13.Top = 0.0!
        Me.txt13.Width = 0.375!
        '
        'txt14
        '
        Me.txt14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.DataField = "_1300"
        Me.txt14.Height = 0.1666667!
        Me.txt14.Left = 7.083333!
        Me.txt14.Name = "txt14"
        Me.txt14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt14.Tag = "Position=14"
        Me.txt14.Text = "_1300"
        Me.txt14.Top = 0.0!
        Me.txt14.Width = 0.375!
        '
        'txt15
        '
        Me.txt15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.DataField = "_1330"
        Me.txt15.Height = 0.1666667!
        Me.txt15.Left = 7.458333!
        Me.txt15.Name = "txt15"
        Me.txt15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt15.Tag = "Position=15"
        Me.txt15.Text = "_1330"
        Me.txt15.Top = 0.0!
        Me.txt15.Width = 0.375!
        '
        'txt16
        '
        Me.txt16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.DataField = "_1400"
        Me.txt16.Height = 0.1666667!
        Me.txt16.Left = 7.833333!
        Me.txt16.Name = "txt16"
        Me.txt16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt16.Tag = "Position=16"
        Me.txt16.Text = "_1400"
        Me.txt16.Top = 0.0!
        Me.txt16.Width = 0.375!
        '
        'txt17
        '
        Me.txt17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.DataField = "_1430"
        Me.txt17.Height = 0.1666667!
        Me.txt17.Left = 8.208333!
        Me.txt17.Name = "txt17"
        Me.txt17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt17.Tag = "Position=17"
        Me.txt17.Text = "_1430"
        Me.txt17.Top = 0.0!
        Me.txt17.Width = 0.375!
        '
        'txt18
        '
        Me.txt18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.DataField = "_1500"
        Me.txt18.Height = 0.1666667!
        Me.txt18.Left = 8.583333!
        Me.txt18.Name = "txt18"
        Me.txt18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt18.Tag = "Position=18"
        Me.txt18.Text = "_1500"
        Me.txt18.Top = 0.0!
        Me.txt18.Width = 0.375!
        '
        'txt19
        '
        Me.txt19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.DataField = "_1530"
        Me.txt19.Height = 0.1666667!
        Me.txt19.Left = 8.958333!
        Me.txt19.Name = "txt19"
        Me.txt19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt19.Tag = "Position=19"
        Me.txt19.Text = "_1530"
        Me.txt19.Top = 0.0!
        Me.txt19.Width = 0.375!
        '
        'txt20
        '
        Me.txt20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.DataField = "_1600"
        Me.txt20.Height = 0.1666667!
        Me.txt20.Left = 9.333333!
        Me.txt20.Name = "txt20"
        Me.txt20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt20.Tag = "Position=20"
        Me.txt20.Text = "_1600"
        Me.txt20.Top = 0.0!
        Me.txt20.Width = 0.375!
        '
        'txt21
        '
        Me.txt21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.DataField = "_1630"
        Me.txt21.Height = 0.1666667!
        Me.txt21.Left = 9.708333!
        Me.txt21.Name = "txt21"
        Me.txt21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt21.Tag = "Position=21"
        Me.txt21.Text = "_1630"
        Me.txt21.Top = 0.0!
        Me.txt21.Width = 0.375!
        '
        'txt22
        '
        Me.txt22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt22.DataField = "_1700"
        Me.txt22.Height = 0.1666667!
        Me.txt22.Left = 10.08333!
        Me.txt22.Name = "txt22"
        Me.txt22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt22.Tag = "Position=22"
        Me.txt22.Text = "_1700"
        Me.txt22.Top = 0.0!
        Me.txt22.Width = 0.375!
        '
        'txt23
        '
        Me.txt23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt23.DataField = "_1730"
        Me.txt23.Height = 0.1666667!
        Me.txt23.Left = 10.45833!
        Me.txt23.Name = "txt23"
        Me.txt23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt23.Tag = "Position=23"
        Me.txt23.Text = "_1730"
        Me.txt23.Top = 0.0!
        Me.txt23.Width = 0.375!
        '
        'txt24
        '
        Me.txt24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt24.DataField = "_1800"
        Me.txt24.Height = 0.1666667!
        Me.txt24.Left = 10.83333!
        Me.txt24.Name = "txt24"
        Me.txt24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt24.Tag = "Position=24"
        Me.txt24.Text = "_1800"
        Me.txt24.Top = 0.0!
        Me.txt24.Width = 0.375!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "SortBy"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.042!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "SortBy"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 2.166!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line32})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 8.083!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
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
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: normal; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 4.552!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 11.17708!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 11.17708!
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
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.CanGrow = False
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider, Me.Label231, Me.txtClassroom, Me.Text463, Me.txtClassroomID})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.9167!
        Me.ClassroomIDHeader.KeepTogether = True
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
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
        Me.txtProvider.Width = 11.20833!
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
        Me.Label231.Width = 11.20833!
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
        Me.txtClassroom.Width = 11.20833!
        '
        'Text463
        '
        Me.Text463.DataField = "DayDate"
        Me.Text463.Height = 0.2083333!
        Me.Text463.Left = 0.04166668!
        Me.Text463.Name = "Text463"
        Me.Text463.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: center"
        Me.Text463.Tag = ""
        Me.Text463.Text = "DayDate"
        Me.Text463.Top = 0.01041667!
        Me.Text463.Width = 11.20833!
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
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.CanGrow = False
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label433, Me.Label426, Me.txtMaximumEnrollment, Me.Label429, Me.Text431, Me.txtFooterFlag, Me.Text428, Me.txtTypeID_Footer})
        Me.ClassroomIDFooter.Height = 0.2917!
        Me.ClassroomIDFooter.KeepTogether = True
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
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
        'txtTypeID_Footer
        '
        Me.txtTypeID_Footer.DataField = "TypeID"
        Me.txtTypeID_Footer.Height = 0.1666667!
        Me.txtTypeID_Footer.Left = 8.906!
        Me.txtTypeID_Footer.Name = "txtTypeID_Footer"
        Me.txtTypeID_Footer.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtTypeID_Footer.Tag = ""
        Me.txtTypeID_Footer.Text = "TypeID"
        Me.txtTypeID_Footer.Top = 0.083!
        Me.txtTypeID_Footer.Visible = False
        Me.txtTypeID_Footer.Width = 0.7083333!
        '
        'TypeIDHeader
        '
        Me.TypeIDHeader.CanGrow = False
        Me.TypeIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblChildName, Me.Label435, Me.Label373, Me.Label371, Me.Label370, Me.Label369, Me.Label368, Me.Label367, Me.Label366, Me.Label365, Me.Label364, Me.Label363, Me.Label362, Me.Label361, Me.Label360, Me.Label359, Me.Label358, Me.Label357, Me.Label356, Me.Label355, Me.Label354, Me.Label353, Me.Label314, Me.Label313, Me.Label312, Me.lblTeacherName, Me.txtTypeID, Me.lblChildren, Me.lblTeacher})
        Me.TypeIDHeader.DataField = "TypeID"
        Me.TypeIDHeader.Height = 0.4583834!
        Me.TypeIDHeader.KeepTogether = True
        Me.TypeIDHeader.Name = "TypeIDHeader"
        '
        'lblChildName
        '
        Me.lblChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Height = 0.1666667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0.04166668!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.2916667!
        Me.lblChildName.Width = 2.166667!
        '
        'Label435
        '
        Me.Label435.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label435.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label435.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label435.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label435.Height = 0.1666667!
        Me.Label435.HyperLink = Nothing
        Me.Label435.Left = 10.83333!
        Me.Label435.Name = "Label435"
        Me.Label435.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label435.Tag = ""
        Me.Label435.Text = "6:00"
        Me.Label435.Top = 0.2916667!
        Me.Label435.Width = 0.375!
        '
        'Label373
        '
        Me.Label373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label373.Height = 0.1666667!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 10.45833!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label373.Tag = ""
        Me.Label373.Text = "5:30"
        Me.Label373.Top = 0.2916667!
        Me.Label373.Width = 0.375!
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 10.08333!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label371.Tag = ""
        Me.Label371.Text = "5:00"
        Me.Label371.Top = 0.2916667!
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
        Me.Label370.Left = 9.708333!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label370.Tag = ""
        Me.Label370.Text = "4:30"
        Me.Label370.Top = 0.2916667!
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
        Me.Label369.Left = 9.333333!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label369.Tag = ""
        Me.Label369.Text = "4:00"
        Me.Label369.Top = 0.2916667!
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
        Me.Label368.Left = 8.958333!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label368.Tag = ""
        Me.Label368.Text = "3:30"
        Me.Label368.Top = 0.2916667!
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
        Me.Label367.Left = 8.583333!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label367.Tag = ""
        Me.Label367.Text = "3:00"
        Me.Label367.Top = 0.2916667!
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
        Me.Label366.Left = 8.208333!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label366.Tag = ""
        Me.Label366.Text = "2:30"
        Me.Label366.Top = 0.2916667!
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
        Me.Label365.Left = 7.833333!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label365.Tag = ""
        Me.Label365.Text = "2:00"
        Me.Label365.Top = 0.2916667!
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
        Me.Label364.Left = 7.458333!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label364.Tag = ""
        Me.Label364.Text = "1:30"
        Me.Label364.Top = 0.2916667!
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
        Me.Label363.Left = 7.083333!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label363.Tag = ""
        Me.Label363.Text = "1:00"
        Me.Label363.Top = 0.2916667!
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
        Me.Label362.Left = 6.708333!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label362.Tag = ""
        Me.Label362.Text = "12:30"
        Me.Label362.Top = 0.2916667!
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
        Me.Label361.Left = 6.333333!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label361.Tag = ""
        Me.Label361.Text = "12:00"
        Me.Label361.Top = 0.2916667!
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
        Me.Label360.Left = 5.958333!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label360.Tag = ""
        Me.Label360.Text = "11:30"
        Me.Label360.Top = 0.2916667!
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
        Me.Label359.Left = 5.583333!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label359.Tag = ""
        Me.Label359.Text = "11:00"
        Me.Label359.Top = 0.2916667!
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
        Me.Label358.Left = 5.208333!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label358.Tag = ""
        Me.Label358.Text = "10:30"
        Me.Label358.Top = 0.2916667!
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
        Me.Label357.Left = 4.833333!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label357.Tag = ""
        Me.Label357.Text = "10:00"
        Me.Label357.Top = 0.2916667!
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
        Me.Label356.Left = 4.458333!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label356.Tag = ""
        Me.Label356.Text = "9:30"
        Me.Label356.Top = 0.2916667!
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
        Me.Label355.Left = 4.083333!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label355.Tag = ""
        Me.Label355.Text = "9:00"
        Me.Label355.Top = 0.2916667!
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
        Me.Label354.Left = 3.708333!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label354.Tag = ""
        Me.Label354.Text = "8:30"
        Me.Label354.Top = 0.2916667!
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
        Me.Label353.Left = 3.333333!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label353.Tag = ""
        Me.Label353.Text = "8:00"
        Me.Label353.Top = 0.2916667!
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
        Me.Label314.Left = 2.958333!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label314.Tag = ""
        Me.Label314.Text = "7:30"
        Me.Label314.Top = 0.2916667!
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
        Me.Label313.Left = 2.583333!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label313.Tag = ""
        Me.Label313.Text = "7:00"
        Me.Label313.Top = 0.2916667!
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
        Me.Label312.Left = 2.208333!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label312.Tag = ""
        Me.Label312.Text = "6:30"
        Me.Label312.Top = 0.2916667!
        Me.Label312.Width = 0.375!
        '
        'lblTeacherName
        '
        Me.lblTeacherName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Height = 0.1666667!
        Me.lblTeacherName.HyperLink = Nothing
        Me.lblTeacherName.Left = 0.04200006!
        Me.lblTeacherName.Name = "lblTeacherName"
        Me.lblTeacherName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblTeacherName.Tag = ""
        Me.lblTeacherName.Text = " Teacher Name"
        Me.lblTeacherName.Top = 0.292!
        Me.lblTeacherName.Width = 2.166667!
        '
        'txtTypeID
        '
        Me.txtTypeID.DataField = "TypeID"
        Me.txtTypeID.Height = 0.1666667!
        Me.txtTypeID.Left = 2.791667!
        Me.txtTypeID.Name = "txtTypeID"
        Me.txtTypeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtTypeID.Tag = ""
        Me.txtTypeID.Text = "TypeID"
        Me.txtTypeID.Top = 0.04166668!
        Me.txtTypeID.Visible = False
        Me.txtTypeID.Width = 0.7083333!
        '
        'lblChildren
        '
        Me.lblChildren.Height = 0.1666667!
        Me.lblChildren.HyperLink = Nothing
        Me.lblChildren.Left = 0.04166668!
        Me.lblChildren.Name = "lblChildren"
        Me.lblChildren.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblChildren.Tag = ""
        Me.lblChildren.Text = "Children"
        Me.lblChildren.Top = 0.08333334!
        Me.lblChildren.Width = 2.208333!
        '
        'lblTeacher
        '
        Me.lblTeacher.Height = 0.1666667!
        Me.lblTeacher.HyperLink = Nothing
        Me.lblTeacher.Left = 0.04166668!
        Me.lblTeacher.Name = "lblTeacher"
        Me.lblTeacher.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblTeacher.Tag = ""
        Me.lblTeacher.Text = "Teachers Available"
        Me.lblTeacher.Top = 0.08333334!
        Me.lblTeacher.Width = 2.208333!
        '
        'TypeIDFooter
        '
        Me.TypeIDFooter.CanGrow = False
        Me.TypeIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label530, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24})
        Me.TypeIDFooter.Height = 0.1667!
        Me.TypeIDFooter.KeepTogether = True
        Me.TypeIDFooter.Name = "TypeIDFooter"
        '
        'Label530
        '
        Me.Label530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label530.Height = 0.1666667!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.042!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label530.Tag = ""
        Me.Label530.Text = "Hourly Subtotals"
        Me.Label530.Top = 0.0!
        Me.Label530.Width = 2.166!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "_630"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 2.208!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox1.SummaryGroup = "TypeIDHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = "Position=1"
        Me.TextBox1.Text = "_630"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.375!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "_700"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 2.583!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox2.SummaryGroup = "TypeIDHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = "Position=2"
        Me.TextBox2.Text = "_700"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.375!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "_730"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 2.958!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox3.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox3.SummaryGroup = "TypeIDHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = "Position=3"
        Me.TextBox3.Text = "_730"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.375!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "_800"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 3.333!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox4.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox4.SummaryGroup = "TypeIDHeader"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Tag = "Position=4"
        Me.TextBox4.Text = "_800"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.3854167!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "_830"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 3.708!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox5.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox5.SummaryGroup = "TypeIDHeader"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = "Position=5"
        Me.TextBox5.Text = "_830"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.375!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "_900"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 4.083!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox6.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox6.SummaryGroup = "TypeIDHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = "Position=6"
        Me.TextBox6.Text = "_900"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.375!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "_930"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 4.458!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox7.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox7.SummaryGroup = "TypeIDHeader"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Tag = "Position=7"
        Me.TextBox7.Text = "_930"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.375!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "_1000"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 4.833!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox8.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox8.SummaryGroup = "TypeIDHeader"
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Tag = "Position=8"
        Me.TextBox8.Text = "_1000"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.375!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "_1030"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 5.208!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox9.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox9.SummaryGroup = "TypeIDHeader"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Tag = "Position=9"
        Me.TextBox9.Text = "_1030"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.375!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "_1100"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.583!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox10.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox10.SummaryGroup = "TypeIDHeader"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = "Position=10"
        Me.TextBox10.Text = "_1100"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.375!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "_1130"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 5.958!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox11.SummaryGroup = "TypeIDHeader"
        Me.TextBox11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox11.Tag = "Position=11"
        Me.TextBox11.Text = "_1130"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.375!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "_1200"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 6.333!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox12.SummaryGroup = "TypeIDHeader"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = "Position=12"
        Me.TextBox12.Text = "_1200"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.375!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "_1230"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 6.708!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox13.SummaryGroup = "TypeIDHeader"
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox13.Tag = "Position=13"
        Me.TextBox13.Text = "_1230"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.375!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.DataField = "_1300"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 7.083!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox14.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox14.SummaryGroup = "TypeIDHeader"
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Tag = "Position=14"
        Me.TextBox14.Text = "_1300"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.375!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.DataField = "_1330"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 7.458!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox15.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox15.SummaryGroup = "TypeIDHeader"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Tag = "Position=15"
        Me.TextBox15.Text = "_1330"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.375!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.DataField = "_1400"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 7.833!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox16.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox16.SummaryGroup = "TypeIDHeader"
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox16.Tag = "Position=16"
        Me.TextBox16.Text = "_1400"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.375!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.DataField = "_1430"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 8.208!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox17.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox17.SummaryGroup = "TypeIDHeader"
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = "Position=17"
        Me.TextBox17.Text = "_1430"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.375!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.DataField = "_1500"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 8.583!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox18.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox18.SummaryGroup = "TypeIDHeader"
        Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox18.Tag = "Position=18"
        Me.TextBox18.Text = "_1500"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.375!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "_1530"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 8.958!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox19.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox19.SummaryGroup = "TypeIDHeader"
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox19.Tag = "Position=19"
        Me.TextBox19.Text = "_1530"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.375!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.DataField = "_1600"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 9.333!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox20.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox20.SummaryGroup = "TypeIDHeader"
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox20.Tag = "Position=20"
        Me.TextBox20.Text = "_1600"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.375!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.DataField = "_1630"
        Me.TextBox21.Height = 0.1666667!
        Me.TextBox21.Left = 9.708!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox21.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox21.SummaryGroup = "TypeIDHeader"
        Me.TextBox21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox21.Tag = "Position=21"
        Me.TextBox21.Text = "_1630"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.375!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.DataField = "_1700"
        Me.TextBox22.Height = 0.1666667!
        Me.TextBox22.Left = 10.083!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox22.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox22.SummaryGroup = "TypeIDHeader"
        Me.TextBox22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox22.Tag = "Position=22"
        Me.TextBox22.Text = "_1700"
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.375!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.DataField = "_1730"
        Me.TextBox23.Height = 0.1666667!
        Me.TextBox23.Left = 10.458!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox23.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox23.SummaryGroup = "TypeIDHeader"
        Me.TextBox23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox23.Tag = "Position=23"
        Me.TextBox23.Text = "_1730"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.375!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.DataField = "_1800"
        Me.TextBox24.Height = 0.1666667!
        Me.TextBox24.Left = 10.833!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox24.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox24.SummaryGroup = "TypeIDHeader"
        Me.TextBox24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox24.Tag = "Position=24"
        Me.TextBox24.Text = "_1800"
        Me.TextBox24.Top = 0.0!
        Me.TextBox24.Width = 0.375!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'HourlyChildCountReport_ElmeVik
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2" &
    "000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptHourlyChildCount_ElmeVik]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 11.2917!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CalendarDateHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.DayDateHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.TypeIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.TypeIDFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.DayDateFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.CalendarDateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtHasService_630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_730, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_800, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_830, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_900, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_930, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1030, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1730, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService_1800, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximumEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooterFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeID_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblTeacherName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeacher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
