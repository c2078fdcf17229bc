Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Drawing.Tools
Imports System.Drawing.Printing

Partial Public Class CertificateReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_GARNEVIA))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtRegularRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line78 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtVacationRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line456 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtVacationScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSpecialistExt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line426 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCertificate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ParentNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnStopDate = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line360 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTelephoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line366 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblProviderName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label418 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderMailingAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line423 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line430 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.RMRFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CertificateReport_TALREVAN_RMR = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line303 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblRegularSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label333 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line322 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line145 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line146 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line373 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.OtherRateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNOAReport_OtherRates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line469 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label446 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.subText = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblAmendmentText = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularScheduleDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationScheduleDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderMailingAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmendmentText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.01041667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CheckBox1, Me.CheckBox8, Me.CheckBox16, Me.CheckBox9, Me.txtRegularRateType, Me.txtRegularWeeklyHours, Me.txtRegularFullTimeRate, Me.txtRegularPartTimeRate, Me.txtRegularScheduleDetailID, Me.Label326, Me.Label327, Me.Line78, Me.txtVacationRateType, Me.txtVacationWeeklyHours, Me.txtVacationFullTimeRate, Me.txtVacationPartTimeRate, Me.Label404, Me.Label405, Me.Line456, Me.txtVacationScheduleDetailID, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.Line1, Me.Line4, Me.Line5, Me.Line6, Me.TextBox2, Me.TextBox3, Me.Line15})
        Me.Detail.Height = 0.3343334!
        Me.Detail.Name = "Detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.DataField = "VacationVariable"
        Me.CheckBox1.Height = 0.167!
        Me.CheckBox1.Left = 3.937!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.0009999871!
        Me.CheckBox1.Width = 0.25!
        '
        'CheckBox8
        '
        Me.CheckBox8.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.DataField = "VacationSaturday"
        Me.CheckBox8.Height = 0.167!
        Me.CheckBox8.Left = 5.187!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.0009999871!
        Me.CheckBox8.Width = 0.1669998!
        '
        'CheckBox16
        '
        Me.CheckBox16.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.DataField = "RegularSaturday"
        Me.CheckBox16.Height = 0.167!
        Me.CheckBox16.Left = 1.25!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 0.0009999871!
        Me.CheckBox16.Width = 0.1669998!
        '
        'CheckBox9
        '
        Me.CheckBox9.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.DataField = "RegularVariable"
        Me.CheckBox9.Height = 0.167!
        Me.CheckBox9.Left = 0!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.0009999871!
        Me.CheckBox9.Width = 0.25!
        '
        'txtRegularRateType
        '
        Me.txtRegularRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularRateType.DataField = "RegularRateType"
        Me.txtRegularRateType.Height = 0.1666667!
        Me.txtRegularRateType.Left = 2.5!
        Me.txtRegularRateType.Name = "txtRegularRateType"
        Me.txtRegularRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtRegularRateType.Tag = ""
        Me.txtRegularRateType.Text = "RegularRateType"
        Me.txtRegularRateType.Top = 0.0009999871!
        Me.txtRegularRateType.Width = 0.5760007!
        '
        'txtRegularWeeklyHours
        '
        Me.txtRegularWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularWeeklyHours.DataField = "RegularHours"
        Me.txtRegularWeeklyHours.Height = 0.1666667!
        Me.txtRegularWeeklyHours.Left = 1.417!
        Me.txtRegularWeeklyHours.Name = "txtRegularWeeklyHours"
        Me.txtRegularWeeklyHours.OutputFormat = resources.GetString("txtRegularWeeklyHours.OutputFormat")
        Me.txtRegularWeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtRegularWeeklyHours.Tag = ""
        Me.txtRegularWeeklyHours.Text = "RegularWeeklyHours"
        Me.txtRegularWeeklyHours.Top = 0.0009999871!
        Me.txtRegularWeeklyHours.Width = 0.5830002!
        '
        'txtRegularFullTimeRate
        '
        Me.txtRegularFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularFullTimeRate.DataField = "RegularFullTimeRate"
        Me.txtRegularFullTimeRate.Height = 0.1666667!
        Me.txtRegularFullTimeRate.Left = 3.284334!
        Me.txtRegularFullTimeRate.Name = "txtRegularFullTimeRate"
        Me.txtRegularFullTimeRate.OutputFormat = resources.GetString("txtRegularFullTimeRate.OutputFormat")
        Me.txtRegularFullTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtRegularFullTimeRate.Tag = ""
        Me.txtRegularFullTimeRate.Text = "RegularFullTimeRate"
        Me.txtRegularFullTimeRate.Top = 0.0009999871!
        Me.txtRegularFullTimeRate.Width = 0.6526664!
        '
        'txtRegularPartTimeRate
        '
        Me.txtRegularPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularPartTimeRate.DataField = "RegularPartTimeRate"
        Me.txtRegularPartTimeRate.Height = 0.1666667!
        Me.txtRegularPartTimeRate.Left = 3.284334!
        Me.txtRegularPartTimeRate.Name = "txtRegularPartTimeRate"
        Me.txtRegularPartTimeRate.OutputFormat = resources.GetString("txtRegularPartTimeRate.OutputFormat")
        Me.txtRegularPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtRegularPartTimeRate.Tag = ""
        Me.txtRegularPartTimeRate.Text = "RegularPartTimeRate"
        Me.txtRegularPartTimeRate.Top = 0.1676667!
        Me.txtRegularPartTimeRate.Width = 0.6526664!
        '
        'txtRegularScheduleDetailID
        '
        Me.txtRegularScheduleDetailID.DataField = "RegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Height = 0.1458333!
        Me.txtRegularScheduleDetailID.Left = 1.125!
        Me.txtRegularScheduleDetailID.Name = "txtRegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtRegularScheduleDetailID.Tag = ""
        Me.txtRegularScheduleDetailID.Text = "RegularScheduleDetailID"
        Me.txtRegularScheduleDetailID.Top = 0.1676667!
        Me.txtRegularScheduleDetailID.Visible = False
        Me.txtRegularScheduleDetailID.Width = 0.1666667!
        '
        'Label326
        '
        Me.Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Height = 0.1666667!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 3.076!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label326.Tag = "DetachedLabel"
        Me.Label326.Text = "FT"
        Me.Label326.Top = 0.0009999871!
        Me.Label326.Width = 0.2083333!
        '
        'Label327
        '
        Me.Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Height = 0.1666667!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 3.076!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label327.Tag = "DetachedLabel"
        Me.Label327.Text = "PT"
        Me.Label327.Top = 0.1676667!
        Me.Label327.Width = 0.2083333!
        '
        'Line78
        '
        Me.Line78.Height = 0.3333333!
        Me.Line78.Left = 3.937!
        Me.Line78.LineWeight = 2.0!
        Me.Line78.Name = "Line78"
        Me.Line78.Tag = ""
        Me.Line78.Top = 0.0009999871!
        Me.Line78.Width = 0!
        Me.Line78.X1 = 3.937!
        Me.Line78.X2 = 3.937!
        Me.Line78.Y1 = 0.0009999871!
        Me.Line78.Y2 = 0.3343333!
        '
        'txtVacationRateType
        '
        Me.txtVacationRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationRateType.DataField = "VacationRateType"
        Me.txtVacationRateType.Height = 0.1666667!
        Me.txtVacationRateType.Left = 6.5!
        Me.txtVacationRateType.Name = "txtVacationRateType"
        Me.txtVacationRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtVacationRateType.Tag = ""
        Me.txtVacationRateType.Text = "VacationRateType"
        Me.txtVacationRateType.Top = 0.0009999871!
        Me.txtVacationRateType.Width = 0.5839996!
        '
        'txtVacationWeeklyHours
        '
        Me.txtVacationWeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationWeeklyHours.DataField = "VacationHours"
        Me.txtVacationWeeklyHours.Height = 0.1666667!
        Me.txtVacationWeeklyHours.Left = 5.375!
        Me.txtVacationWeeklyHours.Name = "txtVacationWeeklyHours"
        Me.txtVacationWeeklyHours.OutputFormat = resources.GetString("txtVacationWeeklyHours.OutputFormat")
        Me.txtVacationWeeklyHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVacationWeeklyHours.Tag = ""
        Me.txtVacationWeeklyHours.Text = "VacationWeeklyHours"
        Me.txtVacationWeeklyHours.Top = 0.0009999871!
        Me.txtVacationWeeklyHours.Width = 0.552!
        '
        'txtVacationFullTimeRate
        '
        Me.txtVacationFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationFullTimeRate.DataField = "VacationFullTimeRate"
        Me.txtVacationFullTimeRate.Height = 0.1666667!
        Me.txtVacationFullTimeRate.Left = 7.292333!
        Me.txtVacationFullTimeRate.Name = "txtVacationFullTimeRate"
        Me.txtVacationFullTimeRate.OutputFormat = resources.GetString("txtVacationFullTimeRate.OutputFormat")
        Me.txtVacationFullTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVacationFullTimeRate.Tag = ""
        Me.txtVacationFullTimeRate.Text = "VacationFullTimeRate"
        Me.txtVacationFullTimeRate.Top = 0.0009999871!
        Me.txtVacationFullTimeRate.Width = 0.6458333!
        '
        'txtVacationPartTimeRate
        '
        Me.txtVacationPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationPartTimeRate.DataField = "VacationPartTimeRate"
        Me.txtVacationPartTimeRate.Height = 0.1666667!
        Me.txtVacationPartTimeRate.Left = 7.292333!
        Me.txtVacationPartTimeRate.Name = "txtVacationPartTimeRate"
        Me.txtVacationPartTimeRate.OutputFormat = resources.GetString("txtVacationPartTimeRate.OutputFormat")
        Me.txtVacationPartTimeRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVacationPartTimeRate.Tag = ""
        Me.txtVacationPartTimeRate.Text = "VacationPartTimeRate"
        Me.txtVacationPartTimeRate.Top = 0.1676667!
        Me.txtVacationPartTimeRate.Width = 0.6458333!
        '
        'Label404
        '
        Me.Label404.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label404.Height = 0.1666667!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 7.084!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label404.Tag = "DetachedLabel"
        Me.Label404.Text = "FT"
        Me.Label404.Top = 0.0009999871!
        Me.Label404.Width = 0.2083333!
        '
        'Label405
        '
        Me.Label405.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label405.Height = 0.1666667!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 7.084!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label405.Tag = "DetachedLabel"
        Me.Label405.Text = "PT"
        Me.Label405.Top = 0.1676667!
        Me.Label405.Width = 0.2083333!
        '
        'Line456
        '
        Me.Line456.Height = 0.3326389!
        Me.Line456.Left = 7.963!
        Me.Line456.LineWeight = 4.0!
        Me.Line456.Name = "Line456"
        Me.Line456.Tag = ""
        Me.Line456.Top = 0!
        Me.Line456.Width = 0!
        Me.Line456.X1 = 7.963!
        Me.Line456.X2 = 7.963!
        Me.Line456.Y1 = 0!
        Me.Line456.Y2 = 0.3326389!
        '
        'txtVacationScheduleDetailID
        '
        Me.txtVacationScheduleDetailID.DataField = "VacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Height = 0.1458333!
        Me.txtVacationScheduleDetailID.Left = 4.666667!
        Me.txtVacationScheduleDetailID.Name = "txtVacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtVacationScheduleDetailID.Tag = ""
        Me.txtVacationScheduleDetailID.Text = "VacationScheduleDetailID"
        Me.txtVacationScheduleDetailID.Top = 0.1676667!
        Me.txtVacationScheduleDetailID.Visible = False
        Me.txtVacationScheduleDetailID.Width = 0.1666667!
        '
        'CheckBox2
        '
        Me.CheckBox2.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.DataField = "VacationSunday"
        Me.CheckBox2.Height = 0.167!
        Me.CheckBox2.Left = 4.187!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.0009999871!
        Me.CheckBox2.Width = 0.1669998!
        '
        'CheckBox3
        '
        Me.CheckBox3.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.DataField = "VacationMonday"
        Me.CheckBox3.Height = 0.167!
        Me.CheckBox3.Left = 4.354!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.0009999871!
        Me.CheckBox3.Width = 0.1669998!
        '
        'CheckBox4
        '
        Me.CheckBox4.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.DataField = "VacationTuesday"
        Me.CheckBox4.Height = 0.167!
        Me.CheckBox4.Left = 4.52!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.0009999871!
        Me.CheckBox4.Width = 0.1669998!
        '
        'CheckBox5
        '
        Me.CheckBox5.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.DataField = "VacationWednesday"
        Me.CheckBox5.Height = 0.167!
        Me.CheckBox5.Left = 4.687!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.0009999871!
        Me.CheckBox5.Width = 0.1669998!
        '
        'CheckBox6
        '
        Me.CheckBox6.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.DataField = "VacationThursday"
        Me.CheckBox6.Height = 0.167!
        Me.CheckBox6.Left = 4.854!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.0009999871!
        Me.CheckBox6.Width = 0.1669998!
        '
        'CheckBox7
        '
        Me.CheckBox7.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.DataField = "VacationFriday"
        Me.CheckBox7.Height = 0.167!
        Me.CheckBox7.Left = 5.02!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.0009999871!
        Me.CheckBox7.Width = 0.1669998!
        '
        'CheckBox10
        '
        Me.CheckBox10.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox10.DataField = "RegularSunday"
        Me.CheckBox10.Height = 0.167!
        Me.CheckBox10.Left = 0.25!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.0009999871!
        Me.CheckBox10.Width = 0.1669998!
        '
        'CheckBox11
        '
        Me.CheckBox11.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.DataField = "RegularMonday"
        Me.CheckBox11.Height = 0.167!
        Me.CheckBox11.Left = 0.4169998!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 0.0009999871!
        Me.CheckBox11.Width = 0.1669998!
        '
        'CheckBox12
        '
        Me.CheckBox12.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox12.DataField = "RegularTuesday"
        Me.CheckBox12.Height = 0.167!
        Me.CheckBox12.Left = 0.5830002!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 0.0009999871!
        Me.CheckBox12.Width = 0.1669998!
        '
        'CheckBox13
        '
        Me.CheckBox13.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox13.DataField = "RegularWednesday"
        Me.CheckBox13.Height = 0.167!
        Me.CheckBox13.Left = 0.75!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 0.0009999871!
        Me.CheckBox13.Width = 0.1669998!
        '
        'CheckBox14
        '
        Me.CheckBox14.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.DataField = "RegularThursday"
        Me.CheckBox14.Height = 0.167!
        Me.CheckBox14.Left = 0.917!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 0.0009999871!
        Me.CheckBox14.Width = 0.1669998!
        '
        'CheckBox15
        '
        Me.CheckBox15.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.DataField = "RegularFriday"
        Me.CheckBox15.Height = 0.167!
        Me.CheckBox15.Left = 1.083001!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 0.0009999871!
        Me.CheckBox15.Width = 0.1669998!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 3.938!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.168!
        Me.Line1.Width = 1.437!
        Me.Line1.X1 = 3.938!
        Me.Line1.X2 = 5.375!
        Me.Line1.Y1 = 0.168!
        Me.Line1.Y2 = 0.168!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.168!
        Me.Line4.Width = 1.415999!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 1.415999!
        Me.Line4.Y1 = 0.168!
        Me.Line4.Y2 = 0.168!
        '
        'Line5
        '
        Me.Line5.Height = 0.168!
        Me.Line5.Left = 0.25!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 0.25!
        Me.Line5.X2 = 0.25!
        Me.Line5.Y1 = 0.168!
        Me.Line5.Y2 = 0!
        '
        'Line6
        '
        Me.Line6.Height = 0.168!
        Me.Line6.Left = 4.187!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.0009999871!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 4.187!
        Me.Line6.X2 = 4.187!
        Me.Line6.Y1 = 0.169!
        Me.Line6.Y2 = 0.0009999871!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "RegularWeeklyHours"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 2.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "RegularWeeklyHours"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.5000001!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "VacationWeeklyHours"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 5.927!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "VacationWeeklyHours"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.5730004!
        '
        'Line15
        '
        Me.Line15.Height = 0.3326389!
        Me.Line15.Left = 0.015!
        Me.Line15.LineWeight = 4.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 0.015!
        Me.Line15.X2 = 0.015!
        Me.Line15.Y1 = 0!
        Me.Line15.Y2 = 0.3326389!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.Line263, Me.txtSpecialist, Me.Label125, Me.Line153, Me.txtSpecialistExt, Me.Label425, Me.Line426, Me.lblCertificate, Me.LogoImage})
        Me.ReportHeader1.Height = 1.177083!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 7.917!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.2083333!
        Me.txtAgencyPhone.Left = 0.04166668!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.4166667!
        Me.txtAgencyPhone.Width = 7.875334!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.2083333!
        Me.txtAgencyAddress.Left = 1.344!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.219!
        Me.txtAgencyAddress.Width = 6.573!
        '
        'Line263
        '
        Me.Line263.Height = 0.02100003!
        Me.Line263.Left = 0!
        Me.Line263.LineWeight = 3.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 0.802!
        Me.Line263.Width = 7.979001!
        Me.Line263.X1 = 0!
        Me.Line263.X2 = 7.979001!
        Me.Line263.Y1 = 0.802!
        Me.Line263.Y2 = 0.823!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.15625!
        Me.txtSpecialist.Left = 5.625!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 0.4270833!
        Me.txtSpecialist.Width = 1.604167!
        '
        'Label125
        '
        Me.Label125.Height = 0.15625!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.041667!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Specialist:"
        Me.Label125.Top = 0.4270833!
        Me.Label125.Width = 0.5416667!
        '
        'Line153
        '
        Me.Line153.Height = 0!
        Me.Line153.Left = 5.614583!
        Me.Line153.LineWeight = 0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 0.59375!
        Me.Line153.Width = 1.614584!
        Me.Line153.X1 = 5.614583!
        Me.Line153.X2 = 7.229167!
        Me.Line153.Y1 = 0.59375!
        Me.Line153.Y2 = 0.59375!
        '
        'txtSpecialistExt
        '
        Me.txtSpecialistExt.DataField = "SpecialistExtension"
        Me.txtSpecialistExt.Height = 0.15625!
        Me.txtSpecialistExt.Left = 7.541667!
        Me.txtSpecialistExt.Name = "txtSpecialistExt"
        Me.txtSpecialistExt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtSpecialistExt.Tag = ""
        Me.txtSpecialistExt.Text = "SpecialistExtension"
        Me.txtSpecialistExt.Top = 0.4270833!
        Me.txtSpecialistExt.Width = 0.375!
        '
        'Label425
        '
        Me.Label425.Height = 0.15625!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 7.25!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label425.Tag = ""
        Me.Label425.Text = "Ext:"
        Me.Label425.Top = 0.4270833!
        Me.Label425.Width = 0.25!
        '
        'Line426
        '
        Me.Line426.Height = 0!
        Me.Line426.Left = 7.53125!
        Me.Line426.LineWeight = 0!
        Me.Line426.Name = "Line426"
        Me.Line426.Tag = ""
        Me.Line426.Top = 0.59375!
        Me.Line426.Width = 0.385417!
        Me.Line426.X1 = 7.53125!
        Me.Line426.X2 = 7.916667!
        Me.Line426.Y1 = 0.59375!
        Me.Line426.Y2 = 0.59375!
        '
        'lblCertificate
        '
        Me.lblCertificate.Height = 0.25!
        Me.lblCertificate.HyperLink = Nothing
        Me.lblCertificate.Left = 0.078!
        Me.lblCertificate.Name = "lblCertificate"
        Me.lblCertificate.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblCertificate.Tag = ""
        Me.lblCertificate.Text = "CHILD CARE SERVICE CERTIFICATE" & vbCrLf & "            "
        Me.lblCertificate.Top = 0.8750001!
        Me.lblCertificate.Width = 7.916667!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.802!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 1.344!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'ParentNameHeader
        '
        Me.ParentNameHeader.DataField = ""
        Me.ParentNameHeader.Height = 0!
        Me.ParentNameHeader.Name = "ParentNameHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label446, Me.ReportInfo1, Me.ReportInfo2})
        Me.GroupFooter1.Height = 0.2604167!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label32, Me.Label33, Me.txtParentName, Me.txtAddress1, Me.Label134, Me.txtFamilyID, Me.txtStartDate, Me.txtStopDate, Me.Label152, Me.Line149, Me.Line150, Me.lnStopDate, Me.Label357, Me.Line358, Me.Line360, Me.txtTelephoneNumber, Me.Label365, Me.Line366, Me.Line2})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.668!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label32
        '
        Me.Label32.Height = 0.1854167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.04720855!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Parent Name:"
        Me.Label32.Top = 0!
        Me.Label32.Width = 0.875!
        '
        'Label33
        '
        Me.Label33.Height = 0.1854167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.04720855!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Parent's Address:"
        Me.Label33.Top = 0.2083333!
        Me.Label33.Width = 1.041667!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.1868056!
        Me.txtParentName.Left = 0.9222085!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0!
        Me.txtParentName.Width = 2.5!
        '
        'txtAddress1
        '
        Me.txtAddress1.DataField = "ParentAddress"
        Me.txtAddress1.Height = 0.1861111!
        Me.txtAddress1.Left = 1.088875!
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAddress1.Tag = "Source=ParentAddress"
        Me.txtAddress1.Text = "ParentAddress"
        Me.txtAddress1.Top = 0.2083333!
        Me.txtAddress1.Width = 5.0!
        '
        'Label134
        '
        Me.Label134.Height = 0.1854167!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.474292!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Family ID:"
        Me.Label134.Top = 0!
        Me.Label134.Width = 0.6145833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1868056!
        Me.txtFamilyID.Left = 4.078459!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0!
        Me.txtFamilyID.Width = 0.75!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1868056!
        Me.txtStartDate.Left = 5.484709!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0!
        Me.txtStartDate.Width = 0.90625!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1868056!
        Me.txtStopDate.Left = 7.036792!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0!
        Me.txtStopDate.Width = 0.9263889!
        '
        'Label152
        '
        Me.Label152.Height = 0.1854167!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 6.411793!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label152.Tag = ""
        Me.Label152.Text = "End Date:                                                                                        "
        Me.Label152.Top = 0!
        Me.Label152.Width = 0.625!
        '
        'Line149
        '
        Me.Line149.Height = 0!
        Me.Line149.Left = 1.047209!
        Me.Line149.LineWeight = 0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 0.40625!
        Me.Line149.Width = 5.041666!
        Me.Line149.X1 = 1.047209!
        Me.Line149.X2 = 6.088875!
        Me.Line149.Y1 = 0.40625!
        Me.Line149.Y2 = 0.40625!
        '
        'Line150
        '
        Me.Line150.Height = 0!
        Me.Line150.Left = 5.484709!
        Me.Line150.LineWeight = 0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 0.1979167!
        Me.Line150.Width = 0.9055562!
        Me.Line150.X1 = 5.484709!
        Me.Line150.X2 = 6.390265!
        Me.Line150.Y1 = 0.1979167!
        Me.Line150.Y2 = 0.1979167!
        '
        'lnStopDate
        '
        Me.lnStopDate.Height = 0!
        Me.lnStopDate.Left = 7.036792!
        Me.lnStopDate.LineWeight = 0!
        Me.lnStopDate.Name = "lnStopDate"
        Me.lnStopDate.Tag = ""
        Me.lnStopDate.Top = 0.1979167!
        Me.lnStopDate.Width = 0.9263892!
        Me.lnStopDate.X1 = 7.036792!
        Me.lnStopDate.X2 = 7.963181!
        Me.lnStopDate.Y1 = 0.1979167!
        Me.lnStopDate.Y2 = 0.1979167!
        '
        'Label357
        '
        Me.Label357.Height = 0.1854167!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 4.849293!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label357.Tag = ""
        Me.Label357.Text = "Start Date:"
        Me.Label357.Top = 0!
        Me.Label357.Width = 0.6354167!
        '
        'Line358
        '
        Me.Line358.Height = 0!
        Me.Line358.Left = 4.078459!
        Me.Line358.LineWeight = 0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 0.1979167!
        Me.Line358.Width = 0.75!
        Me.Line358.X1 = 4.078459!
        Me.Line358.X2 = 4.828459!
        Me.Line358.Y1 = 0.1979167!
        Me.Line358.Y2 = 0.1979167!
        '
        'Line360
        '
        Me.Line360.Height = 0!
        Me.Line360.Left = 0.9222085!
        Me.Line360.LineWeight = 0!
        Me.Line360.Name = "Line360"
        Me.Line360.Tag = ""
        Me.Line360.Top = 0.1979167!
        Me.Line360.Width = 2.489583!
        Me.Line360.X1 = 0.9222085!
        Me.Line360.X2 = 3.411792!
        Me.Line360.Y1 = 0.1979167!
        Me.Line360.Y2 = 0.1979167!
        '
        'txtTelephoneNumber
        '
        Me.txtTelephoneNumber.DataField = "HomePhone"
        Me.txtTelephoneNumber.Height = 0.1854167!
        Me.txtTelephoneNumber.Left = 1.255542!
        Me.txtTelephoneNumber.Name = "txtTelephoneNumber"
        Me.txtTelephoneNumber.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtTelephoneNumber.Tag = ""
        Me.txtTelephoneNumber.Text = "HomePhone"
        Me.txtTelephoneNumber.Top = 0.4170834!
        Me.txtTelephoneNumber.Width = 1.165972!
        '
        'Label365
        '
        Me.Label365.Height = 0.1854167!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.04720855!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Telephone Number:"
        Me.Label365.Top = 0.4170834!
        Me.Label365.Width = 1.208333!
        '
        'Line366
        '
        Me.Line366.Height = 0!
        Me.Line366.Left = 1.255209!
        Me.Line366.LineWeight = 0!
        Me.Line366.Name = "Line366"
        Me.Line366.Tag = ""
        Me.Line366.Top = 0.595!
        Me.Line366.Width = 1.165945!
        Me.Line366.X1 = 1.255209!
        Me.Line366.X2 = 2.421154!
        Me.Line366.Y1 = 0.595!
        Me.Line366.Y2 = 0.595!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.068!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.668!
        Me.Line2.Width = 7.916!
        Me.Line2.X1 = 0.068!
        Me.Line2.X2 = 7.984!
        Me.Line2.Y1 = 0.668!
        Me.Line2.Y2 = 0.668!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subText, Me.lblAmendmentText})
        Me.GroupFooter2.Height = 0.84375!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.Label178, Me.txtProviderID, Me.Line180, Me.Label216, Me.txtProviderType, Me.Line241, Me.lblProviderName, Me.Label418, Me.txtProviderPhoneNumber, Me.Line420, Me.Label421, Me.txtProviderMailingAddress, Me.Line423, Me.Line430, Me.Line12, Me.Line16, Me.TextBox4})
        Me.GroupFooter3.Height = 0.6747222!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1847222!
        Me.txtProviderName.Left = 1.010417!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = "Source=ParentName"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 3.260417!
        '
        'Label178
        '
        Me.Label178.Height = 0.1847222!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 4.322917!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label178.Tag = ""
        Me.Label178.Text = "Provider ID:"
        Me.Label178.Top = 0!
        Me.Label178.Width = 0.75!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1847222!
        Me.txtProviderID.Left = 5.072917!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0!
        Me.txtProviderID.Width = 0.6354167!
        '
        'Line180
        '
        Me.Line180.Height = 0!
        Me.Line180.Left = 1.010417!
        Me.Line180.LineWeight = 0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.1875!
        Me.Line180.Width = 3.28125!
        Me.Line180.X1 = 1.010417!
        Me.Line180.X2 = 4.291667!
        Me.Line180.Y1 = 0.1875!
        Me.Line180.Y2 = 0.1875!
        '
        'Label216
        '
        Me.Label216.Height = 0.1847222!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 4.3125!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Type of Care:"
        Me.Label216.Top = 0.2083333!
        Me.Label216.Width = 0.7916667!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1847222!
        Me.txtProviderType.Left = 5.104167!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 0.2083333!
        Me.txtProviderType.Width = 2.875!
        '
        'Line241
        '
        Me.Line241.Height = 0!
        Me.Line241.Left = 5.072917!
        Me.Line241.LineWeight = 0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 0.1875!
        Me.Line241.Width = 0.645833!
        Me.Line241.X1 = 5.072917!
        Me.Line241.X2 = 5.71875!
        Me.Line241.Y1 = 0.1875!
        Me.Line241.Y2 = 0.1875!
        '
        'lblProviderName
        '
        Me.lblProviderName.Height = 0.1847222!
        Me.lblProviderName.HyperLink = Nothing
        Me.lblProviderName.Left = 0.02083349!
        Me.lblProviderName.Name = "lblProviderName"
        Me.lblProviderName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblProviderName.Tag = "Source=ParentName"
        Me.lblProviderName.Text = "Provider Name:"
        Me.lblProviderName.Top = 0!
        Me.lblProviderName.Width = 1.0!
        '
        'Label418
        '
        Me.Label418.Height = 0.1847222!
        Me.Label418.HyperLink = Nothing
        Me.Label418.Left = 4.292!
        Me.Label418.Name = "Label418"
        Me.Label418.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label418.Tag = ""
        Me.Label418.Text = "Telephone No:"
        Me.Label418.Top = 0.43!
        Me.Label418.Width = 0.8854167!
        '
        'txtProviderPhoneNumber
        '
        Me.txtProviderPhoneNumber.DataField = "ProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Height = 0.1847222!
        Me.txtProviderPhoneNumber.Left = 5.208!
        Me.txtProviderPhoneNumber.Name = "txtProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderPhoneNumber.Tag = ""
        Me.txtProviderPhoneNumber.Text = "ProviderPhoneNumber"
        Me.txtProviderPhoneNumber.Top = 0.43!
        Me.txtProviderPhoneNumber.Width = 2.292!
        '
        'Line420
        '
        Me.Line420.Height = 0!
        Me.Line420.Left = 5.218417!
        Me.Line420.LineWeight = 0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.6279167!
        Me.Line420.Width = 2.281583!
        Me.Line420.X1 = 5.218417!
        Me.Line420.X2 = 7.5!
        Me.Line420.Y1 = 0.6279167!
        Me.Line420.Y2 = 0.6279167!
        '
        'Label421
        '
        Me.Label421.Height = 0.1847222!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 0!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Mailing Address:"
        Me.Label421.Top = 0.185!
        Me.Label421.Width = 1.052083!
        '
        'txtProviderMailingAddress
        '
        Me.txtProviderMailingAddress.DataField = "ProviderMailingAddress1"
        Me.txtProviderMailingAddress.Height = 0.1847222!
        Me.txtProviderMailingAddress.Left = 1.063!
        Me.txtProviderMailingAddress.Name = "txtProviderMailingAddress"
        Me.txtProviderMailingAddress.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderMailingAddress.Tag = "Source=ParentAddress"
        Me.txtProviderMailingAddress.Text = "ProviderMailingAddress"
        Me.txtProviderMailingAddress.Top = 0.187!
        Me.txtProviderMailingAddress.Width = 3.229!
        '
        'Line423
        '
        Me.Line423.Height = 0!
        Me.Line423.Left = 1.021!
        Me.Line423.LineWeight = 0!
        Me.Line423.Name = "Line423"
        Me.Line423.Tag = ""
        Me.Line423.Top = 0.393!
        Me.Line423.Width = 3.209!
        Me.Line423.X1 = 1.021!
        Me.Line423.X2 = 4.23!
        Me.Line423.Y1 = 0.393!
        Me.Line423.Y2 = 0.393!
        '
        'Line430
        '
        Me.Line430.Height = 0!
        Me.Line430.Left = 5.104167!
        Me.Line430.LineWeight = 0!
        Me.Line430.Name = "Line430"
        Me.Line430.Tag = ""
        Me.Line430.Top = 0.4069445!
        Me.Line430.Width = 2.875!
        Me.Line430.X1 = 5.104167!
        Me.Line430.X2 = 7.979167!
        Me.Line430.Y1 = 0.4069445!
        Me.Line430.Y2 = 0.4069445!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 1.021!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.185!
        Me.Line12.Width = 3.209!
        Me.Line12.X1 = 1.021!
        Me.Line12.X2 = 4.23!
        Me.Line12.Y1 = 0.185!
        Me.Line12.Y2 = 0.185!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 1.021!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.615!
        Me.Line16.Width = 3.209!
        Me.Line16.X1 = 1.021!
        Me.Line16.X2 = 4.23!
        Me.Line16.Y1 = 0.615!
        Me.Line16.Y2 = 0.615!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProviderCityStateZip"
        Me.TextBox4.Height = 0.1847222!
        Me.TextBox4.Left = 1.021!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = "Source=ParentAddress"
        Me.TextBox4.Text = "ProviderCityStateZip"
        Me.TextBox4.Top = 0.443!
        Me.TextBox4.Width = 3.229!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'RMRFooter
        '
        Me.RMRFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.CertificateReport_TALREVAN_RMR, Me.Line14})
        Me.RMRFooter.Height = 0.5838333!
        Me.RMRFooter.Name = "RMRFooter"
        '
        'Label2
        '
        Me.Label2.Height = 0.167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.06270838!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Regional Market Rate"
        Me.Label2.Top = 0!
        Me.Label2.Width = 1.594!
        '
        'CertificateReport_TALREVAN_RMR
        '
        Me.CertificateReport_TALREVAN_RMR.CloseBorder = False
        Me.CertificateReport_TALREVAN_RMR.Height = 0.1666667!
        Me.CertificateReport_TALREVAN_RMR.Left = 0.04570832!
        Me.CertificateReport_TALREVAN_RMR.Name = "CertificateReport_TALREVAN_RMR"
        Me.CertificateReport_TALREVAN_RMR.Report = Nothing
        Me.CertificateReport_TALREVAN_RMR.ReportName = "CertificateReport_TALREVAN_RMR"
        Me.CertificateReport_TALREVAN_RMR.Top = 0.219!
        Me.CertificateReport_TALREVAN_RMR.Width = 7.938194!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0!
        Me.Line14.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.563!
        Me.Line14.Width = 7.958334!
        Me.Line14.X1 = 0!
        Me.Line14.X2 = 7.958334!
        Me.Line14.Y1 = 0.563!
        Me.Line14.Y2 = 0.563!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label206, Me.Label215, Me.txtSchedule, Me.Label302, Me.Line303, Me.Label197, Me.txtRegistrationMaterials, Me.Line225, Me.Label288, Me.txtFeeDate, Me.Line290, Me.CheckBox17, Me.Line3})
        Me.GroupFooter5.Height = 0.5625001!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'Label206
        '
        Me.Label206.Height = 0.1770833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 1.5!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Sibling Discount"
        Me.Label206.Top = 0!
        Me.Label206.Width = 1.041667!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 2.739582!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Yes"
        Me.Label215.Top = 0!
        Me.Label215.Width = 0.2604167!
        '
        'txtSchedule
        '
        Me.txtSchedule.DataField = "ScheduleID"
        Me.txtSchedule.Height = 0.1666667!
        Me.txtSchedule.Left = 0.7916665!
        Me.txtSchedule.Name = "txtSchedule"
        Me.txtSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtSchedule.Tag = ""
        Me.txtSchedule.Text = "ScheduleID"
        Me.txtSchedule.Top = 0!
        Me.txtSchedule.Width = 0.5416667!
        '
        'Label302
        '
        Me.Label302.Height = 0.1770833!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Schedule ID:"
        Me.Label302.Top = 0!
        Me.Label302.Width = 0.7916667!
        '
        'Line303
        '
        Me.Line303.Height = 0!
        Me.Line303.Left = 0.7916665!
        Me.Line303.LineWeight = 0!
        Me.Line303.Name = "Line303"
        Me.Line303.Tag = ""
        Me.Line303.Top = 0.1666668!
        Me.Line303.Width = 0.5520835!
        Me.Line303.X1 = 0.7916665!
        Me.Line303.X2 = 1.34375!
        Me.Line303.Y1 = 0.1666668!
        Me.Line303.Y2 = 0.1666668!
        '
        'Label197
        '
        Me.Label197.Height = 0.1666667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Registration/Materials Fee"
        Me.Label197.Top = 0.2083334!
        Me.Label197.Width = 1.583333!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 1.583333!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 0.2083334!
        Me.txtRegistrationMaterials.Width = 1.09375!
        '
        'Line225
        '
        Me.Line225.Height = 0!
        Me.Line225.Left = 1.583333!
        Me.Line225.LineWeight = 0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 0.3541667!
        Me.Line225.Width = 1.104167!
        Me.Line225.X1 = 1.583333!
        Me.Line225.X2 = 2.6875!
        Me.Line225.Y1 = 0.3541667!
        Me.Line225.Y2 = 0.3541667!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 2.90625!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Fee Date"
        Me.Label288.Top = 0.2083334!
        Me.Label288.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.15625!
        Me.txtFeeDate.Left = 3.53125!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 0.2083334!
        Me.txtFeeDate.Width = 0.8020833!
        '
        'Line290
        '
        Me.Line290.Height = 0!
        Me.Line290.Left = 3.520832!
        Me.Line290.LineWeight = 0!
        Me.Line290.Name = "Line290"
        Me.Line290.Tag = ""
        Me.Line290.Top = 0.3541667!
        Me.Line290.Width = 0.8125!
        Me.Line290.X1 = 3.520832!
        Me.Line290.X2 = 4.333332!
        Me.Line290.Y1 = 0.3541667!
        Me.Line290.Y2 = 0.3541667!
        '
        'CheckBox17
        '
        Me.CheckBox17.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.DataField = "SiblingDiscount"
        Me.CheckBox17.Height = 0.167!
        Me.CheckBox17.Left = 2.573!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 0.00983341!
        Me.CheckBox17.Width = 0.1669998!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.5100001!
        Me.Line3.Width = 7.958333!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.958333!
        Me.Line3.Y1 = 0.5100001!
        Me.Line3.Y2 = 0.5100001!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'NotesFooter
        '
        Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label1, Me.Line13})
        Me.NotesFooter.Height = 0.3854166!
        Me.NotesFooter.Name = "NotesFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Memo"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.5052084!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Memo"
        Me.TextBox1.Top = 0.04166666!
        Me.TextBox1.Width = 7.479167!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02604175!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Notes:"
        Me.Label1.Top = 0.04166666!
        Me.Label1.Width = 0.4791667!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.015!
        Me.Line13.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.343!
        Me.Line13.Width = 7.958334!
        Me.Line13.X1 = 0.015!
        Me.Line13.X2 = 7.973334!
        Me.Line13.Y1 = 0.343!
        Me.Line13.Y2 = 0.343!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblRegularSchedule, Me.Label389, Me.Label325, Me.Label305, Me.Label303, Me.Label429, Me.Line265, Me.Label333, Me.Label335, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.Line322, Me.Label377, Me.Label378, Me.Label379, Me.Label382, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label406, Me.Label410, Me.Label127, Me.txtChildName, Me.Label128, Me.txtChildID, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Line143, Me.Line144, Me.Line145, Me.Line146, Me.Label337, Me.txtProgramCode, Me.Line373, Me.Label4, Me.Label5, Me.Line7})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.8010556!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'lblRegularSchedule
        '
        Me.lblRegularSchedule.Height = 0.1666667!
        Me.lblRegularSchedule.HyperLink = Nothing
        Me.lblRegularSchedule.Left = 0.02083349!
        Me.lblRegularSchedule.Name = "lblRegularSchedule"
        Me.lblRegularSchedule.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.lblRegularSchedule.Tag = ""
        Me.lblRegularSchedule.Text = "Regular Schedule"
        Me.lblRegularSchedule.Top = 0.2916667!
        Me.lblRegularSchedule.Width = 3.916667!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 3.919833!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label389.Tag = ""
        Me.Label389.Text = "Vacation Schedule"
        Me.Label389.Top = 0.2916667!
        Me.Label389.Width = 4.0385!
        '
        'Label325
        '
        Me.Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Height = 0.3430555!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 3.076!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label325.Tag = "DetachedLabel"
        Me.Label325.Text = "                      Rate"
        Me.Label325.Top = 0.4583333!
        Me.Label325.Width = 0.8610001!
        '
        'Label305
        '
        Me.Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Height = 0.3430555!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 1.417!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label305.Tag = "DetachedLabel"
        Me.Label305.Text = "Daily" & vbCrLf & "Hrs"
        Me.Label305.Top = 0.458!
        Me.Label305.Width = 0.5829999!
        '
        'Label303
        '
        Me.Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Height = 0.34375!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 2.5!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label303.Tag = "DetachedLabel"
        Me.Label303.Text = "Rate" & vbCrLf & "Type"
        Me.Label303.Top = 0.4583333!
        Me.Label303.Width = 0.5760002!
        '
        'Label429
        '
        Me.Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Height = 0.3430555!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0.02083349!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = vbCrLf & "V"
        Me.Label429.Top = 0.4583333!
        Me.Label429.Width = 0.25!
        '
        'Line265
        '
        Me.Line265.Height = 0.0001666844!
        Me.Line265.Left = 0.02083349!
        Me.Line265.LineWeight = 4.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 0.2708333!
        Me.Line265.Width = 7.937167!
        Me.Line265.X1 = 0.02083349!
        Me.Line265.X2 = 7.958!
        Me.Line265.Y1 = 0.2708333!
        Me.Line265.Y2 = 0.271!
        '
        'Label333
        '
        Me.Label333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label333.Height = 0.1659722!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.2708335!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label333.Tag = "DetachedLabel"
        Me.Label333.Text = "Days"
        Me.Label333.Top = 0.4583333!
        Me.Label333.Width = 1.145167!
        '
        'Label335
        '
        Me.Label335.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label335.Height = 0.1770833!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 0.2708335!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label335.Tag = "DetachedLabel"
        Me.Label335.Text = "S"
        Me.Label335.Top = 0.625!
        Me.Label335.Width = 0.1666667!
        '
        'Label341
        '
        Me.Label341.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label341.Height = 0.1770833!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.4375001!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label341.Tag = "DetachedLabel"
        Me.Label341.Text = "M"
        Me.Label341.Top = 0.625!
        Me.Label341.Width = 0.1666667!
        '
        'Label342
        '
        Me.Label342.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label342.Height = 0.1770833!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 0.6041668!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label342.Tag = "DetachedLabel"
        Me.Label342.Text = "T"
        Me.Label342.Top = 0.625!
        Me.Label342.Width = 0.1666667!
        '
        'Label343
        '
        Me.Label343.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label343.Height = 0.1770833!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.7708335!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label343.Tag = "DetachedLabel"
        Me.Label343.Text = "W"
        Me.Label343.Top = 0.625!
        Me.Label343.Width = 0.1666667!
        '
        'Label344
        '
        Me.Label344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label344.Height = 0.1770833!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 0.9375002!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label344.Tag = "DetachedLabel"
        Me.Label344.Text = "T"
        Me.Label344.Top = 0.625!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label345.Height = 0.1770833!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 1.104167!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label345.Tag = "DetachedLabel"
        Me.Label345.Text = "F"
        Me.Label345.Top = 0.625!
        Me.Label345.Width = 0.1666667!
        '
        'Label346
        '
        Me.Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Height = 0.1770833!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 1.270833!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label346.Tag = "DetachedLabel"
        Me.Label346.Text = "S"
        Me.Label346.Top = 0.625!
        Me.Label346.Width = 0.1451669!
        '
        'Line322
        '
        Me.Line322.Height = 0.5300001!
        Me.Line322.Left = 7.957834!
        Me.Line322.LineWeight = 4.0!
        Me.Line322.Name = "Line322"
        Me.Line322.Tag = ""
        Me.Line322.Top = 0.271!
        Me.Line322.Width = 0.0001664162!
        Me.Line322.X1 = 7.957834!
        Me.Line322.X2 = 7.958!
        Me.Line322.Y1 = 0.271!
        Me.Line322.Y2 = 0.8010001!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 0.3430555!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 7.084!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label377.Tag = "DetachedLabel"
        Me.Label377.Text = "                     Rate"
        Me.Label377.Top = 0.458!
        Me.Label377.Width = 0.8740001!
        '
        'Label378
        '
        Me.Label378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Height = 0.3430555!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 5.374833!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label378.Tag = "DetachedLabel"
        Me.Label378.Text = "Daily" & vbCrLf & "Hrs"
        Me.Label378.Top = 0.4583333!
        Me.Label378.Width = 0.5421672!
        '
        'Label379
        '
        Me.Label379.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label379.Height = 0.34375!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 6.5!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label379.Tag = "DetachedLabel"
        Me.Label379.Text = "Rate" & vbCrLf & "Type"
        Me.Label379.Top = 0.4583333!
        Me.Label379.Width = 0.5840001!
        '
        'Label382
        '
        Me.Label382.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Height = 0.1659722!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 4.188!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label382.Tag = "DetachedLabel"
        Me.Label382.Text = "Days"
        Me.Label382.Top = 0.4583333!
        Me.Label382.Width = 1.187!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.1770833!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 4.375!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label383.Tag = "DetachedLabel"
        Me.Label383.Text = "M"
        Me.Label383.Top = 0.625!
        Me.Label383.Width = 0.1666667!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.1770833!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.541667!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label384.Tag = "DetachedLabel"
        Me.Label384.Text = "T"
        Me.Label384.Top = 0.625!
        Me.Label384.Width = 0.1666667!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.1770833!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 4.708333!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label385.Tag = "DetachedLabel"
        Me.Label385.Text = "W"
        Me.Label385.Top = 0.625!
        Me.Label385.Width = 0.1666667!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.1770833!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 4.875!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label386.Tag = "DetachedLabel"
        Me.Label386.Text = "T"
        Me.Label386.Top = 0.625!
        Me.Label386.Width = 0.1666667!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.1770833!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 5.041667!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label387.Tag = "DetachedLabel"
        Me.Label387.Text = "F"
        Me.Label387.Top = 0.625!
        Me.Label387.Width = 0.1666667!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.1770833!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 5.208333!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label388.Tag = "DetachedLabel"
        Me.Label388.Text = "S"
        Me.Label388.Top = 0.625!
        Me.Label388.Width = 0.1666667!
        '
        'Label406
        '
        Me.Label406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Height = 0.3430555!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 3.938!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label406.Tag = ""
        Me.Label406.Text = vbCrLf & "V"
        Me.Label406.Top = 0.4583333!
        Me.Label406.Width = 0.2490001!
        '
        'Label410
        '
        Me.Label410.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label410.Height = 0.1770833!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 4.187!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label410.Tag = "DetachedLabel"
        Me.Label410.Text = "S"
        Me.Label410.Top = 0.625!
        Me.Label410.Width = 0.1879992!
        '
        'Label127
        '
        Me.Label127.Height = 0.1847222!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.02083349!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Child's Name:"
        Me.Label127.Top = 0!
        Me.Label127.Width = 0.875!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1847222!
        Me.txtChildName.Left = 0.8958335!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.541667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1847222!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 4.677083!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Child's ID:"
        Me.Label128.Top = 0!
        Me.Label128.Width = 0.6041667!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1847222!
        Me.txtChildID.Left = 5.291667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Me.Label130.Height = 0.1847222!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.927083!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "DOB:"
        Me.Label130.Top = 0!
        Me.Label130.Width = 0.3958333!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.1847222!
        Me.txtChildDOB.Left = 6.3125!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Me.Label132.Height = 0.1847222!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 7.15625!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0!
        Me.Label132.Width = 0.3125!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.1847222!
        Me.txtAge.Left = 7.447917!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0!
        Me.txtAge.Width = 0.53125!
        '
        'Line143
        '
        Me.Line143.Height = 0!
        Me.Line143.Left = 0.9062502!
        Me.Line143.LineWeight = 0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.1979167!
        Me.Line143.Width = 2.552083!
        Me.Line143.X1 = 0.9062502!
        Me.Line143.X2 = 3.458333!
        Me.Line143.Y1 = 0.1979167!
        Me.Line143.Y2 = 0.1979167!
        '
        'Line144
        '
        Me.Line144.Height = 0!
        Me.Line144.Left = 5.322917!
        Me.Line144.LineWeight = 0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.1979167!
        Me.Line144.Width = 0.59375!
        Me.Line144.X1 = 5.322917!
        Me.Line144.X2 = 5.916667!
        Me.Line144.Y1 = 0.1979167!
        Me.Line144.Y2 = 0.1979167!
        '
        'Line145
        '
        Me.Line145.Height = 0!
        Me.Line145.Left = 6.3125!
        Me.Line145.LineWeight = 0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.1979167!
        Me.Line145.Width = 0.833333!
        Me.Line145.X1 = 6.3125!
        Me.Line145.X2 = 7.145833!
        Me.Line145.Y1 = 0.1979167!
        Me.Line145.Y2 = 0.1979167!
        '
        'Line146
        '
        Me.Line146.Height = 0!
        Me.Line146.Left = 7.447917!
        Me.Line146.LineWeight = 0!
        Me.Line146.Name = "Line146"
        Me.Line146.Tag = ""
        Me.Line146.Top = 0.1979167!
        Me.Line146.Width = 0.541666!
        Me.Line146.X1 = 7.447917!
        Me.Line146.X2 = 7.989583!
        Me.Line146.Y1 = 0.1979167!
        Me.Line146.Y2 = 0.1979167!
        '
        'Label337
        '
        Me.Label337.Height = 0.1847222!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 3.479167!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label337.Tag = "DetachedLabel"
        Me.Label337.Text = "Prog. Code:"
        Me.Label337.Top = 0!
        Me.Label337.Width = 0.7083333!
        '
        'txtProgramCode
        '
        Me.txtProgramCode.DataField = "ProgramCode"
        Me.txtProgramCode.Height = 0.1847222!
        Me.txtProgramCode.Left = 4.197917!
        Me.txtProgramCode.Name = "txtProgramCode"
        Me.txtProgramCode.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProgramCode.Tag = ""
        Me.txtProgramCode.Text = "ProgramCode"
        Me.txtProgramCode.Top = 0!
        Me.txtProgramCode.Width = 0.4583333!
        '
        'Line373
        '
        Me.Line373.Height = 0!
        Me.Line373.Left = 4.208333!
        Me.Line373.LineWeight = 0!
        Me.Line373.Name = "Line373"
        Me.Line373.Tag = ""
        Me.Line373.Top = 0.1979167!
        Me.Line373.Width = 0.4576392!
        Me.Line373.X1 = 4.208333!
        Me.Line373.X2 = 4.665972!
        Me.Line373.Y1 = 0.1979167!
        Me.Line373.Y2 = 0.1979167!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.3430555!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Wkly" & vbCrLf & "Hrs"
        Me.Label4.Top = 0.458!
        Me.Label4.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.3430555!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.927!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Wkly" & vbCrLf & "Hrs"
        Me.Label5.Top = 0.458!
        Me.Label5.Width = 0.5730004!
        '
        'Line7
        '
        Me.Line7.Height = 0.5300001!
        Me.Line7.Left = 0.015!
        Me.Line7.LineWeight = 4.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.271!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 0.015!
        Me.Line7.X2 = 0.015!
        Me.Line7.Y1 = 0.271!
        Me.Line7.Y2 = 0.8010001!
        '
        'OtherRateFooter
        '
        Me.OtherRateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderNOAReport_OtherRates, Me.Label225, Me.Label227, Me.Label228, Me.Label229, Me.Line230, Me.Label231, Me.Label232, Me.Line469})
        Me.OtherRateFooter.Height = 0.8849167!
        Me.OtherRateFooter.Name = "OtherRateFooter"
        '
        'ProviderNOAReport_OtherRates
        '
        Me.ProviderNOAReport_OtherRates.CloseBorder = False
        Me.ProviderNOAReport_OtherRates.Height = 0.1666667!
        Me.ProviderNOAReport_OtherRates.Left = 0.04194455!
        Me.ProviderNOAReport_OtherRates.Name = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Report = Nothing
        Me.ProviderNOAReport_OtherRates.ReportName = "ProviderNOAReport_OtherRates"
        Me.ProviderNOAReport_OtherRates.Top = 0.6253332!
        Me.ProviderNOAReport_OtherRates.Width = 7.938194!
        '
        'Label225
        '
        Me.Label225.Height = 0.2083333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.04194455!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold; text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Other Rates"
        Me.Label225.Top = 0.167!
        Me.Label225.Width = 2.416667!
        '
        'Label227
        '
        Me.Label227.Height = 0.15625!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.041944!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "FT/PT"
        Me.Label227.Top = 0.4170001!
        Me.Label227.Width = 0.6666667!
        '
        'Label228
        '
        Me.Label228.Height = 0.15625!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.041945!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Reg/Vac"
        Me.Label228.Top = 0.4170001!
        Me.Label228.Width = 0.625!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.04194455!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Rate Type"
        Me.Label229.Top = 0.4170001!
        Me.Label229.Width = 0.75!
        '
        'Line230
        '
        Me.Line230.Height = 0!
        Me.Line230.Left = 0!
        Me.Line230.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line230.LineWeight = 0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 0.8539999!
        Me.Line230.Width = 7.958334!
        Me.Line230.X1 = 0!
        Me.Line230.X2 = 7.958334!
        Me.Line230.Y1 = 0.8539999!
        Me.Line230.Y2 = 0.8539999!
        '
        'Label231
        '
        Me.Label231.Height = 0.15625!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 3.041945!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "Description"
        Me.Label231.Top = 0.4170001!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.15625!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 7.291945!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Rate"
        Me.Label232.Top = 0.4170001!
        Me.Label232.Width = 0.6666667!
        '
        'Line469
        '
        Me.Line469.Height = 0!
        Me.Line469.Left = 0!
        Me.Line469.LineWeight = 4.0!
        Me.Line469.Name = "Line469"
        Me.Line469.Tag = ""
        Me.Line469.Top = 0!
        Me.Line469.Width = 7.979001!
        Me.Line469.X1 = 0!
        Me.Line469.X2 = 7.979001!
        Me.Line469.Y1 = 0!
        Me.Line469.Y2 = 0!
        '
        'Label446
        '
        Me.Label446.Height = 0.1666667!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 6.37!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label446.Tag = ""
        Me.Label446.Text = "Print Date:"
        Me.Label446.Top = 0.04!
        Me.Label446.Width = 0.5833334!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "CDC 181 P. {PageNumber} (1/98)"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.026!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 9pt"
        Me.ReportInfo1.SummaryGroup = "ParentNameHeader"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.04!
        Me.ReportInfo1.Width = 2.448!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo2.Height = 0.166!
        Me.ReportInfo2.Left = 6.995!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.SummaryGroup = "ParentNameHeader"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.04!
        Me.ReportInfo2.Width = 0.9680001!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.7290001!
        Me.subText.Left = 0.01554179!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 0!
        Me.subText.Width = 7.958333!
        '
        'lblAmendmentText
        '
        Me.lblAmendmentText.Height = 0.7290001!
        Me.lblAmendmentText.HyperLink = Nothing
        Me.lblAmendmentText.Left = 0.01554179!
        Me.lblAmendmentText.Name = "lblAmendmentText"
        Me.lblAmendmentText.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblAmendmentText.Tag = ""
        Me.lblAmendmentText.Text = resources.GetString("lblAmendmentText.Text")
        Me.lblAmendmentText.Top = 0!
        Me.lblAmendmentText.Visible = False
        Me.lblAmendmentText.Width = 7.958333!
        '
        'CertificateReport_GARNEVIA
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.989417!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ParentNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.OtherRateFooter)
        Me.Sections.Add(Me.NotesFooter)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.RMRFooter)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularScheduleDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationScheduleDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelephoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderMailingAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label429, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmendmentText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
