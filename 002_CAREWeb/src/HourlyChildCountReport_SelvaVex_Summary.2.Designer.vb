Partial Class HourlyChildCountReport_SelvaVex_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.txt0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text463 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtMaximumEnrollment21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaximumEnrollment0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDifference21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label426 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TypeIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildren = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTeacherName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTeacher = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TypeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box1117 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1115 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1114 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1113 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1112 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1111 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1110 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1109 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1108 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1107 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1106 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1105 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1104 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1103 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1102 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1101 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1100 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1099 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1098 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1097 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1149 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1096 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1054 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1053 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1052 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1051 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1050 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1049 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1048 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1047 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1046 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1045 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1044 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1043 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1033 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1148 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1034 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1035 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1036 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1037 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1038 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1039 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1040 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1041 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1042 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblHourlyChildrenEnrolled = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTeachersEnrolled = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.tot0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.tot21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DayDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DayDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txt0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximumEnrollment0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDifference21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeacherName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeacher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHourlyChildrenEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeachersEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtClassroom, Me.txt1, Me.txt2, Me.txt3, Me.txt4, Me.txt5, Me.txt6, Me.txt7, Me.txt8, Me.txt9, Me.txt10, Me.txt11, Me.txt12, Me.txt13, Me.txt14, Me.txt15, Me.txt16, Me.txt17, Me.txt18, Me.txt19, Me.txt20, Me.txt21, Me.txt0})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtClassroom
        '
        Me.txtClassroom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassroom.DataField = "Classname"
        Me.txtClassroom.Height = 0.1666667!
        Me.txtClassroom.Left = 0.042!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "Classname"
        Me.txtClassroom.Top = 0!
        Me.txtClassroom.Width = 1.968!
        '
        'txt1
        '
        Me.txt1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt1.DataField = "_730"
        Me.txt1.Height = 0.1666667!
        Me.txt1.Left = 2.373!
        Me.txt1.Name = "txt1"
        Me.txt1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt1.Tag = "Position=1"
        Me.txt1.Text = "_730"
        Me.txt1.Top = 0!
        Me.txt1.Width = 0.3874168!
        '
        'txt2
        '
        Me.txt2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt2.DataField = "_800"
        Me.txt2.Height = 0.1666667!
        Me.txt2.Left = 2.760417!
        Me.txt2.Name = "txt2"
        Me.txt2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt2.Tag = "Position=2"
        Me.txt2.Text = "_800"
        Me.txt2.Top = 0!
        Me.txt2.Width = 0.375!
        '
        'txt3
        '
        Me.txt3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt3.DataField = "_830"
        Me.txt3.Height = 0.1666667!
        Me.txt3.Left = 3.135417!
        Me.txt3.Name = "txt3"
        Me.txt3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt3.Tag = "Position=3"
        Me.txt3.Text = "_830"
        Me.txt3.Top = 0!
        Me.txt3.Width = 0.375!
        '
        'txt4
        '
        Me.txt4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt4.DataField = "_900"
        Me.txt4.Height = 0.1666667!
        Me.txt4.Left = 3.510417!
        Me.txt4.Name = "txt4"
        Me.txt4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt4.Tag = "Position=4"
        Me.txt4.Text = "_900"
        Me.txt4.Top = 0!
        Me.txt4.Width = 0.375!
        '
        'txt5
        '
        Me.txt5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt5.DataField = "_930"
        Me.txt5.Height = 0.1666667!
        Me.txt5.Left = 3.885417!
        Me.txt5.Name = "txt5"
        Me.txt5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt5.Tag = "Position=5"
        Me.txt5.Text = "_930"
        Me.txt5.Top = 0!
        Me.txt5.Width = 0.375!
        '
        'txt6
        '
        Me.txt6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt6.DataField = "_1000"
        Me.txt6.Height = 0.1666667!
        Me.txt6.Left = 4.260417!
        Me.txt6.Name = "txt6"
        Me.txt6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt6.Tag = "Position=6"
        Me.txt6.Text = "_1000"
        Me.txt6.Top = 0!
        Me.txt6.Width = 0.375!
        '
        'txt7
        '
        Me.txt7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt7.DataField = "_1030"
        Me.txt7.Height = 0.1666667!
        Me.txt7.Left = 4.635417!
        Me.txt7.Name = "txt7"
        Me.txt7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt7.Tag = "Position=7"
        Me.txt7.Text = "_1030"
        Me.txt7.Top = 0!
        Me.txt7.Width = 0.375!
        '
        'txt8
        '
        Me.txt8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt8.DataField = "_1100"
        Me.txt8.Height = 0.1666667!
        Me.txt8.Left = 5.010417!
        Me.txt8.Name = "txt8"
        Me.txt8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt8.Tag = "Position=8"
        Me.txt8.Text = "_1100"
        Me.txt8.Top = 0!
        Me.txt8.Width = 0.375!
        '
        'txt9
        '
        Me.txt9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt9.DataField = "_1130"
        Me.txt9.Height = 0.1666667!
        Me.txt9.Left = 5.385417!
        Me.txt9.Name = "txt9"
        Me.txt9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt9.Tag = "Position=9"
        Me.txt9.Text = "_1130"
        Me.txt9.Top = 0!
        Me.txt9.Width = 0.375!
        '
        'txt10
        '
        Me.txt10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt10.DataField = "_1200"
        Me.txt10.Height = 0.1666667!
        Me.txt10.Left = 5.760417!
        Me.txt10.Name = "txt10"
        Me.txt10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt10.Tag = "Position=10"
        Me.txt10.Text = "_1200"
        Me.txt10.Top = 0!
        Me.txt10.Width = 0.3854167!
        '
        'txt11
        '
        Me.txt11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt11.DataField = "_1230"
        Me.txt11.Height = 0.1666667!
        Me.txt11.Left = 6.145833!
        Me.txt11.Name = "txt11"
        Me.txt11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt11.Tag = "Position=11"
        Me.txt11.Text = "_1230"
        Me.txt11.Top = 0!
        Me.txt11.Width = 0.375!
        '
        'txt12
        '
        Me.txt12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt12.DataField = "_1300"
        Me.txt12.Height = 0.1666667!
        Me.txt12.Left = 6.5!
        Me.txt12.Name = "txt12"
        Me.txt12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt12.Tag = "Position=12"
        Me.txt12.Text = "_1300"
        Me.txt12.Top = 0!
        Me.txt12.Width = 0.3850002!
        '
        'txt13
        '
        Me.txt13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt13.DataField = "_1330"
        Me.txt13.Height = 0.1666667!
        Me.txt13.Left = 6.885!
        Me.txt13.Name = "txt13"
        Me.txt13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt13.Tag = "Position=13"
        Me.txt13.Text = "_1330"
        Me.txt13.Top = 0!
        Me.txt13.Width = 0.3754168!
        '
        'txt14
        '
        Me.txt14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt14.DataField = "_1400"
        Me.txt14.Height = 0.1666667!
        Me.txt14.Left = 7.260417!
        Me.txt14.Name = "txt14"
        Me.txt14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt14.Tag = "Position=14"
        Me.txt14.Text = "_1400"
        Me.txt14.Top = 0!
        Me.txt14.Width = 0.375!
        '
        'txt15
        '
        Me.txt15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt15.DataField = "_1430"
        Me.txt15.Height = 0.1666667!
        Me.txt15.Left = 7.635417!
        Me.txt15.Name = "txt15"
        Me.txt15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt15.Tag = "Position=15"
        Me.txt15.Text = "_1430"
        Me.txt15.Top = 0!
        Me.txt15.Width = 0.375!
        '
        'txt16
        '
        Me.txt16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt16.DataField = "_1500"
        Me.txt16.Height = 0.1666667!
        Me.txt16.Left = 8.010417!
        Me.txt16.Name = "txt16"
        Me.txt16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt16.Tag = "Position=16"
        Me.txt16.Text = "_1500"
        Me.txt16.Top = 0!
        Me.txt16.Width = 0.375!
        '
        'txt17
        '
        Me.txt17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt17.DataField = "_1530"
        Me.txt17.Height = 0.1666667!
        Me.txt17.Left = 8.385417!
        Me.txt17.Name = "txt17"
        Me.txt17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt17.Tag = "Position=17"
        Me.txt17.Text = "_1530"
        Me.txt17.Top = 0!
        Me.txt17.Width = 0.375!
        '
        'txt18
        '
        Me.txt18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt18.DataField = "_1600"
        Me.txt18.Height = 0.1666667!
        Me.txt18.Left = 8.760417!
        Me.txt18.Name = "txt18"
        Me.txt18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt18.Tag = "Position=18"
        Me.txt18.Text = "_1600"
        Me.txt18.Top = 0!
        Me.txt18.Width = 0.375!
        '
        'txt19
        '
        Me.txt19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt19.DataField = "_1630"
        Me.txt19.Height = 0.1666667!
        Me.txt19.Left = 9.135417!
        Me.txt19.Name = "txt19"
        Me.txt19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt19.Tag = "Position=19"
        Me.txt19.Text = "_1630"
        Me.txt19.Top = 0!
        Me.txt19.Width = 0.375!
        '
        'txt20
        '
        Me.txt20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt20.DataField = "_1700"
        Me.txt20.Height = 0.1666667!
        Me.txt20.Left = 9.510417!
        Me.txt20.Name = "txt20"
        Me.txt20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt20.Tag = "Position=20"
        Me.txt20.Text = "_1700"
        Me.txt20.Top = 0!
        Me.txt20.Width = 0.375!
        '
        'txt21
        '
        Me.txt21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt21.DataField = "_1730"
        Me.txt21.Height = 0.1666667!
        Me.txt21.Left = 9.885417!
        Me.txt21.Name = "txt21"
        Me.txt21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt21.Tag = "Position=21"
        Me.txt21.Text = "_1730"
        Me.txt21.Top = 0!
        Me.txt21.Width = 0.375!
        '
        'txt0
        '
        Me.txt0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt0.DataField = "_700"
        Me.txt0.Height = 0.1666667!
        Me.txt0.Left = 2.0!
        Me.txt0.Name = "txt0"
        Me.txt0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txt0.Tag = "Position=0"
        Me.txt0.Text = "_700"
        Me.txt0.Top = 0!
        Me.txt0.Width = 0.375!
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
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; " &
    "font-weight: normal"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
