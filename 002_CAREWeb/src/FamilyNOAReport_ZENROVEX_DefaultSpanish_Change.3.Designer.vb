Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label545 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line546 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label575 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label577 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label589 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyFeesPolicySpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPrograms = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChangeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPreviousPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtLimitedServiceStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtLimitedServiceStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtScheduleEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label444 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label548 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label555 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label557 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label560 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label565 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TxtCurrentFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtPreviousEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TxtCurrentEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line591 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line593 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text595 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text598 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label599 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label603 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label605 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line610 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line611 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line703 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GivenDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MailedDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chckMail = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label447 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label448 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label450 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Text317 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.txtAgencyContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label478 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label532 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label862 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text551 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HearingAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text558 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label863 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label534 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label537 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label538 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text542 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label556 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label864 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubNOAChildrenScheduleSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyFeesPolicySpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChangeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreviousPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLimitedServiceStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLimitedServiceStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtScheduleEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label450, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label862, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label863, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label864, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label5, Me.Label3})
        Me.PageHeader1.Height = 0.35!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "California Department of Education, Early Education and Support Division"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.937!
        '
        'Label5
        '
        Me.Label5.Height = 0.1354167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.04!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Spanish"
        Me.Label5.Top = 0.167!
        Me.Label5.Width = 1.416667!
        '
        'Label3
        '
        Me.Label3.Height = 0.1354167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.584!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Form CD-7617,  (Rev. 7/14)"
        Me.Label3.Top = 0.03200001!
        Me.Label3.Width = 1.416667!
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label371, Me.AgencyPhone, Me.Label370, Me.Label414, Me.Label375, Me.Label4, Me.Label157, Me.Label158, Me.Label169, Me.Label176, Me.Line178, Me.Label202, Me.Label205, Me.Label206, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.PrimaryHomePhone, Me.Label219, Me.Label220, Me.Line417, Me.Label423, Me.Label430, Me.Label481, Me.Label482, Me.Label483, Me.Line484, Me.Line485, Me.Line486, Me.Line487, Me.Label265, Me.Label266, Me.txtAgencyName, Me.txtSpecialist, Me.Label497, Me.Label499, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Label506, Me.Label507, Me.Label508, Me.Label512, Me.Label524, Me.Label545, Me.Line546, Me.Label575, Me.Label577, Me.Label583, Me.AgencyCityStateZip, Me.Label589, Me.CityStateZip, Me.AgencyFeesPolicySpanish, Me.AppealDate, Me.TxtPrograms, Me.txtChangeEffectiveDate, Me.txtPreviousPartTimeRate, Me.TxtCurrentPartTimeRate, Me.TxtLimitedServiceStartDate, Me.TxtLimitedServiceStopDate, Me.TxtScheduleEffectiveDate, Me.TxtFamilyFeeEffectiveDate, Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.CheckBox10, Me.CheckBox9, Me.CheckBox8})
        Me.GroupHeader1.Height = 6.145833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.198!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = " continuación:  Del:  _______________________________    al:   ____________________________"
        Me.Label1.Top = 5.826!
        Me.Label1.Width = 7.21875!
        '
        'Label371
        '
        Me.Label371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label371.Height = 1.629861!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 3.791667!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "  "
        Me.Label371.Top = 1.770833!
        Me.Label371.Width = 4.208333!
        '
        'AgencyPhone
        '
        Me.AgencyPhone.DataField = "AgencyPhone"
        Me.AgencyPhone.Height = 0.15!
        Me.AgencyPhone.Left = 3.895139!
        Me.AgencyPhone.Name = "AgencyPhone"
        Me.AgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AgencyPhone.Tag = ""
        Me.AgencyPhone.Text = "AgencyPhone"
        Me.AgencyPhone.Top = 2.384722!
        Me.AgencyPhone.Width = 1.0!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 1.629861!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 0.0!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "  "
        Me.Label370.Top = 1.770833!
        Me.Label370.Width = 3.625!
        '
        'Label414
        '
        Me.Label414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Height = 1.229167!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 0.0!
        Me.Label414.Name = "Label414"
        Me.Label414.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label414.Tag = ""
        Me.Label414.Text = "  "
        Me.Label414.Top = 0.2708333!
        Me.Label414.Width = 8.0!
        '
        'Label375
        '
        Me.Label375.Height = 0.3070002!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 0.333!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label375.Tag = ""
        Me.Label375.Text = "Usted ha sido aprobado para recibir un permiso para dejar de recibir los servicio" &
    "s por tiempo limitado como se indica a "
        Me.Label375.Top = 5.626!
        Me.Label375.Width = 7.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "AVISO DE RESOLUCIÓN - DEBIDO A UN CAMBIO EN LAS CIRCUNSTANCIAS FAMILIARES"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 8.0!
        '
        'Label157
        '
        Me.Label157.Height = 0.2291667!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 2.104167!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label157.Tag = ""
        Me.Label157.Text = "INFORMACIÓN URGENTE PARA LOS PADRES "
        Me.Label157.Top = 0.2708333!
        Me.Label157.Width = 3.78125!
        '
        'Label158
        '
        Me.Label158.Height = 0.2291667!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.0!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1. INFORMACIÓN DE LOS PADRES"
        Me.Label158.Top = 1.53125!
        Me.Label158.Width = 2.96875!
        '
        'Label169
        '
        Me.Label169.Height = 0.2291667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "2. INFORMACIÓN DE LA AGENCIA"
        Me.Label169.Top = 1.53125!
        Me.Label169.Width = 2.916667!
        '
        'Label176
        '
        Me.Label176.Height = 0.1458333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 1.416667!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Fecha "
        Me.Label176.Top = 4.197917!
        Me.Label176.Width = 0.34375!
        '
        'Line178
        '
        Me.Line178.Height = 0.0!
        Me.Line178.Left = 1.0625!
        Me.Line178.LineWeight = 0.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Tag = ""
        Me.Line178.Top = 4.208333!
        Me.Line178.Width = 1.0!
        Me.Line178.X1 = 1.0625!
        Me.Line178.X2 = 2.0625!
        Me.Line178.Y1 = 4.208333!
        Me.Line178.Y2 = 4.208333!
        '
        'Label202
        '
        Me.Label202.Height = 0.34375!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.3333333!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label202.Tag = ""
        Me.Label202.Text = "Sus cuotas mensuales para la familia han cambiado. Sus cuotas eran de $_______________ . Las nuevas cuotas serán de"
        Me.Label202.Top = 4.427083!
        Me.Label202.Width = 7.665667!
        '
        'Label205
        '
        Me.Label205.Height = 0.1458333!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 0.125!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label205.Tag = ""
        Me.Label205.Text = "Nombre del padre/madre A"
        Me.Label205.Top = 1.96875!
        Me.Label205.Width = 1.208333!
        '
        'Label206
        '
        Me.Label206.Height = 0.1458333!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.125!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Nombre del padre/madre B"
        Me.Label206.Top = 2.260417!
        Me.Label206.Width = 1.208333!
        '
        'Label207
        '
        Me.Label207.Height = 0.1458333!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.125!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Dirección "
        Me.Label207.Top = 2.552083!
        Me.Label207.Width = 0.4791667!
        '
        'Label208
        '
        Me.Label208.Height = 0.1458333!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 0.125!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label208.Tag = ""
        Me.Label208.Text = "Ciudad, Estado, Código postal"
        Me.Label208.Top = 2.885417!
        Me.Label208.Width = 1.354167!
        '
        'Label209
        '
        Me.Label209.Height = 0.1458333!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 3.875!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label209.Tag = ""
        Me.Label209.Text = "Dirección de la agencia, Ciudad, Estado, Código postal"
        Me.Label209.Top = 3.208333!
        Me.Label209.Width = 4.041667!
        '
        'Label210
        '
        Me.Label210.Height = 0.1458333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.125!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Teléfono"
        Me.Label210.Top = 3.21875!
        Me.Label210.Width = 0.6979167!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.1458333!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.802083!
        Me.txtFamilyName.Width = 3.020833!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.1458333!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.09375!
        Me.txtSecondaryName.Width = 3.0!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.1458333!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.385417!
        Me.txtStreetAddress.Width = 3.041667!
        '
        'PrimaryHomePhone
        '
        Me.PrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Height = 0.1666667!
        Me.PrimaryHomePhone.Left = 0.1458333!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
