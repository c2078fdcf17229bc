Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDateActions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label423 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label499 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label545 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line546 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label617 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label618 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label620 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label621 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label622 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label628 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text629 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text631 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line635 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line640 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line641 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label644 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text645 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text646 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line650 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line651 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrograms = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label731 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line627 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label657 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label632 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line633 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line636 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label732 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line639 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line733 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label734 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label647 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line735 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line736 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label737 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line654 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line657 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line660 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label662 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label665 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line666 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label668 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line669 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label671 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line738 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label656 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPScDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DelinqFeesPolicySpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNotice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnpaidFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDelinquencyPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDate_FeeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label594 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label716 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line591 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line593 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label717 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line703 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GivenDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MailedDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chckMail = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label530 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label532 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label548 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text551 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HearingAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text558 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label560 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.HearingAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAppealsContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text645, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label737, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelinqFeesPolicySpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnpaidFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDelinquencyPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label5})
        Me.PageHeader1.Height = 0.35!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "California Department of Education, Early Education and Support Division"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 4.072!
        '
        'Label3
        '
        Me.Label3.Height = 0.1458333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Spanish"
        Me.Label3.Top = 0.1666667!
        Me.Label3.Width = 1.666667!
        '
        'Label5
        '
        Me.Label5.Height = 0.1354167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.542!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617,  (Rev. 7/14)"
        Me.Label5.Top = 0.03099999!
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label176, Me.txtEffectiveDateActions, Me.Label423, Me.Label265, Me.Label499, Me.Line501, Me.Label545, Me.Line546, Me.Label616, Me.Label617, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.Label625, Me.Label626, Me.Label627, Me.Label628, Me.Text629, Me.Text630, Me.Text631, Me.PrimaryHomePhone, Me.Line635, Me.Label637, Me.Label638, Me.Label639, Me.Line640, Me.Line641, Me.Line642, Me.Line643, Me.Label644, Me.Text645, Me.Text646, Me.Line647, Me.Line648, Me.Line649, Me.Line650, Me.Line651, Me.Label652, Me.Label653, Me.Label654, Me.AgencyCityStateZip, Me.CityStateZip, Me.AgencyPhone, Me.AppealDate, Me.txtPrograms, Me.Line624, Me.txtChild1, Me.Label731, Me.Line627, Me.txtDOB1, Me.Label657, Me.Line630, Me.txtChild5, Me.Label632, Me.Line633, Me.txtDOB5, Me.Label635, Me.Line636, Me.txtChild2, Me.Label732, Me.Line639, Me.txtDOB2, Me.Label641, Me.Line733, Me.txtChild6, Me.Label734, Me.Line645, Me.txtDOB6, Me.Label647, Me.Line735, Me.txtChild3, Me.Label650, Me.Line736, Me.txtDOB3, Me.Label737, Me.Line654, Me.txtChild7, Me.Label658, Me.Line657, Me.txtDOB7, Me.Label659, Me.Line660, Me.txtChild4, Me.Label662, Me.Line663, Me.txtDOB4, Me.Label665, Me.Line666, Me.txtChild8, Me.Label668, Me.Line669, Me.txtDOB8, Me.Label671, Me.Line738})
        Me.GroupHeader1.Height = 5.895833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label176
        '
        Me.Label176.Height = 0.1458333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 4.625!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Fecha de entrada de vigor  "
        Me.Label176.Top = 4.333333!
        Me.Label176.Width = 1.21875!
        '
        'txtEffectiveDateActions
        '
        Me.txtEffectiveDateActions.DataField = "TerminationDate"
        Me.txtEffectiveDateActions.Height = 0.1666667!
        Me.txtEffectiveDateActions.Left = 4.770833!
        Me.txtEffectiveDateActions.Name = "txtEffectiveDateActions"
        Me.txtEffectiveDateActions.OutputFormat = resources.GetString("txtEffectiveDateActions.OutputFormat")
        Me.txtEffectiveDateActions.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtEffectiveDateActions.Tag = ""
        Me.txtEffectiveDateActions.Text = "TerminationDate"
        Me.txtEffectiveDateActions.Top = 4.166667!
        Me.txtEffectiveDateActions.Width = 0.8333333!
        '
        'Label423
        '
        Me.Label423.Height = 0.2083333!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0.0!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label423.Tag = ""
        Me.Label423.Text = "Debido a que no ha pagado sus cuotas familiares, los servicios que recibe de los " &
    "programas "
        Me.Label423.Top = 3.6875!
        Me.Label423.Width = 6.354167!
        '
        'Label265
        '
        Me.Label265.Height = 0.21875!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.0!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "3. CANCELACIÓN:"
        Me.Label265.Top = 3.510417!
        Me.Label265.Width = 1.385417!
        '
        'Label499
        '
        Me.Label499.Height = 0.2083333!
        Me.Label499.HyperLink = Nothing
        Me.Label499.Left = 0.0!
        Me.Label499.Name = "Label499"
        Me.Label499.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label499.Tag = ""
        Me.Label499.Text = "para los menores que se indican a continuación se cancelarán el __________________" &
    "."
        Me.Label499.Top = 4.166667!
        Me.Label499.Width = 4.458333!
        '
        'Line501
        '
        Me.Line501.Height = 0.0!
        Me.Line501.Left = 0.0!
        Me.Line501.LineWeight = 2.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 3.479167!
        Me.Line501.Width = 8.0!
        Me.Line501.X1 = 0.0!
        Me.Line501.X2 = 8.0!
        Me.Line501.Y1 = 3.479167!
        Me.Line501.Y2 = 3.479167!
        '
        'Label545
        '
        Me.Label545.Height = 0.1458333!
        Me.Label545.HyperLink = Nothing
        Me.Label545.Left = 1.838194!
        Me.Label545.Name = "Label545"
        Me.Label545.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label545.Tag = ""
        Me.Label545.Text = "     Tipos de programas    "
        Me.Label545.Top = 4.072917!
        Me.Label545.Width = 1.145833!
        '
        'Line546
        '
        Me.Line546.Height = 0.0!
        Me.Line546.Left = 0.0625!
        Me.Line546.LineWeight = 0.0!
        Me.Line546.Name = "Line546"
        Me.Line546.Tag = ""
        Me.Line546.Top = 4.083333!
        Me.Line546.Width = 4.572917!
        Me.Line546.X1 = 0.0625!
        Me.Line546.X2 = 4.635417!
        Me.Line546.Y1 = 4.083333!
        Me.Line546.Y2 = 4.083333!
        '
        'Label616
        '
        Me.Label616.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label616.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label616.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label616.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label616.Height = 1.629861!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 0.0!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label616.Tag = ""
        Me.Label616.Text = "  "
        Me.Label616.Top = 1.770833!
        Me.Label616.Width = 3.625!
        '
        'Label617
        '
        Me.Label617.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label617.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label617.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label617.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label617.Height = 1.072917!
        Me.Label617.HyperLink = Nothing
        Me.Label617.Left = 0.0!
        Me.Label617.Name = "Label617"
        Me.Label617.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label617.Tag = ""
        Me.Label617.Text = "  "
        Me.Label617.Top = 0.4270833!
        Me.Label617.Width = 8.0!
        '
        'Label618
        '
        Me.Label618.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Height = 1.629861!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 3.792!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label618.Tag = ""
        Me.Label618.Text = "  "
        Me.Label618.Top = 1.802!
        Me.Label618.Width = 4.208333!
        '
        'Label619
        '
        Me.Label619.Height = 0.406!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 0.0!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "AVISO PARA PAGAR CUOTAS O CANCELACIÓN DEL CUIDADO INFANTIL DEBIDO A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CUOTAS ATRASADAS"
        Me.Label619.Top = 0.0!
        Me.Label619.Width = 8.0!
        '
        'Label620
        '
        Me.Label620.Height = 0.17675!
        Me.Label620.HyperLink = Nothing
        Me.Label620.Left = 2.104!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label620.Tag = ""
        Me.Label620.Text = "INFORMACIÓN URGENTE PARA LOS PADRES "
        Me.Label620.Top = 0.417!
        Me.Label620.Width = 3.78125!
        '
        'Label621
        '
        Me.Label621.Height = 0.2291667!
        Me.Label621.HyperLink = Nothing
        Me.Label621.Left = 0.0!
        Me.Label621.Name = "Label621"
        Me.Label621.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label621.Tag = ""
        Me.Label621.Text = "1. INFORMACIÓN DE LOS PADRES"
        Me.Label621.Top = 1.53125!
        Me.Label621.Width = 2.96875!
        '
        'Label622
        '
        Me.Label622.Height = 0.2291667!
        Me.Label622.HyperLink = Nothing
        Me.Label622.Left = 3.791667!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label622.Tag = ""
        Me.Label622.Text = "2. INFORMACIÓN DE LA AGENCIA"
        Me.Label622.Top = 1.53125!
        Me.Label622.Width = 2.916667!
        '
        'Label623
        '
        Me.Label623.Height = 0.1458333!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 0.125!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label623.Tag = ""
        Me.Label623.Text = "Nombre del padre/madre A"
        Me.Label623.Top = 1.96875!
        Me.Label623.Width = 1.208333!
        '
        'Label624
        '
        Me.Label624.Height = 0.1458333!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 0.125!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label624.Tag = ""
        Me.Label624.Text = "Nombre del padre/madre B"
        Me.Label624.Top = 2.260417!
        Me.Label624.Width = 1.208333!
        '
        'Label625
        '
        Me.Label625.Height = 0.1458333!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 0.125!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label625.Tag = ""
        Me.Label625.Text = "Dirección "
        Me.Label625.Top = 2.552083!
        Me.Label625.Width = 0.4791667!
        '
        'Label626
        '
        Me.Label626.Height = 0.1458333!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 0.125!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label626.Tag = ""
        Me.Label626.Text = "Ciudad, Estado, Código postal"
        Me.Label626.Top = 2.885417!
        Me.Label626.Width = 1.354167!
        '
        'Label627
        '
        Me.Label627.Height = 0.1458333!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 3.875!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label627.Tag = ""
        Me.Label627.Text = "Dirección de la agencia, Ciudad, Estado, Código postal"
        Me.Label627.Top = 3.208333!
        Me.Label627.Width = 4.041667!
        '
        'Label628
        '
        Me.Label628.Height = 0.1458333!
        Me.Label628.HyperLink = Nothing
        Me.Label628.Left = 0.125!
        Me.Label628.Name = "Label628"
        Me.Label628.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label628.Tag = ""
        Me.Label628.Text = "Teléfono"
        Me.Label628.Top = 3.21875!
        Me.Label628.Width = 0.6979167!
        '
        'Text629
        '
        Me.Text629.CanGrow = False
        Me.Text629.DataField = "FamilyName"
        Me.Text629.Height = 0.1666667!
        Me.Text629.Left = 0.1458333!
        Me.Text629.Name = "Text629"
        Me.Text629.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text629.Tag = ""
        Me.Text629.Text = "FamilyName"
        Me.Text629.Top = 1.802083!
        Me.Text629.Width = 3.312167!
        '
        'Text630
        '
        Me.Text630.CanGrow = False
        Me.Text630.DataField = "SecondaryName"
        Me.Text630.Height = 0.1666667!
        Me.Text630.Left = 0.1458333!
        Me.Text630.Name = "Text630"
        Me.Text630.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text630.Tag = ""
        Me.Text630.Text = "SecondaryName"
        Me.Text630.Top = 2.09375!
        Me.Text630.Width = 3.312167!
        '
        'Text631
        '
        Me.Text631.CanGrow = False
        Me.Text631.DataField = "StreetAddress"
        Me.Text631.Height = 0.1666667!
        Me.Text631.Left = 0.1458333!
        Me.Text631.Name = "Text631"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
