Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Data

Partial Public Class AttendanceEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim oleDBDataSource18 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceEnrollmentReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAttendanceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduledHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtActualHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVariance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialNeed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimePlus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAbesenceReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThreeQuarterTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHalfTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text321 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text322 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text323 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text324 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line204 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAppliedAdjustmentFactors = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupDesignationHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox80 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupDesignationFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGroupDesignationTotalAdjustedDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimePlusAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimeAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThreeQuarterTimeAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHalfTimeAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildTotalAdjustedDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildFullTimePlusAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildFullTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHalfTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox79 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblClassroomTotalAdjustedDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomFullTimePlusAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomFullTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomHalfTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox78 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProviderTotalAdjustedDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderFullTimePlusAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderFullTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderHalfTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox77 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProgramTotalAdjustedDays = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox61 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox65 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox66 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox67 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox68 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFullTimePlusAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramFullTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramHalfTimeAdjustedDaysTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramNameGroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameGroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttendanceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduledHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActualHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVariance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialNeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbesenceReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppliedAdjustmentFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGroupDesignationTotalAdjustedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupDesignationFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupDeThreeQuartersAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupDesignationHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimePlusAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThreeQuarterTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHalfTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildTotalAdjustedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClassroomTotalAdjustedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderTotalAdjustedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramTotalAdjustedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtAttendanceDate, Me.txtScheduledHours, Me.txtActualHours, Me.txtVariance, Me.txtProgramName, Me.txtSpecialNeed, Me.txtFullTimePlus, Me.txtAbesenceReason, Me.txtFullTime, Me.txtThreeQuarterTime, Me.txtHalfTime, Me.Text321, Me.Text322, Me.Text323, Me.Text324})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.7076389!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.739583!
        '
        'txtAttendanceDate
        '
        Me.txtAttendanceDate.DataField = "AttendanceDate"
        Me.txtAttendanceDate.Height = 0.1666667!
        Me.txtAttendanceDate.Left = 0.005!
        Me.txtAttendanceDate.Name = "txtAttendanceDate"
        Me.txtAttendanceDate.OutputFormat = resources.GetString("txtAttendanceDate.OutputFormat")
        Me.txtAttendanceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtAttendanceDate.Tag = ""
        Me.txtAttendanceDate.Text = "AttendanceDate"
        Me.txtAttendanceDate.Top = 0.0!
        Me.txtAttendanceDate.Width = 0.6243055!
        '
        'txtScheduledHours
        '
        Me.txtScheduledHours.DataField = "ScheduledHours"
        Me.txtScheduledHours.Height = 0.1666667!
        Me.txtScheduledHours.Left = 7.625!
        Me.txtScheduledHours.Name = "txtScheduledHours"
        Me.txtScheduledHours.OutputFormat = resources.GetString("txtScheduledHours.OutputFormat")
        Me.txtScheduledHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center"
        Me.txtScheduledHours.Tag = ""
        Me.txtScheduledHours.Text = "ScheduledHours"
        Me.txtScheduledHours.Top = 0.0!
        Me.txtScheduledHours.Width = 0.6451389!
        '
        'txtActualHours
        '
        Me.txtActualHours.DataField = "ActualHours"
        Me.txtActualHours.Height = 0.1666667!
        Me.txtActualHours.Left = 8.270833!
        Me.txtActualHours.Name = "txtActualHours"
        Me.txtActualHours.OutputFormat = resources.GetString("txtActualHours.OutputFormat")
        Me.txtActualHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center"
        Me.txtActualHours.Tag = ""
        Me.txtActualHours.Text = "ActualHours"
        Me.txtActualHours.Top = 0.0!
        Me.txtActualHours.Width = 0.6347222!
        '
        'txtVariance
        '
        Me.txtVariance.DataField = "DailyVariance"
        Me.txtVariance.Height = 0.1666667!
        Me.txtVariance.Left = 8.90625!
        Me.txtVariance.Name = "txtVariance"
        Me.txtVariance.OutputFormat = resources.GetString("txtVariance.OutputFormat")
        Me.txtVariance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center"
        Me.txtVariance.Tag = ""
        Me.txtVariance.Text = "DailyVariance"
        Me.txtVariance.Top = 0.0!
        Me.txtVariance.Width = 0.5305555!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 2.4625!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.0!
        Me.txtProgramName.Width = 1.457639!
        '
        'txtSpecialNeed
        '
        Me.txtSpecialNeed.DataField = "SpecialNeeds"
        Me.txtSpecialNeed.Height = 0.1666667!
        Me.txtSpecialNeed.Left = 3.915972!
        Me.txtSpecialNeed.Name = "txtSpecialNeed"
        Me.txtSpecialNeed.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.txtSpecialNeed.Tag = ""
        Me.txtSpecialNeed.Text = "SpecialNeeds"
        Me.txtSpecialNeed.Top = 0.0!
        Me.txtSpecialNeed.Width = 1.531028!
        '
        'txtFullTimePlus
        '
        Me.txtFullTimePlus.DataField = "FullTimePlus"
        Me.txtFullTimePlus.Height = 0.1666667!
        Me.txtFullTimePlus.Left = 5.583333!
        Me.txtFullTimePlus.Name = "txtFullTimePlus"
        Me.txtFullTimePlus.OutputFormat = resources.GetString("txtFullTimePlus.OutputFormat")
        Me.txtFullTimePlus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtFullTimePlus.Tag = ""
        Me.txtFullTimePlus.Text = "FullTimePlus"
        Me.txtFullTimePlus.Top = 0.0!
        Me.txtFullTimePlus.Width = 0.25!
        '
        'txtAbesenceReason
        '
        Me.txtAbesenceReason.DataField = "AbsenceType"
        Me.txtAbesenceReason.Height = 0.1666667!
        Me.txtAbesenceReason.Left = 9.479167!
        Me.txtAbesenceReason.Name = "txtAbesenceReason"
        Me.txtAbesenceReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtAbesenceReason.Tag = ""
        Me.txtAbesenceReason.Text = "AbsenceType"
        Me.txtAbesenceReason.Top = 0.0!
        Me.txtAbesenceReason.Width = 1.0!
        '
        'txtFullTime
        '
        Me.txtFullTime.DataField = "FullTime"
        Me.txtFullTime.Height = 0.1666667!
        Me.txtFullTime.Left = 6.083333!
        Me.txtFullTime.Name = "txtFullTime"
        Me.txtFullTime.OutputFormat = resources.GetString("txtFullTime.OutputFormat")
        Me.txtFullTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtFullTime.Tag = ""
        Me.txtFullTime.Text = "FullTime"
        Me.txtFullTime.Top = 0.0!
        Me.txtFullTime.Width = 0.25!
        '
        'txtThreeQuarterTime
        '
        Me.txtThreeQuarterTime.DataField = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Height = 0.1666667!
        Me.txtThreeQuarterTime.Left = 6.583333!
        Me.txtThreeQuarterTime.Name = "txtThreeQuarterTime"
        Me.txtThreeQuarterTime.OutputFormat = resources.GetString("txtThreeQuarterTime.OutputFormat")
        Me.txtThreeQuarterTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtThreeQuarterTime.Tag = ""
        Me.txtThreeQuarterTime.Text = "ThreeQuarterTime"
        Me.txtThreeQuarterTime.Top = 0.0!
        Me.txtThreeQuarterTime.Width = 0.25!
        '
        'txtHalfTime
        '
        Me.txtHalfTime.DataField = "HalfTime"
        Me.txtHalfTime.Height = 0.1666667!
        Me.txtHalfTime.Left = 7.083333!
        Me.txtHalfTime.Name = "txtHalfTime"
        Me.txtHalfTime.OutputFormat = resources.GetString("txtHalfTime.OutputFormat")
        Me.txtHalfTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left"
        Me.txtHalfTime.Tag = ""
        Me.txtHalfTime.Text = "HalfTime"
        Me.txtHalfTime.Top = 0.0!
        Me.txtHalfTime.Width = 0.25!
        '
        'Text321
        '
        Me.Text321.Height = 0.1666667!
        Me.Text321.Left = 1.25!
        Me.Text321.Name = "Text321"
        Me.Text321.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" & _
    "lign: center"
        Me.Text321.Tag = ""
        Me.Text321.Text = "=[FullTimePlus]*[FullTimePlusAdjustmentFactor]"
        Me.Text321.Top = 0.0!
        Me.Text321.Visible = False
        Me.Text321.Width = 0.25!
        '
        'Text322
        '
        Me.Text322.Height = 0.1666667!
        Me.Text322.Left = 1.75!
        Me.Text322.Name = "Text322"
        Me.Text322.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" & _
    "lign: center"
        Me.Text322.Tag = ""
        Me.Text322.Text = "=[FullTime]*[FullTimeAdjustmentFactor]"
        Me.Text322.Top = 0.0!
        Me.Text322.Visible = False
        Me.Text322.Width = 0.25!
        '
        'Text323
        '
        Me.Text323.Height = 0.1666667!
        Me.Text323.Left = 2.25!
        Me.Text323.Name = "Text323"
        Me.Text323.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-a" & _
    "lign: center"
        Me.Text323.Tag = ""
        Me.Text323.Text = "=[ThreeQuarterTime]*[ThreeQuarterTimeAdjustmentFactor]"
        Me.Text323.Top = 0.0!
        Me.Text323.Visible = False
        Me.Text323.Width = 0.25!
        '
        'Text324
        '
        Me.Text324.Height = 0.1666667!
        Me.Text324.Left = 2.75!
        Me.Text324.Name = "Text324"
        Me.Text324.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.Text324.Tag = ""
        Me.Text324.Text = "=[HalfTime]*[HalfTimeAdjustmentFactor]"
        Me.Text324.Top = 0.0!
        Me.Text324.Visible = False
        Me.Text324.Width = 0.25!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label2, Me.Line32})
        Me.PageFooter.Height = 0.3334!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.1667!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.1667!
        Me.ReportInfo2.Width = 3.8333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.1667!
        Me.ReportInfo1.Width = 3.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.1506584!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.599!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" & _
    "mal; text-align: center"
        Me.Label2.Text = "CARE"
        Me.Label2.Top = 0.165!
        Me.Label2.Width = 1.3021!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.1666667!
        Me.Line32.Width = 10.47917!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.47917!
        Me.Line32.Y1 = 0.1666667!
        Me.Line32.Y2 = 0.1666667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.txtAgencyName, Me.txtDateRange, Me.Line204, Me.txtAppliedAdjustmentFactors})
        Me.ReportHeader.Height = 1.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label231
        '
        Me.Label231.Height = 0.2604167!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.004861111!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "ATTENDANCE AND ENROLLMENT REPORT"
        Me.Label231.Top = 0.0!
        Me.Label231.Width = 10.47917!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
    "align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2291667!
        Me.txtAgencyName.Width = 10.47917!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "DateRangeLabel"
        Me.txtDateRange.Height = 0.2083333!
        Me.txtDateRange.Left = 0.0!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
    "align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=[StartDate] & "" to "" & [StopDate]"
        Me.txtDateRange.Top = 0.4375!
        Me.txtDateRange.Width = 10.47917!
        '
        'Line204
        '
        Me.Line204.Height = 0.0!
        Me.Line204.Left = 0.0!
        Me.Line204.LineWeight = 2.0!
        Me.Line204.Name = "Line204"
        Me.Line204.Tag = ""
        Me.Line204.Top = 0.9166667!
        Me.Line204.Width = 10.47917!
        Me.Line204.X1 = 0.0!
        Me.Line204.X2 = 10.47917!
        Me.Line204.Y1 = 0.9166667!
        Me.Line204.Y2 = 0.9166667!
        '
        'txtAppliedAdjustmentFactors
        '
        Me.txtAppliedAdjustmentFactors.DataField = "AdjustmentFactorLabel"
        Me.txtAppliedAdjustmentFactors.Height = 0.2083333!
        Me.txtAppliedAdjustmentFactors.Left = 0.0!
        Me.txtAppliedAdjustmentFactors.Name = "txtAppliedAdjustmentFactors"
        Me.txtAppliedAdjustmentFactors.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
    "align: center"
        Me.txtAppliedAdjustmentFactors.Tag = ""
        Me.txtAppliedAdjustmentFactors.Text = "=""Applied Adjustment Factors:  "" & [Forms]![frptAttendanceEnrollment]![cmbDispla" & _
    "yAdjustmentFactors].[Column](1)"
        Me.txtAppliedAdjustmentFactors.Top = 0.6458333!
        Me.txtAppliedAdjustmentFactors.Width = 10.47917!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupDesignationHeader
        '
        Me.GroupDesignationHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label21, Me.Label22, Me.TextBox80})
        Me.GroupDesignationHeader.DataField = "GroupDesignation"
        Me.GroupDesignationHeader.Name = "GroupDesignationHeader"
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.0!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: LightGrey"
        Me.Label21.Text = ""
        Me.Label21.Top = 0.0!
        Me.Label21.Width = 10.5!
        '
        'Label22
        '
        Me.Label22.Height = 0.1979167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.0!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 11pt; font-weight: bold"
        Me.Label22.Text = "Group Designation:"
        Me.Label22.Top = 0.0!
        Me.Label22.Width = 1.5!
        '
        'TextBox80
        '
        Me.TextBox80.DataField = "GroupDesignation"
        Me.TextBox80.Height = 0.1979167!
        Me.TextBox80.Left = 1.573!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox80.Text = "GroupDesignation"
        Me.TextBox80.Top = 0.0!
        Me.TextBox80.Width = 8.906!
        '
        'GroupDesignationFooter
        '
        Me.GroupDesignationFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.lblGroupDesignationTotalAdjustedDays, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal, Me.txtGroupDesignationFullTimeAdjustedDaysTotal, Me.txtGroupDeThreeQuartersAdjustedDaysTotal, Me.txtGroupDesignationHalfTimeAdjustedDaysTotal, Me.lblAdjustmentFactor, Me.txtFullTimePlusAdjustmentFactor, Me.txtFullTimeAdjustmentFactor, Me.txtThreeQuarterTimeAdjustmentFactor, Me.txtHalfTimeAdjustmentFactor, Me.Line1})
        Me.GroupDesignationFooter.Height = 0.6770834!
        Me.GroupDesignationFooter.Name = "GroupDesignationFooter"
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.9167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label3.Text = "Total Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.3021!
        '
        'lblGroupDesignationTotalAdjustedDays
        '
        Me.lblGroupDesignationTotalAdjustedDays.Height = 0.198!
        Me.lblGroupDesignationTotalAdjustedDays.HyperLink = Nothing
        Me.lblGroupDesignationTotalAdjustedDays.Left = 3.917!
        Me.lblGroupDesignationTotalAdjustedDays.Name = "lblGroupDesignationTotalAdjustedDays"
        Me.lblGroupDesignationTotalAdjustedDays.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblGroupDesignationTotalAdjustedDays.Text = "Total Adjusted Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblGroupDesignationTotalAdjustedDays.Top = 0.396!
        Me.lblGroupDesignationTotalAdjustedDays.Width = 1.3021!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "GroupDesignationTotalLabel"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 0.0!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "=[GroupDesignation] & "" Total:"""
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 2.5!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "TotalFullTimePlus"
        Me.TextBox14.Height = 0.167!
        Me.TextBox14.Left = 5.5104!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox14.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "FullTimePlus"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.3958!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "TotalFullTime"
        Me.TextBox15.Height = 0.167!
        Me.TextBox15.Left = 6.009!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox15.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox15.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "FullTime"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.3958!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "TotalThreeQuarterTime"
        Me.TextBox16.Height = 0.167!
        Me.TextBox16.Left = 6.509!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox16.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox16.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ThreeQuarterTime"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.3958!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "TotalHalfTime"
        Me.TextBox17.Height = 0.167!
        Me.TextBox17.Left = 7.009!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox17.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox17.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "HalfTime"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.3958!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "ScheduledHours"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 7.624!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox18.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox18.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "ScheduledHours"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.645139!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "ActualHours"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 8.269833!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox19.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox19.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "ActualHours"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.6347221!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "DailyVariance"
        Me.TextBox20.Height = 0.1666667!
        Me.TextBox20.Left = 8.90525!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox20.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox20.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "DailyVariance"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.5305555!
        '
        'txtGroupDesignationFullTimePlusAdjustedDaysTotal
        '
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.DataField = "FullTimePlusAdjustmentFactorTotal"
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Height = 0.167!
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Left = 5.5104!
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Name = "txtGroupDesignationFullTimePlusAdjustedDaysTotal"
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.OutputFormat = resources.GetString("txtGroupDesignationFullTimePlusAdjustedDaysTotal.OutputFormat")
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.SummaryGroup = "GroupDesignationHeader"
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Tag = ""
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Text = "FullTimePlus"
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Top = 0.4172!
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Width = 0.3958!
        '
        'txtGroupDesignationFullTimeAdjustedDaysTotal
        '
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.DataField = "FullTimeAdjustmentFactorTotal"
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Left = 6.009!
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Name = "txtGroupDesignationFullTimeAdjustedDaysTotal"
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtGroupDesignationFullTimeAdjustedDaysTotal.OutputFormat")
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.SummaryGroup = "GroupDesignationHeader"
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Tag = ""
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Text = "FullTime"
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Top = 0.4172!
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtGroupDeThreeQuartersAdjustedDaysTotal
        '
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.DataField = "ThreeQuarterTimeAdjustmentFactorTotal"
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Height = 0.167!
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Left = 6.509!
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Name = "txtGroupDeThreeQuartersAdjustedDaysTotal"
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.OutputFormat = resources.GetString("txtGroupDeThreeQuartersAdjustedDaysTotal.OutputFormat")
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.SummaryGroup = "GroupDesignationHeader"
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Tag = ""
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Text = "ThreeQuarterTime"
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Top = 0.4172!
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Width = 0.3958!
        '
        'txtGroupDesignationHalfTimeAdjustedDaysTotal
        '
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.DataField = "HalfTimeAdjustmentFactorTotal"
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Left = 7.009!
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Name = "txtGroupDesignationHalfTimeAdjustedDaysTotal"
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtGroupDesignationHalfTimeAdjustedDaysTotal.OutputFormat")
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.SummaryGroup = "GroupDesignationHeader"
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Tag = ""
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Text = "HalfTime"
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Top = 0.4172!
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'lblAdjustmentFactor
        '
        Me.lblAdjustmentFactor.Height = 0.1979167!
        Me.lblAdjustmentFactor.HyperLink = Nothing
        Me.lblAdjustmentFactor.Left = 3.9157!
        Me.lblAdjustmentFactor.Name = "lblAdjustmentFactor"
        Me.lblAdjustmentFactor.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblAdjustmentFactor.Text = "Adjustment Factor:"
        Me.lblAdjustmentFactor.Top = 0.198!
        Me.lblAdjustmentFactor.Width = 1.3021!
        '
        'txtFullTimePlusAdjustmentFactor
        '
        Me.txtFullTimePlusAdjustmentFactor.DataField = "FullTimePlusAdjustmentFactor"
        Me.txtFullTimePlusAdjustmentFactor.Height = 0.167!
        Me.txtFullTimePlusAdjustmentFactor.Left = 5.5094!
        Me.txtFullTimePlusAdjustmentFactor.Name = "txtFullTimePlusAdjustmentFactor"
        Me.txtFullTimePlusAdjustmentFactor.OutputFormat = resources.GetString("txtFullTimePlusAdjustmentFactor.OutputFormat")
        Me.txtFullTimePlusAdjustmentFactor.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtFullTimePlusAdjustmentFactor.Tag = ""
        Me.txtFullTimePlusAdjustmentFactor.Text = "FullTimePlus"
        Me.txtFullTimePlusAdjustmentFactor.Top = 0.198!
        Me.txtFullTimePlusAdjustmentFactor.Width = 0.4986004!
        '
        'txtFullTimeAdjustmentFactor
        '
        Me.txtFullTimeAdjustmentFactor.DataField = "FullTimeAdjustmentFactor"
        Me.txtFullTimeAdjustmentFactor.Height = 0.167!
        Me.txtFullTimeAdjustmentFactor.Left = 6.008!
        Me.txtFullTimeAdjustmentFactor.Name = "txtFullTimeAdjustmentFactor"
        Me.txtFullTimeAdjustmentFactor.OutputFormat = resources.GetString("txtFullTimeAdjustmentFactor.OutputFormat")
        Me.txtFullTimeAdjustmentFactor.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtFullTimeAdjustmentFactor.Tag = ""
        Me.txtFullTimeAdjustmentFactor.Text = "FullTime"
        Me.txtFullTimeAdjustmentFactor.Top = 0.198!
        Me.txtFullTimeAdjustmentFactor.Width = 0.5000004!
        '
        'txtThreeQuarterTimeAdjustmentFactor
        '
        Me.txtThreeQuarterTimeAdjustmentFactor.DataField = "ThreeQuarterTimeAdjustmentFactor"
        Me.txtThreeQuarterTimeAdjustmentFactor.Height = 0.167!
        Me.txtThreeQuarterTimeAdjustmentFactor.Left = 6.508!
        Me.txtThreeQuarterTimeAdjustmentFactor.Name = "txtThreeQuarterTimeAdjustmentFactor"
        Me.txtThreeQuarterTimeAdjustmentFactor.OutputFormat = resources.GetString("txtThreeQuarterTimeAdjustmentFactor.OutputFormat")
        Me.txtThreeQuarterTimeAdjustmentFactor.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtThreeQuarterTimeAdjustmentFactor.Tag = ""
        Me.txtThreeQuarterTimeAdjustmentFactor.Text = "ThreeQuarterTime"
        Me.txtThreeQuarterTimeAdjustmentFactor.Top = 0.198!
        Me.txtThreeQuarterTimeAdjustmentFactor.Width = 0.5000004!
        '
        'txtHalfTimeAdjustmentFactor
        '
        Me.txtHalfTimeAdjustmentFactor.DataField = "HalfTimeAdjustmentFactor"
        Me.txtHalfTimeAdjustmentFactor.Height = 0.167!
        Me.txtHalfTimeAdjustmentFactor.Left = 7.008!
        Me.txtHalfTimeAdjustmentFactor.Name = "txtHalfTimeAdjustmentFactor"
        Me.txtHalfTimeAdjustmentFactor.OutputFormat = resources.GetString("txtHalfTimeAdjustmentFactor.OutputFormat")
        Me.txtHalfTimeAdjustmentFactor.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtHalfTimeAdjustmentFactor.Tag = ""
        Me.txtHalfTimeAdjustmentFactor.Text = "HalfTime"
        Me.txtHalfTimeAdjustmentFactor.Top = 0.198!
        Me.txtHalfTimeAdjustmentFactor.Width = 0.4790004!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 10.4792!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.4792!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.4489166!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label23
        '
        Me.Label23.Height = 0.1667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label23.Text = "Date"
        Me.Label23.Top = 0.1667!
        Me.Label23.Width = 0.708!
        '
        'Label24
        '
        Me.Label24.Height = 0.167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.7083!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label24.Text = "Child Name"
        Me.Label24.Top = 0.1667!
        Me.Label24.Width = 1.75!
        '
        'Label25
        '
        Me.Label25.Height = 0.167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.4632!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label25.Text = "Program"
        Me.Label25.Top = 0.167!
        Me.Label25.Width = 1.4583!
        '
        'Label26
        '
        Me.Label26.Height = 0.167!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.917!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label26.Text = "Special Need"
        Me.Label26.Top = 0.1667!
        Me.Label26.Width = 1.4271!
        '
        'Label27
        '
        Me.Label27.Height = 0.167!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.5833!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label27.Text = "Actual Care Time"
        Me.Label27.Top = 0.0!
        Me.Label27.Width = 1.75!
        '
        'Label28
        '
        Me.Label28.Height = 0.167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.5833!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label28.Text = "FT+"
        Me.Label28.Top = 0.1667!
        Me.Label28.Width = 0.25!
        '
        'Label29
        '
        Me.Label29.Height = 0.167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.0833!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label29.Text = "FT"
        Me.Label29.Top = 0.167!
        Me.Label29.Width = 0.25!
        '
        'Label30
        '
        Me.Label30.Height = 0.167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.5833!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label30.Text = "3/4"
        Me.Label30.Top = 0.167!
        Me.Label30.Width = 0.25!
        '
        'Label31
        '
        Me.Label31.Height = 0.167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 7.0833!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label31.Text = "1/2"
        Me.Label31.Top = 0.167!
        Me.Label31.Width = 0.25!
        '
        'Label32
        '
        Me.Label32.Height = 0.167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.635!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label32.Text = "Scheduled"
        Me.Label32.Top = 0.0!
        Me.Label32.Width = 0.6354!
        '
        'Label33
        '
        Me.Label33.Height = 0.167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 8.2708!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label33.Text = "Actual"
        Me.Label33.Top = 0.0!
        Me.Label33.Width = 0.6354!
        '
        'Label34
        '
        Me.Label34.Height = 0.167!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 8.906!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label34.Text = "Variance"
        Me.Label34.Top = 0.1667!
        Me.Label34.Width = 0.5313!
        '
        'Label35
        '
        Me.Label35.Height = 0.167!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 9.479!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label35.Text = "Absence Reason"
        Me.Label35.Top = 0.1667!
        Me.Label35.Width = 1.0!
        '
        'Label36
        '
        Me.Label36.Height = 0.167!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 7.635!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label36.Text = "Hours"
        Me.Label36.Top = 0.167!
        Me.Label36.Width = 0.6350006!
        '
        'Label37
        '
        Me.Label37.Height = 0.167!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 8.27!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label37.Text = "Hours"
        Me.Label37.Top = 0.167!
        Me.Label37.Width = 0.6350006!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblChildTotalAdjustedDays, Me.txtChildNameFooter, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.txtChildFullTimePlusAdjustedDaysTotal, Me.txtChildFullTimeAdjustedDaysTotal, Me.txtChildThreeQuarterTimeAdjustedDaysTotal, Me.txtChildHalfTimeAdjustedDaysTotal, Me.Line5})
        Me.ChildIDFooter.Height = 0.4791666!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.9167!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label1.Text = "Total Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.3021!
        '
        'lblChildTotalAdjustedDays
        '
        Me.lblChildTotalAdjustedDays.Height = 0.198!
        Me.lblChildTotalAdjustedDays.HyperLink = Nothing
        Me.lblChildTotalAdjustedDays.Left = 3.920001!
        Me.lblChildTotalAdjustedDays.Name = "lblChildTotalAdjustedDays"
        Me.lblChildTotalAdjustedDays.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblChildTotalAdjustedDays.Text = "Total Adjusted Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblChildTotalAdjustedDays.Top = 0.1978!
        Me.lblChildTotalAdjustedDays.Width = 1.3021!
        '
        'txtChildNameFooter
        '
        Me.txtChildNameFooter.DataField = "ChildNameTotalLabel"
        Me.txtChildNameFooter.Height = 0.1666667!
        Me.txtChildNameFooter.Left = 0.0!
        Me.txtChildNameFooter.Name = "txtChildNameFooter"
        Me.txtChildNameFooter.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-" & _
    "align: left"
        Me.txtChildNameFooter.Tag = ""
        Me.txtChildNameFooter.Text = "=[ChildName] & "" Total:"""
        Me.txtChildNameFooter.Top = 0.0!
        Me.txtChildNameFooter.Width = 2.5!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "TotalFullTimePlus"
        Me.TextBox2.Height = 0.167!
        Me.TextBox2.Left = 5.5104!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox2.SummaryGroup = "ChildIDHeader"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FullTimePlus"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.3958!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "TotalFullTime"
        Me.TextBox3.Height = 0.167!
        Me.TextBox3.Left = 6.009!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox3.SummaryGroup = "ChildIDHeader"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FullTime"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.3958!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TotalThreeQuarterTime"
        Me.TextBox4.Height = 0.167!
        Me.TextBox4.Left = 6.509!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox4.SummaryGroup = "ChildIDHeader"
        Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ThreeQuarterTime"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.3958!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "TotalHalfTime"
        Me.TextBox5.Height = 0.167!
        Me.TextBox5.Left = 7.009!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox5.SummaryGroup = "ChildIDHeader"
        Me.TextBox5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "HalfTime"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.3958!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ScheduledHours"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 7.624001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox6.SummaryGroup = "ChildIDHeader"
        Me.TextBox6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ScheduledHours"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.645139!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ActualHours"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 8.269835!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox7.SummaryGroup = "ChildIDHeader"
        Me.TextBox7.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ActualHours"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.6347221!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "DailyVariance"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 8.905251!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox8.SummaryGroup = "ChildIDHeader"
        Me.TextBox8.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "DailyVariance"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.5305555!
        '
        'txtChildFullTimePlusAdjustedDaysTotal
        '
        Me.txtChildFullTimePlusAdjustedDaysTotal.DataField = "FullTimePlusAdjustmentFactorTotal"
        Me.txtChildFullTimePlusAdjustedDaysTotal.Height = 0.167!
        Me.txtChildFullTimePlusAdjustedDaysTotal.Left = 5.513401!
        Me.txtChildFullTimePlusAdjustedDaysTotal.Name = "txtChildFullTimePlusAdjustedDaysTotal"
        Me.txtChildFullTimePlusAdjustedDaysTotal.OutputFormat = resources.GetString("txtChildFullTimePlusAdjustedDaysTotal.OutputFormat")
        Me.txtChildFullTimePlusAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtChildFullTimePlusAdjustedDaysTotal.SummaryGroup = "ChildIDHeader"
        Me.txtChildFullTimePlusAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtChildFullTimePlusAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildFullTimePlusAdjustedDaysTotal.Tag = ""
        Me.txtChildFullTimePlusAdjustedDaysTotal.Text = "FullTimePlus"
        Me.txtChildFullTimePlusAdjustedDaysTotal.Top = 0.219!
        Me.txtChildFullTimePlusAdjustedDaysTotal.Width = 0.3958!
        '
        'txtChildFullTimeAdjustedDaysTotal
        '
        Me.txtChildFullTimeAdjustedDaysTotal.DataField = "FullTimeAdjustmentFactorTotal"
        Me.txtChildFullTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtChildFullTimeAdjustedDaysTotal.Left = 6.012001!
        Me.txtChildFullTimeAdjustedDaysTotal.Name = "txtChildFullTimeAdjustedDaysTotal"
        Me.txtChildFullTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtChildFullTimeAdjustedDaysTotal.OutputFormat")
        Me.txtChildFullTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtChildFullTimeAdjustedDaysTotal.SummaryGroup = "ChildIDHeader"
        Me.txtChildFullTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtChildFullTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildFullTimeAdjustedDaysTotal.Tag = ""
        Me.txtChildFullTimeAdjustedDaysTotal.Text = "FullTime"
        Me.txtChildFullTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtChildFullTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtChildThreeQuarterTimeAdjustedDaysTotal
        '
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.DataField = "ThreeQuarterTimeAdjustmentFactorTotal"
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Left = 6.512001!
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Name = "txtChildThreeQuarterTimeAdjustedDaysTotal"
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtChildThreeQuarterTimeAdjustedDaysTotal.OutputFormat")
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.SummaryGroup = "ChildIDHeader"
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Tag = ""
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Text = "ThreeQuarterTime"
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtChildHalfTimeAdjustedDaysTotal
        '
        Me.txtChildHalfTimeAdjustedDaysTotal.DataField = "HalfTimeAdjustmentFactorTotal"
        Me.txtChildHalfTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtChildHalfTimeAdjustedDaysTotal.Left = 7.009!
        Me.txtChildHalfTimeAdjustedDaysTotal.Name = "txtChildHalfTimeAdjustedDaysTotal"
        Me.txtChildHalfTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtChildHalfTimeAdjustedDaysTotal.OutputFormat")
        Me.txtChildHalfTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtChildHalfTimeAdjustedDaysTotal.SummaryGroup = "ChildIDHeader"
        Me.txtChildHalfTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtChildHalfTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildHalfTimeAdjustedDaysTotal.Tag = ""
        Me.txtChildHalfTimeAdjustedDaysTotal.Text = "HalfTime"
        Me.txtChildHalfTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtChildHalfTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 10.4792!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.4792!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.0!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label19, Me.Label20, Me.TextBox79})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.198!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'Label19
        '
        Me.Label19.Height = 0.1979167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: LightGrey"
        Me.Label19.Text = ""
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 10.5!
        '
        'Label20
        '
        Me.Label20.Height = 0.1979167!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 11pt; font-weight: bold"
        Me.Label20.Text = "Classroom:"
        Me.Label20.Top = 0.0!
        Me.Label20.Width = 1.5!
        '
        'TextBox79
        '
        Me.TextBox79.DataField = "Classroom"
        Me.TextBox79.Height = 0.1979167!
        Me.TextBox79.Left = 1.573!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox79.Text = "Classroom"
        Me.TextBox79.Top = 0.0!
        Me.TextBox79.Width = 8.906!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.lblClassroomTotalAdjustedDays, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.txtClassroomFullTimePlusAdjustedDaysTotal, Me.txtClassroomFullTimeAdjustedDaysTotal, Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal, Me.txtClassroomHalfTimeAdjustedDaysTotal, Me.Line2})
        Me.ClassroomIDFooter.Height = 0.4583!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.9167!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label6.Text = "Total Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.3021!
        '
        'lblClassroomTotalAdjustedDays
        '
        Me.lblClassroomTotalAdjustedDays.Height = 0.198!
        Me.lblClassroomTotalAdjustedDays.HyperLink = Nothing
        Me.lblClassroomTotalAdjustedDays.Left = 3.916!
        Me.lblClassroomTotalAdjustedDays.Name = "lblClassroomTotalAdjustedDays"
        Me.lblClassroomTotalAdjustedDays.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblClassroomTotalAdjustedDays.Text = "Total Adjusted Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblClassroomTotalAdjustedDays.Top = 0.198!
        Me.lblClassroomTotalAdjustedDays.Width = 1.3021!
        '
        'TextBox29
        '
        Me.TextBox29.DataField = "ClassroomTotalLabel"
        Me.TextBox29.Height = 0.1666667!
        Me.TextBox29.Left = 0.0!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "=[Classroom] & "" Total:"""
        Me.TextBox29.Top = 0.0!
        Me.TextBox29.Width = 3.0!
        '
        'TextBox30
        '
        Me.TextBox30.DataField = "TotalFullTimePlus"
        Me.TextBox30.Height = 0.167!
        Me.TextBox30.Left = 5.5104!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox30.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox30.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox30.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "FullTimePlus"
        Me.TextBox30.Top = 0.0!
        Me.TextBox30.Width = 0.3958!
        '
        'TextBox31
        '
        Me.TextBox31.DataField = "TotalFullTime"
        Me.TextBox31.Height = 0.167!
        Me.TextBox31.Left = 6.009!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox31.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox31.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox31.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "FullTime"
        Me.TextBox31.Top = 0.0!
        Me.TextBox31.Width = 0.3958!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "TotalThreeQuarterTime"
        Me.TextBox32.Height = 0.167!
        Me.TextBox32.Left = 6.509!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox32.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox32.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox32.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "ThreeQuarterTime"
        Me.TextBox32.Top = 0.0!
        Me.TextBox32.Width = 0.3958!
        '
        'TextBox33
        '
        Me.TextBox33.DataField = "TotalHalfTime"
        Me.TextBox33.Height = 0.167!
        Me.TextBox33.Left = 7.009!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox33.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox33.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox33.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "HalfTime"
        Me.TextBox33.Top = 0.0!
        Me.TextBox33.Width = 0.3958!
        '
        'TextBox34
        '
        Me.TextBox34.DataField = "ScheduledHours"
        Me.TextBox34.Height = 0.1666667!
        Me.TextBox34.Left = 7.624!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox34.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox34.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox34.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "ScheduledHours"
        Me.TextBox34.Top = 0.0!
        Me.TextBox34.Width = 0.645139!
        '
        'TextBox35
        '
        Me.TextBox35.DataField = "ActualHours"
        Me.TextBox35.Height = 0.1666667!
        Me.TextBox35.Left = 8.269833!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox35.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox35.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox35.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "ActualHours"
        Me.TextBox35.Top = 0.0!
        Me.TextBox35.Width = 0.6347221!
        '
        'TextBox36
        '
        Me.TextBox36.DataField = "DailyVariance"
        Me.TextBox36.Height = 0.1666667!
        Me.TextBox36.Left = 8.90525!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox36.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox36.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox36.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = "DailyVariance"
        Me.TextBox36.Top = 0.0!
        Me.TextBox36.Width = 0.5305555!
        '
        'txtClassroomFullTimePlusAdjustedDaysTotal
        '
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.DataField = "FullTimePlusAdjustmentFactorTotal"
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Height = 0.167!
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Left = 5.513!
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Name = "txtClassroomFullTimePlusAdjustedDaysTotal"
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.OutputFormat = resources.GetString("txtClassroomFullTimePlusAdjustedDaysTotal.OutputFormat")
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.SummaryGroup = "ClassroomIDHeader"
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Tag = ""
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Text = "FullTimePlus"
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Top = 0.219!
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Width = 0.3958!
        '
        'txtClassroomFullTimeAdjustedDaysTotal
        '
        Me.txtClassroomFullTimeAdjustedDaysTotal.DataField = "FullTimeAdjustmentFactorTotal"
        Me.txtClassroomFullTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtClassroomFullTimeAdjustedDaysTotal.Left = 6.008!
        Me.txtClassroomFullTimeAdjustedDaysTotal.Name = "txtClassroomFullTimeAdjustedDaysTotal"
        Me.txtClassroomFullTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtClassroomFullTimeAdjustedDaysTotal.OutputFormat")
        Me.txtClassroomFullTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtClassroomFullTimeAdjustedDaysTotal.SummaryGroup = "ClassroomIDHeader"
        Me.txtClassroomFullTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtClassroomFullTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtClassroomFullTimeAdjustedDaysTotal.Tag = ""
        Me.txtClassroomFullTimeAdjustedDaysTotal.Text = "FullTime"
        Me.txtClassroomFullTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtClassroomFullTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtClassroomThreeQuarterTimeAdjustedDaysTotal
        '
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.DataField = "ThreeQuarterTimeAdjustmentFactorTotal"
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Left = 6.508!
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Name = "txtClassroomThreeQuarterTimeAdjustedDaysTotal"
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtClassroomThreeQuarterTimeAdjustedDaysTotal.OutputFormat")
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.SummaryGroup = "ClassroomIDHeader"
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Tag = ""
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Text = "ThreeQuarterTime"
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtClassroomHalfTimeAdjustedDaysTotal
        '
        Me.txtClassroomHalfTimeAdjustedDaysTotal.DataField = "HalfTimeAdjustmentFactorTotal"
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Left = 7.008!
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Name = "txtClassroomHalfTimeAdjustedDaysTotal"
        Me.txtClassroomHalfTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtClassroomHalfTimeAdjustedDaysTotal.OutputFormat")
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtClassroomHalfTimeAdjustedDaysTotal.SummaryGroup = "ClassroomIDHeader"
        Me.txtClassroomHalfTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtClassroomHalfTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Tag = ""
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Text = "HalfTime"
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Top = 0.219!
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 10.4792!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.4792!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.Label18, Me.TextBox78})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.198!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label17
        '
        Me.Label17.Height = 0.1979167!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: LightGrey"
        Me.Label17.Text = ""
        Me.Label17.Top = 0.0!
        Me.Label17.Width = 10.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.1979167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 11pt; font-weight: bold"
        Me.Label18.Text = "Provider Name:"
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 1.5!
        '
        'TextBox78
        '
        Me.TextBox78.DataField = "ProviderName"
        Me.TextBox78.Height = 0.1979167!
        Me.TextBox78.Left = 1.573!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox78.Text = "ProviderName"
        Me.TextBox78.Top = 0.0!
        Me.TextBox78.Width = 8.906!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.lblProviderTotalAdjustedDays, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.txtProviderFullTimePlusAdjustedDaysTotal, Me.txtProviderFullTimeAdjustedDaysTotal, Me.txtProviderThreeQuarterTimeAdjustedDaysTotal, Me.txtProviderHalfTimeAdjustedDaysTotal, Me.Line4})
        Me.ProviderIDFooter.Height = 0.4583!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.9167!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label9.Text = "Total Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 1.3021!
        '
        'lblProviderTotalAdjustedDays
        '
        Me.lblProviderTotalAdjustedDays.Height = 0.198!
        Me.lblProviderTotalAdjustedDays.HyperLink = Nothing
        Me.lblProviderTotalAdjustedDays.Left = 3.916!
        Me.lblProviderTotalAdjustedDays.Name = "lblProviderTotalAdjustedDays"
        Me.lblProviderTotalAdjustedDays.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblProviderTotalAdjustedDays.Text = "Total Adjusted Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblProviderTotalAdjustedDays.Top = 0.198!
        Me.lblProviderTotalAdjustedDays.Width = 1.3021!
        '
        'TextBox45
        '
        Me.TextBox45.DataField = "ProviderNameTotalLabel"
        Me.TextBox45.Height = 0.1666667!
        Me.TextBox45.Left = 0.0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = "=[ProviderName] & "" Total:"""
        Me.TextBox45.Top = 0.0!
        Me.TextBox45.Width = 3.0!
        '
        'TextBox46
        '
        Me.TextBox46.DataField = "TotalFullTimePlus"
        Me.TextBox46.Height = 0.167!
        Me.TextBox46.Left = 5.5104!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox46.SummaryGroup = "ProviderIDHeader"
        Me.TextBox46.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox46.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "FullTimePlus"
        Me.TextBox46.Top = 0.0!
        Me.TextBox46.Width = 0.3958!
        '
        'TextBox47
        '
        Me.TextBox47.DataField = "TotalFullTime"
        Me.TextBox47.Height = 0.167!
        Me.TextBox47.Left = 6.009!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox47.SummaryGroup = "ProviderIDHeader"
        Me.TextBox47.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox47.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "FullTime"
        Me.TextBox47.Top = 0.0!
        Me.TextBox47.Width = 0.3958!
        '
        'TextBox48
        '
        Me.TextBox48.DataField = "TotalThreeQuarterTime"
        Me.TextBox48.Height = 0.167!
        Me.TextBox48.Left = 6.509!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox48.SummaryGroup = "ProviderIDHeader"
        Me.TextBox48.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox48.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "ThreeQuarterTime"
        Me.TextBox48.Top = 0.0!
        Me.TextBox48.Width = 0.3958!
        '
        'TextBox49
        '
        Me.TextBox49.DataField = "TotalHalfTime"
        Me.TextBox49.Height = 0.167!
        Me.TextBox49.Left = 7.009!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox49.SummaryGroup = "ProviderIDHeader"
        Me.TextBox49.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox49.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = "HalfTime"
        Me.TextBox49.Top = 0.0!
        Me.TextBox49.Width = 0.3958!
        '
        'TextBox50
        '
        Me.TextBox50.DataField = "ScheduledHours"
        Me.TextBox50.Height = 0.1666667!
        Me.TextBox50.Left = 7.624!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox50.SummaryGroup = "ProviderIDHeader"
        Me.TextBox50.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox50.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = "ScheduledHours"
        Me.TextBox50.Top = 0.0!
        Me.TextBox50.Width = 0.645139!
        '
        'TextBox51
        '
        Me.TextBox51.DataField = "ActualHours"
        Me.TextBox51.Height = 0.1666667!
        Me.TextBox51.Left = 8.269833!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.OutputFormat = resources.GetString("TextBox51.OutputFormat")
        Me.TextBox51.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox51.SummaryGroup = "ProviderIDHeader"
        Me.TextBox51.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox51.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox51.Tag = ""
        Me.TextBox51.Text = "ActualHours"
        Me.TextBox51.Top = 0.0!
        Me.TextBox51.Width = 0.6347221!
        '
        'TextBox52
        '
        Me.TextBox52.DataField = "DailyVariance"
        Me.TextBox52.Height = 0.1666667!
        Me.TextBox52.Left = 8.90525!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.OutputFormat = resources.GetString("TextBox52.OutputFormat")
        Me.TextBox52.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox52.SummaryGroup = "ProviderIDHeader"
        Me.TextBox52.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox52.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox52.Tag = ""
        Me.TextBox52.Text = "DailyVariance"
        Me.TextBox52.Top = 0.0!
        Me.TextBox52.Width = 0.5305555!
        '
        'txtProviderFullTimePlusAdjustedDaysTotal
        '
        Me.txtProviderFullTimePlusAdjustedDaysTotal.DataField = "FullTimePlusAdjustmentFactorTotal"
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Height = 0.167!
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Left = 5.5094!
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Name = "txtProviderFullTimePlusAdjustedDaysTotal"
        Me.txtProviderFullTimePlusAdjustedDaysTotal.OutputFormat = resources.GetString("txtProviderFullTimePlusAdjustedDaysTotal.OutputFormat")
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProviderFullTimePlusAdjustedDaysTotal.SummaryGroup = "ProviderIDHeader"
        Me.txtProviderFullTimePlusAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProviderFullTimePlusAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Tag = ""
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Text = "FullTimePlus"
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Top = 0.2192!
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProviderFullTimeAdjustedDaysTotal
        '
        Me.txtProviderFullTimeAdjustedDaysTotal.DataField = "FullTimeAdjustmentFactorTotal"
        Me.txtProviderFullTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProviderFullTimeAdjustedDaysTotal.Left = 6.008!
        Me.txtProviderFullTimeAdjustedDaysTotal.Name = "txtProviderFullTimeAdjustedDaysTotal"
        Me.txtProviderFullTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProviderFullTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProviderFullTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProviderFullTimeAdjustedDaysTotal.SummaryGroup = "ProviderIDHeader"
        Me.txtProviderFullTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProviderFullTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProviderFullTimeAdjustedDaysTotal.Tag = ""
        Me.txtProviderFullTimeAdjustedDaysTotal.Text = "FullTime"
        Me.txtProviderFullTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProviderFullTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProviderThreeQuarterTimeAdjustedDaysTotal
        '
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.DataField = "ThreeQuarterTimeAdjustmentFactorTotal"
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Left = 6.508!
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Name = "txtProviderThreeQuarterTimeAdjustedDaysTotal"
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProviderThreeQuarterTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.SummaryGroup = "ProviderIDHeader"
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Tag = ""
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Text = "ThreeQuarterTime"
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProviderHalfTimeAdjustedDaysTotal
        '
        Me.txtProviderHalfTimeAdjustedDaysTotal.DataField = "HalfTimeAdjustmentFactorTotal"
        Me.txtProviderHalfTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProviderHalfTimeAdjustedDaysTotal.Left = 7.008!
        Me.txtProviderHalfTimeAdjustedDaysTotal.Name = "txtProviderHalfTimeAdjustedDaysTotal"
        Me.txtProviderHalfTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProviderHalfTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProviderHalfTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProviderHalfTimeAdjustedDaysTotal.SummaryGroup = "ProviderIDHeader"
        Me.txtProviderHalfTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProviderHalfTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProviderHalfTimeAdjustedDaysTotal.Tag = ""
        Me.txtProviderHalfTimeAdjustedDaysTotal.Text = "HalfTime"
        Me.txtProviderHalfTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProviderHalfTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 10.4792!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.4792!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.0!
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Label16, Me.TextBox77})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 0.198!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: LightGrey"
        Me.Label15.Text = ""
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 10.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1979167!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 11pt; font-weight: bold"
        Me.Label16.Text = "Program Name:"
        Me.Label16.Top = 0.0!
        Me.Label16.Width = 1.5!
        '
        'TextBox77
        '
        Me.TextBox77.DataField = "ProgramNameGroup"
        Me.TextBox77.Height = 0.1979167!
        Me.TextBox77.Left = 1.573!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Style = "font-size: 11pt; ddo-char-set: 1"
        Me.TextBox77.Text = "ProgramNameGroup"
        Me.TextBox77.Top = 0.0!
        Me.TextBox77.Width = 8.906!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.lblProgramTotalAdjustedDays, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.txtProgramFullTimePlusAdjustedDaysTotal, Me.txtProgramFullTimeAdjustedDaysTotal, Me.txtProgramThreeQuarterTimeAdjustedDaysTotal, Me.txtProgramHalfTimeAdjustedDaysTotal, Me.Line3})
        Me.ProgramIDFooter.Height = 0.4583!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.9167!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label12.Text = "Total Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 1.3021!
        '
        'lblProgramTotalAdjustedDays
        '
        Me.lblProgramTotalAdjustedDays.Height = 0.198!
        Me.lblProgramTotalAdjustedDays.HyperLink = Nothing
        Me.lblProgramTotalAdjustedDays.Left = 3.917!
        Me.lblProgramTotalAdjustedDays.Name = "lblProgramTotalAdjustedDays"
        Me.lblProgramTotalAdjustedDays.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblProgramTotalAdjustedDays.Text = "Total Adjusted Days:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblProgramTotalAdjustedDays.Top = 0.198!
        Me.lblProgramTotalAdjustedDays.Width = 1.3021!
        '
        'TextBox61
        '
        Me.TextBox61.DataField = "=ProgramNameGroup + "" Total:"""
        Me.TextBox61.Height = 0.1666667!
        Me.TextBox61.Left = 0.0!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox61.Tag = ""
        Me.TextBox61.Text = "=[ProgramNameGroup] & "" Total:"""
        Me.TextBox61.Top = 0.0!
        Me.TextBox61.Width = 3.0!
        '
        'TextBox62
        '
        Me.TextBox62.DataField = "TotalFullTimePlus"
        Me.TextBox62.Height = 0.167!
        Me.TextBox62.Left = 5.5104!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.OutputFormat = resources.GetString("TextBox62.OutputFormat")
        Me.TextBox62.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox62.SummaryGroup = "ProgramIDHeader"
        Me.TextBox62.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox62.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox62.Tag = ""
        Me.TextBox62.Text = "FullTimePlus"
        Me.TextBox62.Top = 0.0!
        Me.TextBox62.Width = 0.3958!
        '
        'TextBox63
        '
        Me.TextBox63.DataField = "TotalFullTime"
        Me.TextBox63.Height = 0.167!
        Me.TextBox63.Left = 6.009!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.OutputFormat = resources.GetString("TextBox63.OutputFormat")
        Me.TextBox63.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox63.SummaryGroup = "ProgramIDHeader"
        Me.TextBox63.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox63.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox63.Tag = ""
        Me.TextBox63.Text = "FullTime"
        Me.TextBox63.Top = 0.0!
        Me.TextBox63.Width = 0.3958!
        '
        'TextBox64
        '
        Me.TextBox64.DataField = "TotalThreeQuarterTime"
        Me.TextBox64.Height = 0.167!
        Me.TextBox64.Left = 6.509!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.OutputFormat = resources.GetString("TextBox64.OutputFormat")
        Me.TextBox64.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox64.SummaryGroup = "ProgramIDHeader"
        Me.TextBox64.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox64.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox64.Tag = ""
        Me.TextBox64.Text = "ThreeQuarterTime"
        Me.TextBox64.Top = 0.0!
        Me.TextBox64.Width = 0.3958!
        '
        'TextBox65
        '
        Me.TextBox65.DataField = "TotalHalfTime"
        Me.TextBox65.Height = 0.167!
        Me.TextBox65.Left = 7.009!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.TextBox65.SummaryGroup = "ProgramIDHeader"
        Me.TextBox65.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox65.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox65.Tag = ""
        Me.TextBox65.Text = "HalfTime"
        Me.TextBox65.Top = 0.0!
        Me.TextBox65.Width = 0.3958!
        '
        'TextBox66
        '
        Me.TextBox66.DataField = "ScheduledHours"
        Me.TextBox66.Height = 0.1666667!
        Me.TextBox66.Left = 7.624!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        Me.TextBox66.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox66.SummaryGroup = "ProgramIDHeader"
        Me.TextBox66.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox66.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox66.Tag = ""
        Me.TextBox66.Text = "ScheduledHours"
        Me.TextBox66.Top = 0.0!
        Me.TextBox66.Width = 0.645139!
        '
        'TextBox67
        '
        Me.TextBox67.DataField = "ActualHours"
        Me.TextBox67.Height = 0.1666667!
        Me.TextBox67.Left = 8.269833!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        Me.TextBox67.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox67.SummaryGroup = "ProgramIDHeader"
        Me.TextBox67.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox67.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox67.Tag = ""
        Me.TextBox67.Text = "ActualHours"
        Me.TextBox67.Top = 0.0!
        Me.TextBox67.Width = 0.6347221!
        '
        'TextBox68
        '
        Me.TextBox68.DataField = "DailyVariance"
        Me.TextBox68.Height = 0.1666667!
        Me.TextBox68.Left = 8.90525!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.OutputFormat = resources.GetString("TextBox68.OutputFormat")
        Me.TextBox68.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.TextBox68.SummaryGroup = "ProgramIDHeader"
        Me.TextBox68.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox68.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox68.Tag = ""
        Me.TextBox68.Text = "DailyVariance"
        Me.TextBox68.Top = 0.0!
        Me.TextBox68.Width = 0.5305555!
        '
        'txtProgramFullTimePlusAdjustedDaysTotal
        '
        Me.txtProgramFullTimePlusAdjustedDaysTotal.DataField = "FullTimePlusAdjustmentFactorTotal"
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Height = 0.167!
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Left = 5.5104!
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Name = "txtProgramFullTimePlusAdjustedDaysTotal"
        Me.txtProgramFullTimePlusAdjustedDaysTotal.OutputFormat = resources.GetString("txtProgramFullTimePlusAdjustedDaysTotal.OutputFormat")
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProgramFullTimePlusAdjustedDaysTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFullTimePlusAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProgramFullTimePlusAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Tag = ""
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Text = "FullTimePlus"
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Top = 0.2192!
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProgramFullTimeAdjustedDaysTotal
        '
        Me.txtProgramFullTimeAdjustedDaysTotal.DataField = "FullTimeAdjustmentFactorTotal"
        Me.txtProgramFullTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProgramFullTimeAdjustedDaysTotal.Left = 6.009!
        Me.txtProgramFullTimeAdjustedDaysTotal.Name = "txtProgramFullTimeAdjustedDaysTotal"
        Me.txtProgramFullTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProgramFullTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProgramFullTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProgramFullTimeAdjustedDaysTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFullTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProgramFullTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFullTimeAdjustedDaysTotal.Tag = ""
        Me.txtProgramFullTimeAdjustedDaysTotal.Text = "FullTime"
        Me.txtProgramFullTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProgramFullTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProgramThreeQuarterTimeAdjustedDaysTotal
        '
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.DataField = "ThreeQuarterTimeAdjustmentFactorTotal"
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Left = 6.509!
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Name = "txtProgramThreeQuarterTimeAdjustedDaysTotal"
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProgramThreeQuarterTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Tag = ""
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Text = "ThreeQuarterTime"
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'txtProgramHalfTimeAdjustedDaysTotal
        '
        Me.txtProgramHalfTimeAdjustedDaysTotal.DataField = "HalfTimeAdjustmentFactorTotal"
        Me.txtProgramHalfTimeAdjustedDaysTotal.Height = 0.167!
        Me.txtProgramHalfTimeAdjustedDaysTotal.Left = 7.009!
        Me.txtProgramHalfTimeAdjustedDaysTotal.Name = "txtProgramHalfTimeAdjustedDaysTotal"
        Me.txtProgramHalfTimeAdjustedDaysTotal.OutputFormat = resources.GetString("txtProgramHalfTimeAdjustedDaysTotal.OutputFormat")
        Me.txtProgramHalfTimeAdjustedDaysTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtProgramHalfTimeAdjustedDaysTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramHalfTimeAdjustedDaysTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtProgramHalfTimeAdjustedDaysTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramHalfTimeAdjustedDaysTotal.Tag = ""
        Me.txtProgramHalfTimeAdjustedDaysTotal.Text = "HalfTime"
        Me.txtProgramHalfTimeAdjustedDaysTotal.Top = 0.2192!
        Me.txtProgramHalfTimeAdjustedDaysTotal.Width = 0.3958!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.4792!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.4792!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'ProgramNameGroupHeader
        '
        Me.ProgramNameGroupHeader.DataField = "ProgramNameGroup"
        Me.ProgramNameGroupHeader.Height = 0.0!
        Me.ProgramNameGroupHeader.Name = "ProgramNameGroupHeader"
        '
        'ProgramNameGroupFooter
        '
        Me.ProgramNameGroupFooter.Height = 0.0!
        Me.ProgramNameGroupFooter.Name = "ProgramNameGroupFooter"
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
        'ClassroomHeader
        '
        Me.ClassroomHeader.DataField = "Classroom"
        Me.ClassroomHeader.Height = 0.0!
        Me.ClassroomHeader.Name = "ClassroomHeader"
        '
        'ClassroomFooter
        '
        Me.ClassroomFooter.Height = 0.0!
        Me.ClassroomFooter.Name = "ClassroomFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'AttendanceEnrollmentReport
        '
        Me.MasterReport = False
        oleDBDataSource18.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
    "s2000.mdb"
        oleDBDataSource18.SQL = "Select * from [qrptAttendanceEnrollment]"
        Me.DataSource = oleDBDataSource18
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramNameGroupHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.GroupDesignationHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.GroupDesignationFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassroomFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ProgramNameGroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" & _
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendanceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduledHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVariance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialNeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimePlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbesenceReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThreeQuarterTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHalfTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppliedAdjustmentFactors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGroupDesignationTotalAdjustedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupDesignationFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupDeThreeQuartersAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupDesignationHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimePlusAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThreeQuarterTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHalfTimeAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildTotalAdjustedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassroomTotalAdjustedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderTotalAdjustedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramTotalAdjustedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramFullTimePlusAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramFullTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramThreeQuarterTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramHalfTimeAdjustedDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
