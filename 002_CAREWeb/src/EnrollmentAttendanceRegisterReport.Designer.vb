Partial Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomTeacherName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text181 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text96 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text98 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text99 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text100 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text101 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text102 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text103 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text104 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text106 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text110 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDaysOfAttendance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text116 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text117 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text118 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text119 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text120 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line121 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line122 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line123 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line124 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line125 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text162 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text182 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text183 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text184 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text185 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line186 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtDay37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDay34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line66 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblDaysOfEnrollment = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDay3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDay10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line172 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDay38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomTeacherNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomTeacherNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.EnrollmentAttendanceRegisterTotalsReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtVoucherDateStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtServStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomTeacherName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysOfAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaysOfEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1449999!
        Me.TextBox7.Left = 0.0523333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 5.25pt; font-weight: bold; text-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "*First Day of enrollment where child has either LOA, absence, or center closed"
        Me.TextBox7.Top = 1.25!
        Me.TextBox7.Width = 2.864!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.155!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0523333!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = ""
        Me.Label73.Top = 1.25!
        Me.Label73.Width = 2.875!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.698333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Transferred Site"
        Me.Label8.Top = 1.125!
        Me.Label8.Width = 1.229167!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.490333!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = " TS"
        Me.Label7.Top = 1.125!
        Me.Label7.Width = 0.2083333!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.802!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "ENROLLMENT AND ATTENDANCE REGISTER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label10.Top = 0.07300001!
        Me.Label10.Width = 2.75!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.802!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2813333!
        Me.txtAgencyName.Width = 2.75!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.260333!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "CENTER:"
        Me.Label12.Top = 0.07300001!
        Me.Label12.Width = 0.7916667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.260333!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "TEACHER:"
        Me.Label13.Top = 0.698!
        Me.Label13.Width = 0.7916667!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.260333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "MONTH:"
        Me.Label14.Top = 0.9063333!
        Me.Label14.Width = 0.7916667!
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.White
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 1.177!
        Me.Box18.Left = 0.052!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box18.Tag = ""
        Me.Box18.Top = 0.07300001!
        Me.Box18.Width = 1.4375!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.052!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: Black; color: White; font-size: 7pt; font-weight: bold; text-ali" &
    "gn: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "          KEY"
        Me.Label19.Top = 0.07300001!
        Me.Label19.Width = 2.875333!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.1353333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.052!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = " T"
        Me.Label20.Top = 0.2396667!
        Me.Label20.Width = 0.2083333!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.135!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.2603333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = " Transfer"
        Me.Label21.Top = 0.2396667!
        Me.Label21.Width = 1.229167!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.125!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.052!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = " A"
        Me.Label22.Top = 0.375!
        Me.Label22.Width = 0.2083333!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.1246667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.2603333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = " Absent- Excused"
        Me.Label23.Top = 0.375!
        Me.Label23.Width = 1.229167!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.1246666!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.052!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = " U"
        Me.Label24.Top = 0.5!
        Me.Label24.Width = 0.2083333!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.1246666!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.2603333!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = " Absent- Unexcused"
        Me.Label25.Top = 0.5!
        Me.Label25.Width = 1.229167!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.1246666!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.052!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = " E"
        Me.Label26.Top = 0.625!
        Me.Label26.Width = 0.2083333!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1246666!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.2603333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = " First Day of Enrollment"
        Me.Label27.Top = 0.625!
        Me.Label27.Width = 1.229167!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.1246666!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.052!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = " L"
        Me.Label28.Top = 0.75!
        Me.Label28.Width = 0.2083333!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.1246666!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.2603333!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = " Last Day of Enrollment"
        Me.Label29.Top = 0.75!
        Me.Label29.Width = 1.229167!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.1246666!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.052!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = " B"
        Me.Label30.Top = 0.875!
        Me.Label30.Width = 0.2083333!
        '
        'Label31
        '
        Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.1246666!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.2603333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = " Best Interest Day"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
