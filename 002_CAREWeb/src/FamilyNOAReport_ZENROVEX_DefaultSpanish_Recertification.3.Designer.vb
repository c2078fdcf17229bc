Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
  Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification))
    Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label525 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.AgencyFeesPolicySpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label548 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label513 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label437 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label499 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TxtPreviousNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtPrograms = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label562 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtEffectiveDateActions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label420 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label497 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label527 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label528 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label545 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label546 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label547 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label554 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label555 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label559 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label561 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label563 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
    Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label482 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line484 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line486 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label506 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label507 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.AgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtCurrentNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtPreviousEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtCurrentEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtCurrentFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtCurrentFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtPreviousFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtPreviousFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPreviousPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtCurrentPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TxtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.AppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label438 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.NOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line591 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line593 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text595 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
    Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
    Me.Label323 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label327 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
    Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label532 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label567 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text551 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.HearingAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.AppealsFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.AppealsEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Text558 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label568 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label534 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label537 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label538 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text542 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label565 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label566 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.NOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.GroupHeader7 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label544 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.SubNOAChildrenScheduleSpanish = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter7 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label525, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AgencyFeesPolicySpanish, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label548, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label513, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label437, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label499, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label562, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label420, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label497, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label528, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label545, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label546, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label547, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label554, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label555, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label559, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label561, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label563, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.Label482, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label507, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtCurrentFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtCurrentFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtPreviousFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtPreviousFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPreviousPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtCurrentPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TxtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label438, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NOAText, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text595, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.Label323, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label327, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label567, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text551, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text558, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label568, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label534, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text542, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label565, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label566, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NOADate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label544, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader1
    '
    Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3})
    Me.PageHeader1.Height = 0.3!
    Me.PageHeader1.Name = "PageHeader1"
    '
    'Label2
    '
    Me.Label2.Height = 0.1666667!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 0!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
    Me.Label2.Tag = ""
    Me.Label2.Text = "California Department of Education, Early Education and Support,  Form CD-7617,  (" &
    "Rev. 7/14)"
    Me.Label2.Top = 0!
    Me.Label2.Width = 6.125!
    '
    'Label3
    '
    Me.Label3.Height = 0.1458333!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 0!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
    Me.Label3.Tag = ""
    Me.Label3.Text = "Spanish"
    Me.Label3.Top = 0.1666667!
    Me.Label3.Width = 1.666667!
    '
    'Detail1
    '
    Me.Detail1.Height = 0!
    Me.Detail1.Name = "Detail1"
    '
    'PageFooter1
    '
    Me.PageFooter1.Height = 0!
    Me.PageFooter1.Name = "PageFooter1"
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label525, Me.Label220, Me.AgencyFeesPolicySpanish, Me.Label265, Me.Label524, Me.Label548, Me.Label513, Me.Label437, Me.Label202, Me.Label499, Me.TxtPreviousNeedStatus, Me.TxtPrograms, Me.Label562, Me.Label375, Me.Label176, Me.txtEffectiveDateActions, Me.Label219, Me.Label420, Me.Label431, Me.Label497, Me.Line501, Me.Label510, Me.Label512, Me.Label527, Me.Label528, Me.Label545, Me.Label546, Me.Label547, Me.Label549, Me.Label551, Me.Label554, Me.Label555, Me.Label559, Me.Label561, Me.Label563, Me.Label370, Me.Label414, Me.Label371, Me.Label4, Me.Label157, Me.Label158, Me.Label169, Me.Label205, Me.Label206, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.PrimaryHomePhone, Me.Line417, Me.Label482, Me.Line484, Me.Line485, Me.Line486, Me.Line487, Me.Label266, Me.txtAgencyName, Me.txtSpecialist, Me.Line500, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Label506, Me.Label507, Me.Label508, Me.AgencyCityStateZip, Me.CityStateZip, Me.AgencyPhone, Me.TxtCurrentNeedStatus, Me.TxtPreviousEligibility, Me.TxtCurrentEligibility, Me.TxtCurrentFamilySize, Me.TxtCurrentFamilyIncome, Me.TxtPreviousFamilySize, Me.TxtPreviousFamilyIncome, Me.txtPreviousPartTimeRate, Me.TxtCurrentPartTimeRate, Me.TxtFamilyFeeEffectiveDate, Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.Label481, Me.Label483, Me.AppealDate})
    Me.GroupHeader1.Height = 6.85!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'Label525
    '
    Me.Label525.Height = 0.15625!
    Me.Label525.HyperLink = Nothing
    Me.Label525.Left = 2.005!
    Me.Label525.Name = "Label525"
    Me.Label525.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; vertical-ali" &
    "gn: middle; ddo-char-set: 1"
    Me.Label525.Tag = ""
    Me.Label525.Text = "  Ingreso anterior         Ingreso actual"
    Me.Label525.Top = 6.043001!
    Me.Label525.Width = 1.815!
    '
    'Label220
    '
    Me.Label220.Height = 0.1865001!
    Me.Label220.HyperLink = Nothing
    Me.Label220.Left = 0.062!
    Me.Label220.Name = "Label220"
    Me.Label220.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 0"
    Me.Label220.Tag = ""
    Me.Label220.Text = "La política de cobro de cuotas de la agencia es: _____________________________________________________________ "
    Me.Label220.Top = 6.668!
    Me.Label220.Width = 7.813001!
    '
    'AgencyFeesPolicySpanish
    '
    Me.AgencyFeesPolicySpanish.CanGrow = False
    Me.AgencyFeesPolicySpanish.DataField = "AgencyFeesPolicySpanish"
    Me.AgencyFeesPolicySpanish.Height = 0.1520002!
    Me.AgencyFeesPolicySpanish.Left = 3.146!
    Me.AgencyFeesPolicySpanish.Name = "AgencyFeesPolicySpanish"
    Me.AgencyFeesPolicySpanish.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; vertical-align: bottom; white-space: nowrap; ddo-char-set: 1; ddo" &
    "-wrap-mode: nowrap"
    Me.AgencyFeesPolicySpanish.Tag = ""
    Me.AgencyFeesPolicySpanish.Text = "AgencyFeesPolicySpanish"
    Me.AgencyFeesPolicySpanish.Top = 6.668!
    Me.AgencyFeesPolicySpanish.Width = 4.677113!
    '
    'Label265
    '
    Me.Label265.Height = 0.21875!
    Me.Label265.HyperLink = Nothing
    Me.Label265.Left = 0!
    Me.Label265.Name = "Label265"
    Me.Label265.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label265.Tag = ""
    Me.Label265.Text = "3. RESOLUCIÓN: "
    Me.Label265.Top = 3.427083!
    Me.Label265.Width = 1.187!
    '
    'Label524
    '
    Me.Label524.Height = 0.1875!
    Me.Label524.HyperLink = Nothing
    Me.Label524.Left = 0.3336944!
    Me.Label524.Name = "Label524"
    Me.Label524.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label524.Tag = ""
    Me.Label524.Text = "El tamaño de su familia cambió de ___________  a  ____________."
    Me.Label524.Top = 5.565751!
    Me.Label524.Width = 5.635417!
    '
    'Label548
    '
    Me.Label548.Height = 0.1875!
    Me.Label548.HyperLink = Nothing
    Me.Label548.Left = 0.3336944!
    Me.Label548.Name = "Label548"
    Me.Label548.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label548.Tag = ""
    Me.Label548.Text = "Usted recibirá servicios debido a _________________________________________."
    Me.Label548.Top = 5.254501!
    Me.Label548.Width = 6.479167!
    '
    'Label513
    '
    Me.Label513.Height = 0.1875!
    Me.Label513.HyperLink = Nothing
    Me.Label513.Left = 0.343!
    Me.Label513.Name = "Label513"
    Me.Label513.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label513.Tag = ""
    Me.Label513.Text = "Su elegibilidad ha cambiado. Usted recibía servicios debido a ___________________________________________________.  "
    Me.Label513.Top = 5.067!
    Me.Label513.Width = 7.417361!
    '
    'Label437
    '
    Me.Label437.Height = 0.1875!
    Me.Label437.HyperLink = Nothing
    Me.Label437.Left = 0.3333333!
    Me.Label437.Name = "Label437"
    Me.Label437.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label437.Tag = ""
    Me.Label437.Text = "Usted recibirá servicios debido a _____________________________________________________."
    Me.Label437.Top = 4.765833!
    Me.Label437.Width = 7.510667!
    '
    'Label202
    '
    Me.Label202.Height = 0.1875!
    Me.Label202.HyperLink = Nothing
    Me.Label202.Left = 0.3333333!
    Me.Label202.Name = "Label202"
    Me.Label202.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label202.Tag = ""
    Me.Label202.Text = "Su necesidad ha cambiado. Usted recibía servicios debido a _______________________________________________________.  "
    Me.Label202.Top = 4.458333!
    Me.Label202.Width = 7.666667!
    '
    'Label499
    '
    Me.Label499.Height = 0.2083333!
    Me.Label499.HyperLink = Nothing
    Me.Label499.Left = 2.384186E-07!
    Me.Label499.Name = "Label499"
    Me.Label499.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.Label499.Tag = ""
    Me.Label499.Text = "siguientes servicios de los programas: ___________________________________________________________________________. "
    Me.Label499.Top = 4.072083!
    Me.Label499.Width = 7.958333!
    '
    'TxtPreviousNeedStatus
    '
    Me.TxtPreviousNeedStatus.CanGrow = False
    Me.TxtPreviousNeedStatus.DataField = "PreviousNeedStatus"
    Me.TxtPreviousNeedStatus.Height = 0.1354167!
    Me.TxtPreviousNeedStatus.Left = 3.792!
    Me.TxtPreviousNeedStatus.Name = "TxtPreviousNeedStatus"
    Me.TxtPreviousNeedStatus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
    Me.TxtPreviousNeedStatus.Tag = ""
    Me.TxtPreviousNeedStatus.Text = "PreviousNeedStatus"
    Me.TxtPreviousNeedStatus.Top = 4.438!
    Me.TxtPreviousNeedStatus.Width = 3.967999!
    '
    'TxtPrograms
    '
    Me.TxtPrograms.CanGrow = False
    Me.TxtPrograms.DataField = "Programs"
    Me.TxtPrograms.Height = 0.14!
    Me.TxtPrograms.Left = 2.156!
    Me.TxtPrograms.Name = "TxtPrograms"
    Me.TxtPrograms.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-w" &
    "rap-mode: nowrap"
    Me.TxtPrograms.Tag = ""
    Me.TxtPrograms.Text = "Programs"
    Me.TxtPrograms.Top = 4.033!
    Me.TxtPrograms.Width = 5.096001!
    '
    'Label562
    '
    Me.Label562.Height = 0.1875!
    Me.Label562.HyperLink = Nothing
    Me.Label562.Left = 0.052!
    Me.Label562.Name = "Label562"
    Me.Label562.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.Label562.Tag = ""
    Me.Label562.Text = "es: ______________. "
    Me.Label562.Top = 3.604!
    Me.Label562.Width = 1.416667!
    '
    'Label375
    '
    Me.Label375.Height = 0.1979167!
    Me.Label375.HyperLink = Nothing
    Me.Label375.Left = 0.333!
    Me.Label375.Name = "Label375"
    Me.Label375.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label375.Tag = ""
    Me.Label375.Text = "El ingreso familiar cambió de   __________ a  __________ .  "
    Me.Label375.Top = 5.897!
    Me.Label375.Width = 5.1875!
    '
    'Label176
    '
    Me.Label176.Height = 0.1458333!
    Me.Label176.HyperLink = Nothing
    Me.Label176.Left = 0.208!
    Me.Label176.Name = "Label176"
    Me.Label176.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.Label176.Tag = ""
    Me.Label176.Text = "Fecha de entrada en vigor"
    Me.Label176.Top = 3.75!
    Me.Label176.Width = 1.270667!
    '
    'txtEffectiveDateActions
    '
    Me.txtEffectiveDateActions.DataField = "RecertificationEffectiveDate"
    Me.txtEffectiveDateActions.Height = 0.1466667!
    Me.txtEffectiveDateActions.Left = 0.354!
    Me.txtEffectiveDateActions.Name = "txtEffectiveDateActions"
    Me.txtEffectiveDateActions.OutputFormat = resources.GetString("txtEffectiveDateActions.OutputFormat")
    Me.txtEffectiveDateActions.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
    Me.txtEffectiveDateActions.Tag = ""
    Me.txtEffectiveDateActions.Text = "EffectiveDate"
    Me.txtEffectiveDateActions.Top = 3.584!
    Me.txtEffectiveDateActions.Width = 0.8333334!
    '
    'Label219
    '
    Me.Label219.Height = 0.2083333!
    Me.Label219.HyperLink = Nothing
    Me.Label219.Left = 2.175!
    Me.Label219.Name = "Label219"
    Me.Label219.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label219.Tag = ""
    Me.Label219.Text = "anexo adjunto."
    Me.Label219.Top = 4.26!
    Me.Label219.Width = 1.125!
    '
    'Label420
    '
    Me.Label420.Height = 0.1875!
    Me.Label420.HyperLink = Nothing
    Me.Label420.Left = 2.384186E-07!
    Me.Label420.Name = "Label420"
    Me.Label420.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
    Me.Label420.Tag = ""
    Me.Label420.Text = "para los menores que se indican en el "
    Me.Label420.Top = 4.259583!
    Me.Label420.Width = 2.301!
    '
    'Label431
    '
    Me.Label431.Height = 0.1458333!
    Me.Label431.HyperLink = Nothing
    Me.Label431.Left = 2.225!
    Me.Label431.Name = "Label431"
    Me.Label431.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.Label431.Tag = ""
    Me.Label431.Text = "Elegibilidad para los servicios actual"
    Me.Label431.Top = 5.411!
    Me.Label431.Width = 2.27!
    '
    'Label497
    '
    Me.Label497.Height = 0.1875!
    Me.Label497.HyperLink = Nothing
    Me.Label497.Left = 1.187!
    Me.Label497.Name = "Label497"
    Me.Label497.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.Label497.Tag = ""
    Me.Label497.Text = "Los servicios para su familia han sido recertificados. La fecha de entrada en vigo" &
    "r de esta recertificación "
    InitializeComponentPart2()
    InitializeComponentPart3()
    InitializeComponentPart4()
    InitializeComponentPart5()

  End Sub

End Class
