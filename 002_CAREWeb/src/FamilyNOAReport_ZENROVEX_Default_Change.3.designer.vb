Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label544 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label444 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line547 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label548 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line550 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label555 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line556 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label558 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line559 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label560 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line561 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label563 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line564 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label565 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label567 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label568 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label569 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line585 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label587 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line588 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TxtCurrentFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Footer3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label372 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTrackingNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label489 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label490 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label492 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line493 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line494 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line495 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GivenDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MailedDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chckMail = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Footer4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text596 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text589 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text317 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label447 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label448 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label450 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label453 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label285 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box298 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text315 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsContactPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text332 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line311 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label386 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label434 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text435 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label455 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label456 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label457 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label458 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box459 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label460 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label461 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line462 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label463 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label471 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label473 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label475 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label477 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label478 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label479 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label532 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HearingAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Footer5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.NOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text542 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label534 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label537 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label538 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SubNOAChildrenSchedule = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Footer7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChangeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line178 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label423 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label482 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line484 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line486 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label499 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label506 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label507 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line511 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPreviousPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label545 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line546 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label571 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TxtCurrentPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label574 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label575 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line576 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label577 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line578 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label579 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label580 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line582 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyFeesPolicy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtLimitedServiceStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtLimitedServiceStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtScheduleEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPrograms = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsContactPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label479, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChangeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreviousPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyFeesPolicy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLimitedServiceStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLimitedServiceStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtScheduleEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label5})
        Me.PageHeader1.Height = 0.4555556!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "California Department of Education"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.833333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1458333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Early Education and Support Division "
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 1.666667!
        '
        'Label5
        '
        Me.Label5.Height = 0.1354167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617,  (Rev. 7/14)"
        Me.Label5.Top = 0.3201389!
        Me.Label5.Width = 1.416667!
        '
        'Detail1
        '
        Me.Detail1.Height = 0.0!
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label544})
        Me.ReportFooter1.Height = 0.5520833!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Label544
        '
        Me.Label544.Height = 0.4166667!
        Me.Label544.HyperLink = Nothing
        Me.Label544.Left = 0.306!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label544.Tag = ""
        Me.Label544.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "July 2014"
        Me.Label544.Top = 0.07300001!
        Me.Label544.Width = 2.65625!
        '
        'Header2
        '
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label230, Me.Label339, Me.Label341, Me.Label345, Me.Label347, Me.Label443, Me.Label444, Me.Line547, Me.Label548, Me.Label549, Me.Line550, Me.Label551, Me.Label553, Me.Label555, Me.Line556, Me.Label557, Me.Label558, Me.Line559, Me.Label560, Me.Line561, Me.Label562, Me.Label563, Me.Line564, Me.Label565, Me.Label567, Me.Label568, Me.Label569, Me.Line585, Me.Label586, Me.Label587, Me.Line588, Me.TxtCurrentFamilySize, Me.TxtCurrentFamilyIncome, Me.TxtPreviousFamilySize, Me.TxtPreviousFamilyIncome, Me.TxtPreviousNeedStatus, Me.TxtCurrentNeedStatus, Me.TxtPreviousEligibility, Me.TxtCurrentEligibility, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.Label1})
        Me.Header2.Height = 2.32!
        Me.Header2.Name = "Header2"
        '
        'Label230
        '
        Me.Label230.Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166668!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. REASON FOR CHANGE:"
        Me.Label230.Top = 0.04166668!
        Me.Label230.Width = 2.166667!
        '
        'Label339
        '
        Me.Label339.Height = 0.1875!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.5420001!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "You will receive services for "
        Me.Label339.Top = 1.251!
        Me.Label339.Width = 1.78125!
        '
        'Label341
        '
        Me.Label341.Height = 0.1875!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.5520833!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Need has changed. You were receiving services for "
        Me.Label341.Top = 0.3333333!
        Me.Label341.Width = 3.249917!
        '
        'Label345
        '
        Me.Label345.Height = 0.2083333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.552!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "You will receive services for "
        Me.Label345.Top = 0.6350001!
        Me.Label345.Width = 1.822917!
        '
        'Label347
        '
        Me.Label347.Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.5419168!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Eligibility has changed. You were receiving services for "
        Me.Label347.Top = 0.9906671!
        Me.Label347.Width = 3.447917!
        '
        'Label443
        '
        Me.Label443.Height = 0.1979167!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.5526946!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Family size changed from "
        Me.Label443.Top = 1.636473!
        Me.Label443.Width = 1.65625!
        '
        'Label444
        '
        Me.Label444.Height = 0.1875!
        Me.Label444.HyperLink = Nothing
        Me.Label444.Left = 0.5312001!
        Me.Label444.Name = "Label444"
        Me.Label444.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label444.Tag = ""
        Me.Label444.Text = "Family income changed from $ "
        Me.Label444.Top = 2.00185!
        Me.Label444.Width = 1.958717!
        '
        'Line547
        '
        Me.Line547.Height = 0.0!
        Me.Line547.Left = 3.802083!
        Me.Line547.LineWeight = 0.0!
        Me.Line547.Name = "Line547"
        Me.Line547.Tag = ""
        Me.Line547.Top = 0.4895833!
        Me.Line547.Width = 3.96875!
        Me.Line547.X1 = 3.802083!
        Me.Line547.X2 = 7.770833!
        Me.Line547.Y1 = 0.4895833!
        Me.Line547.Y2 = 0.4895833!
        '
        'Label548
        '
        Me.Label548.Height = 0.15625!
        Me.Label548.HyperLink = Nothing
        Me.Label548.Left = 5.239583!
        Me.Label548.Name = "Label548"
        Me.Label548.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label548.Tag = ""
        Me.Label548.Text = "Previous Need for Services"
        Me.Label548.Top = 0.4791667!
        Me.Label548.Width = 1.416667!
        '
        'Label549
        '
        Me.Label549.Height = 0.1875!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 7.78125!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label549.Tag = ""
        Me.Label549.Text = "."
        Me.Label549.Top = 0.3333333!
        Me.Label549.Width = 0.1666667!
        '
        'Line550
        '
        Me.Line550.Height = 0.0005833507!
        Me.Line550.Left = 2.396!
        Me.Line550.LineWeight = 0.0!
        Me.Line550.Name = "Line550"
        Me.Line550.Tag = ""
        Me.Line550.Top = 0.7704167!
        Me.Line550.Width = 4.385333!
        Me.Line550.X1 = 2.396!
        Me.Line550.X2 = 6.781333!
        Me.Line550.Y1 = 0.771!
        Me.Line550.Y2 = 0.7704167!
        '
        'Label551
        '
        Me.Label551.Height = 0.13525!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 3.6875!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label551.Tag = ""
        Me.Label551.Text = "Current Need for Services"
        Me.Label551.Top = 0.771!
        Me.Label551.Width = 1.416667!
        '
        'Label553
        '
        Me.Label553.Height = 0.1458333!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 5.270916!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label553.Tag = ""
        Me.Label553.Text = "Previous Eligibility for Services"
        Me.Label553.Top = 1.145667!
        Me.Label553.Width = 1.541667!
        '
        'Label555
        '
        Me.Label555.Height = 0.15625!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 3.63575!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label555.Tag = ""
        Me.Label555.Text = "Current Eligibility for Services"
        Me.Label555.Top = 1.428084!
        Me.Label555.Width = 1.416667!
        '
        'Line556
        '
        Me.Line556.Height = 0.0!
        Me.Line556.Left = 2.207917!
        Me.Line556.LineWeight = 0.0!
        Me.Line556.Name = "Line556"
        Me.Line556.Tag = ""
        Me.Line556.Top = 1.782667!
        Me.Line556.Width = 1.5!
        Me.Line556.X1 = 2.207917!
        Me.Line556.X2 = 3.707917!
        Me.Line556.Y1 = 1.782667!
        Me.Line556.Y2 = 1.782667!
        '
        'Label557
        '
        Me.Label557.Height = 0.1458333!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 2.395917!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label557.Tag = ""
        Me.Label557.Text = "Previous Family Size"
        Me.Label557.Top = 1.814667!
        Me.Label557.Width = 0.9479167!
        '
        'Label558
        '
        Me.Label558.Height = 0.1979167!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 3.718667!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label558.Tag = ""
        Me.Label558.Text = "to"
        Me.Label558.Top = 1.637167!
        Me.Label558.Width = 0.2083333!
        '
        'Line559
        '
        Me.Line559.Height = 0.0!
        Me.Line559.Left = 3.927!
        Me.Line559.LineWeight = 0.0!
        Me.Line559.Name = "Line559"
        Me.Line559.Tag = ""
        Me.Line559.Top = 1.793417!
        Me.Line559.Width = 1.5!
        Me.Line559.X1 = 3.927!
        Me.Line559.X2 = 5.427!
        Me.Line559.Y1 = 1.793417!
        Me.Line559.Y2 = 1.793417!
        '
        'Label560
        '
        Me.Label560.Height = 0.1258332!
        Me.Label560.HyperLink = Nothing
        Me.Label560.Left = 4.166916!
        Me.Label560.Name = "Label560"
        Me.Label560.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label560.Tag = ""
        Me.Label560.Text = "Current Family Size"
        Me.Label560.Top = 1.814667!
        Me.Label560.Width = 0.9479165!
        '
        'Line561
        '
        Me.Line561.Height = 0.0!
        Me.Line561.Left = 4.281199!
        Me.Line561.LineWeight = 0.0!
        Me.Line561.Name = "Line561"
        Me.Line561.Tag = ""
        Me.Line561.Top = 2.1581!
        Me.Line561.Width = 1.5!
        Me.Line561.X1 = 4.281199!
        Me.Line561.X2 = 5.781199!
        Me.Line561.Y1 = 2.1581!
        Me.Line561.Y2 = 2.1581!
        '
        'Label562
        '
        Me.Label562.Height = 0.1458333!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 2.6562!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
