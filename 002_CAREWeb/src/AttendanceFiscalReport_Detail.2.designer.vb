Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box353 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.boxDetailSection = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line305 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line306 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line307 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line308 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line309 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line313 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCumulativeEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line314 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAdjustedDaysOfEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDataSource = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSemester = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomID_rptHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramID_rptHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID_rptHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label506 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box440 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text441 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box442 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text443 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box444 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text445 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box446 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box448 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text449 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box450 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text451 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box452 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text453 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box456 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box457 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text458 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label459 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label463 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line464 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box485 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box489 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box490 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box491 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box492 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box493 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box494 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box495 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth1EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box499 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth2EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth3EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth4EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth5EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth6EndFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group1_Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group1_Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box413 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text414 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box415 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text416 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box417 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text418 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box419 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text420 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box421 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text422 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box423 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text424 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box425 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text426 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box429 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box430 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text431 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramNameSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.G1_Subtotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line439 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box427 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text428 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group2_Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group2_Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape9 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape10 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group3_Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Group3_Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box389 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text390 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box391 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text392 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box393 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text394 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box395 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text396 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box397 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text398 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box399 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text400 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box401 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text402 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box405 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box406 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text407 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderNameSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.G3_Subtotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line438 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box403 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text404 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CertifiedHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtCertified = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CertifiedFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AgeGroupCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAgeGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label269 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgeGroupCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box365 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text366 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box367 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text368 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box369 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text370 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text372 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box373 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text374 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box375 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text376 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box377 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text378 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box381 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box382 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text383 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgeGroupSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line437 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box379 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAdjustmentFactorSummary_AgeGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SpecialNeedsHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblSpecialNeeds = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialNeeds = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SpecialNeedsFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CareTimeCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblAdjustedDaysOfEnrollment = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAdjustmentFactor = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEnrolledStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.boxChildName = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.boxHours = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box276 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box282 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box283 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box284 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box285 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box286 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box287 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth1End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box294 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth2End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth3End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth4End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth5End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth6End = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box288 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box289 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.CareTimeCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box346 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.boxAdjustmentFactorSummary = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box333 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtTotalMonth1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box334 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box336 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth3Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box338 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth4Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box340 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth5Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box342 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMonth6Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box344 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtTotalCumulativeEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box348 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box349 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCalculatedRevenue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAdjustmentFactorSummary = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAdjustedDaysOfEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TANFHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtTANF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TANFFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDataSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterAgencyOwned = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFilterDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFilterStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCumulativeEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomID_rptHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID_rptHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID_rptHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth1EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth2EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth3EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth4EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth5EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth6EndFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramNameSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1_Subtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderNameSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G3_Subtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgeGroupSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustmentFactorSummary_AgeGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdjustmentFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth1End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth2End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth3End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth4End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth5End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth6End, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth3Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth4Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth5Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth6Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalCumulativeEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalculatedRevenue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustmentFactorSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterAgencyOwned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box353, Me.boxDetailSection, Me.txtAdjustmentFactor, Me.Line305, Me.Line306, Me.Line307, Me.Line308, Me.Line309, Me.Line310, Me.Line311, Me.Line312, Me.Line313, Me.txtChildName, Me.txtHours, Me.txtMonth1, Me.txtMonth2, Me.txtMonth3, Me.txtMonth4, Me.txtMonth5, Me.txtMonth6, Me.txtCumulativeEnrollment, Me.Line314, Me.txtAdjustedDaysOfEnrollment})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box353
        '
        Me.Box353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box353.Height = 0.2083333!
        Me.Box353.Left = -1.490116E-08!
        Me.Box353.Name = "Box353"
        Me.Box353.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box353.Tag = ""
        Me.Box353.Top = 0!
        Me.Box353.Width = 8.25!
        '
        'boxDetailSection
        '
        Me.boxDetailSection.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDetailSection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDetailSection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDetailSection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boxDetailSection.Height = 0.2083333!
        Me.boxDetailSection.Left = -1.490116E-08!
        Me.boxDetailSection.Name = "boxDetailSection"
        Me.boxDetailSection.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boxDetailSection.Tag = ""
        Me.boxDetailSection.Top = 0!
        Me.boxDetailSection.Width = 9.916667!
        '
        'txtAdjustmentFactor
        '
        Me.txtAdjustmentFactor.DataField = "AdjustmentFactor"
        Me.txtAdjustmentFactor.Height = 0.1666667!
        Me.txtAdjustmentFactor.Left = 8.291666!
        Me.txtAdjustmentFactor.Name = "txtAdjustmentFactor"
        Me.txtAdjustmentFactor.OutputFormat = resources.GetString("txtAdjustmentFactor.OutputFormat")
        Me.txtAdjustmentFactor.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtAdjustmentFactor.Tag = "DisplayAdjustmentFactors=1"
        Me.txtAdjustmentFactor.Text = "AdjustmentFactor"
        Me.txtAdjustmentFactor.Top = 0.03125!
        Me.txtAdjustmentFactor.Width = 0.75!
        '
        'Line305
        '
        Me.Line305.Height = 0.2083333!
        Me.Line305.Left = 1.708333!
        Me.Line305.LineWeight = 0!
        Me.Line305.Name = "Line305"
        Me.Line305.Tag = ""
        Me.Line305.Top = 0!
        Me.Line305.Width = 0!
        Me.Line305.X1 = 1.708333!
        Me.Line305.X2 = 1.708333!
        Me.Line305.Y1 = 0!
        Me.Line305.Y2 = 0.2083333!
        '
        'Line306
        '
        Me.Line306.Height = 0.2083333!
        Me.Line306.Left = 2.416666!
        Me.Line306.LineWeight = 0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 0!
        Me.Line306.Width = 0!
        Me.Line306.X1 = 2.416666!
        Me.Line306.X2 = 2.416666!
        Me.Line306.Y1 = 0!
        Me.Line306.Y2 = 0.2083333!
        '
        'Line307
        '
        Me.Line307.Height = 0.2083333!
        Me.Line307.Left = 3.25!
        Me.Line307.LineWeight = 0!
        Me.Line307.Name = "Line307"
        Me.Line307.Tag = ""
        Me.Line307.Top = 0!
        Me.Line307.Width = 0!
        Me.Line307.X1 = 3.25!
        Me.Line307.X2 = 3.25!
        Me.Line307.Y1 = 0!
        Me.Line307.Y2 = 0.2083333!
        '
        'Line308
        '
        Me.Line308.Height = 0.2083333!
        Me.Line308.Left = 4.083333!
        Me.Line308.LineWeight = 0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 0!
        Me.Line308.Width = 0!
        Me.Line308.X1 = 4.083333!
        Me.Line308.X2 = 4.083333!
        Me.Line308.Y1 = 0!
        Me.Line308.Y2 = 0.2083333!
        '
        'Line309
        '
        Me.Line309.Height = 0.2083333!
        Me.Line309.Left = 4.916667!
        Me.Line309.LineWeight = 0!
        Me.Line309.Name = "Line309"
        Me.Line309.Tag = ""
        Me.Line309.Top = 0!
        Me.Line309.Width = 0!
        Me.Line309.X1 = 4.916667!
        Me.Line309.X2 = 4.916667!
        Me.Line309.Y1 = 0!
        Me.Line309.Y2 = 0.2083333!
        '
        'Line310
        '
        Me.Line310.Height = 0.2083333!
        Me.Line310.Left = 5.75!
        Me.Line310.LineWeight = 0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 0!
        Me.Line310.Width = 0!
        Me.Line310.X1 = 5.75!
        Me.Line310.X2 = 5.75!
        Me.Line310.Y1 = 0!
        Me.Line310.Y2 = 0.2083333!
        '
        'Line311
        '
        Me.Line311.Height = 0.2083333!
        Me.Line311.Left = 6.583333!
        Me.Line311.LineWeight = 0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 0!
        Me.Line311.Width = 0!
        Me.Line311.X1 = 6.583333!
        Me.Line311.X2 = 6.583333!
        Me.Line311.Y1 = 0!
        Me.Line311.Y2 = 0.2083333!
        '
        'Line312
        '
        Me.Line312.Height = 0.2083333!
        Me.Line312.Left = 7.416667!
        Me.Line312.LineWeight = 0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 0!
        Me.Line312.Width = 0!
        Me.Line312.X1 = 7.416667!
        Me.Line312.X2 = 7.416667!
        Me.Line312.Y1 = 0!
        Me.Line312.Y2 = 0.2083333!
        '
        'Line313
        '
        Me.Line313.Height = 0.2083333!
        Me.Line313.Left = 8.25!
        Me.Line313.LineWeight = 0!
        Me.Line313.Name = "Line313"
        Me.Line313.Tag = ""
        Me.Line313.Top = 0!
        Me.Line313.Width = 0!
        Me.Line313.X1 = 8.25!
        Me.Line313.X2 = 8.25!
        Me.Line313.Y1 = 0!
        Me.Line313.Y2 = 0.2083333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.04166666!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.03125!
        Me.txtChildName.Width = 1.625!
        '
        'txtHours
        '
        Me.txtHours.DataField = "Hours"
        Me.txtHours.Height = 0.1666667!
        Me.txtHours.Left = 1.75!
        Me.txtHours.Name = "txtHours"
        Me.txtHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtHours.Tag = ""
        Me.txtHours.Text = "Hours"
        Me.txtHours.Top = 0.03125!
        Me.txtHours.Width = 0.625!
        '
        'txtMonth1
        '
        Me.txtMonth1.DataField = "Month1"
        Me.txtMonth1.Height = 0.1666667!
        Me.txtMonth1.Left = 2.458333!
        Me.txtMonth1.Name = "txtMonth1"
        Me.txtMonth1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth1.Tag = ""
        Me.txtMonth1.Text = "Month1"
        Me.txtMonth1.Top = 0.03125!
        Me.txtMonth1.Width = 0.75!
        '
        'txtMonth2
        '
        Me.txtMonth2.DataField = "Month2"
        Me.txtMonth2.Height = 0.1666667!
        Me.txtMonth2.Left = 3.291666!
        Me.txtMonth2.Name = "txtMonth2"
        Me.txtMonth2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth2.Tag = ""
        Me.txtMonth2.Text = "Month2"
        Me.txtMonth2.Top = 0.03125!
        Me.txtMonth2.Width = 0.75!
        '
        'txtMonth3
        '
        Me.txtMonth3.DataField = "Month3"
        Me.txtMonth3.Height = 0.1666667!
        Me.txtMonth3.Left = 4.125!
        Me.txtMonth3.Name = "txtMonth3"
        Me.txtMonth3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth3.Tag = ""
        Me.txtMonth3.Text = "Month3"
        Me.txtMonth3.Top = 0.03125!
        Me.txtMonth3.Width = 0.75!
        '
        'txtMonth4
        '
        Me.txtMonth4.DataField = "Month4"
        Me.txtMonth4.Height = 0.1666667!
        Me.txtMonth4.Left = 4.958333!
        Me.txtMonth4.Name = "txtMonth4"
        Me.txtMonth4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth4.Tag = ""
        Me.txtMonth4.Text = "Month4"
        Me.txtMonth4.Top = 0.03125!
        Me.txtMonth4.Width = 0.75!
        '
        'txtMonth5
        '
        Me.txtMonth5.DataField = "Month5"
        Me.txtMonth5.Height = 0.1666667!
        Me.txtMonth5.Left = 5.791667!
        Me.txtMonth5.Name = "txtMonth5"
        Me.txtMonth5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth5.Tag = ""
        Me.txtMonth5.Text = "Month5"
        Me.txtMonth5.Top = 0.03125!
        Me.txtMonth5.Width = 0.75!
        '
        'txtMonth6
        '
        Me.txtMonth6.DataField = "Month6"
        Me.txtMonth6.Height = 0.1666667!
        Me.txtMonth6.Left = 6.625!
        Me.txtMonth6.Name = "txtMonth6"
        Me.txtMonth6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth6.Tag = ""
        Me.txtMonth6.Text = "Month6"
        Me.txtMonth6.Top = 0.03125!
        Me.txtMonth6.Width = 0.75!
        '
        'txtCumulativeEnrollment
        '
        Me.txtCumulativeEnrollment.DataField = "CumulativeEnrollment"
        Me.txtCumulativeEnrollment.Height = 0.1666667!
        Me.txtCumulativeEnrollment.Left = 7.458333!
        Me.txtCumulativeEnrollment.Name = "txtCumulativeEnrollment"
        Me.txtCumulativeEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtCumulativeEnrollment.Tag = ""
        Me.txtCumulativeEnrollment.Text = "CumulativeEnrollment"
        Me.txtCumulativeEnrollment.Top = 0.03125!
        Me.txtCumulativeEnrollment.Width = 0.75!
        '
        'Line314
        '
        Me.Line314.Height = 0.2083333!
        Me.Line314.Left = 9.083333!
        Me.Line314.LineWeight = 0!
        Me.Line314.Name = "Line314"
        Me.Line314.Tag = "DisplayAdjustmentFactors=-1"
        Me.Line314.Top = 0!
        Me.Line314.Width = 0!
        Me.Line314.X1 = 9.083333!
        Me.Line314.X2 = 9.083333!
        Me.Line314.Y1 = 0!
        Me.Line314.Y2 = 0.2083333!
        '
        'txtAdjustedDaysOfEnrollment
        '
        Me.txtAdjustedDaysOfEnrollment.DataField = "AdjustedDaysOfEnrollment"
        Me.txtAdjustedDaysOfEnrollment.Height = 0.1666667!
        Me.txtAdjustedDaysOfEnrollment.Left = 9.125!
        Me.txtAdjustedDaysOfEnrollment.Name = "txtAdjustedDaysOfEnrollment"
        Me.txtAdjustedDaysOfEnrollment.OutputFormat = resources.GetString("txtAdjustedDaysOfEnrollment.OutputFormat")
        Me.txtAdjustedDaysOfEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtAdjustedDaysOfEnrollment.Tag = "DisplayAdjustmentFactors=1"
        Me.txtAdjustedDaysOfEnrollment.Text = "AdjustedDaysOfEnrollment"
        Me.txtAdjustedDaysOfEnrollment.Top = 0.03125!
        Me.txtAdjustedDaysOfEnrollment.Width = 0.75!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1})
        Me.PageFooter.Height = 0.2087!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 9.958333!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 9.958333!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 6.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" &
    ": normal; text-align: right"
        Me.ReportInfo2.Top = 0.042!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
