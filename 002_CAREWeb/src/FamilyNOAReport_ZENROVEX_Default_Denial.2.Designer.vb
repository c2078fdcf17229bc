Partial Class FamilyNOAReport_ZENROVEX_Default_Denial
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Denial))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label414 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label423 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label482 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line484 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line486 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.AppealDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEffectiveDateActions = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line624 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label656 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line639 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label644 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label647 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChild3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line651 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDOB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label444 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label553 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label628 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label629 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrograms = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AppealsFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label532 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text648 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HearingAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AppealsEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text652 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line312 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDateActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PageHeader1.Height = 0.4555556!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Form CD-7617,  (Rev. 10/13)"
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label414, Me.Label157, Me.Label481, Me.Label483, Me.Label370, Me.Label371, Me.Label4, Me.Label158, Me.Label169, Me.Label176, Me.Label205, Me.Label206, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.txtFamilyName, Me.txtSecondaryName, Me.txtStreetAddress, Me.PrimaryHomePhone, Me.Line417, Me.Label423, Me.Label482, Me.Line484, Me.Line485, Me.Line486, Me.Line487, Me.Label265, Me.Label266, Me.txtAgencyName, Me.txtSpecialist, Me.Line500, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Label506, Me.Label507, Me.Label508, Me.AgencyCityStateZip, Me.CityStateZip, Me.AgencyPhone, Me.AppealDate, Me.txtEffectiveDateActions, Me.Line624, Me.txtChild1, Me.Label656, Me.Line627, Me.txtDOB1, Me.Label657, Me.Line630, Me.txtChild5, Me.Label632, Me.Line633, Me.txtDOB5, Me.Label635, Me.Line636, Me.txtChild2, Me.Label638, Me.Line639, Me.txtDOB2, Me.Label641, Me.Line642, Me.txtChild6, Me.Label644, Me.Line645, Me.txtDOB6, Me.Label647, Me.Line648, Me.txtChild3, Me.Label650, Me.Line651, Me.txtDOB3, Me.Label653, Me.Line654, Me.txtChild7, Me.Label658, Me.Line657, Me.txtDOB7, Me.Label659, Me.Line660, Me.txtChild4, Me.Label662, Me.Line663, Me.txtDOB4, Me.Label665, Me.Line666, Me.txtChild8, Me.Label668, Me.Line669, Me.txtDOB8, Me.Label671})
        Me.GroupHeader1.Height = 5.4375!
        Me.GroupHeader1.Name = "GroupHeader1"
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
        'Label157
        '
        Me.Label157.Height = 0.25!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 0.0!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label157.Tag = ""
        Me.Label157.Text = "URGENT INFORMATION FOR PARENTS"
        Me.Label157.Top = 0.2708333!
        Me.Label157.Width = 8.0!
        '
        'Label481
        '
        Me.Label481.Height = 0.6041667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.089!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label481.Tag = ""
        Me.Label481.Text = resources.GetString("Label481.Text")
        Me.Label481.Top = 0.436!
        Me.Label481.Width = 7.822917!
        '
        'Label483
        '
        Me.Label483.Height = 0.4270833!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 0.06500001!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "                                                                          " &
    "   .   If you do NOT appeal by the deadline, the agency will proceed with the acti" &
    "on as described below."
        Me.Label483.Top = 0.8330001!
        Me.Label483.Width = 7.78125!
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
        'Label4
        '
        Me.Label4.Height = 0.28125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.006000042!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 15pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "NOTICE OF ACTION - DENIAL"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 7.952!
        '
        'Label158
        '
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.0!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "1. PARENT INFORMATION"
        Me.Label158.Top = 1.53125!
        Me.Label158.Width = 3.041667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 3.791667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "2. AGENCY INFORMATION"
        Me.Label169.Top = 1.53125!
        Me.Label169.Width = 3.125!
        '
        'Label176
        '
        Me.Label176.Height = 0.1458333!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 2.208333!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label176.Tag = ""
        Me.Label176.Text = " Date "
        Me.Label176.Top = 3.875!
        Me.Label176.Width = 0.375!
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
        Me.Label205.Text = "Parent A Name"
        Me.Label205.Top = 1.96875!
        Me.Label205.Width = 0.7083333!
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
        Me.Label206.Text = "Parent B Name"
        Me.Label206.Top = 2.260417!
        Me.Label206.Width = 0.7083333!
        '
        'Label207
        '
        Me.Label207.Height = 0.125!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.125!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Address"
        Me.Label207.Top = 2.552083!
        Me.Label207.Width = 0.7916667!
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
        Me.Label208.Text = "City, State, Zip"
        Me.Label208.Top = 2.885417!
        Me.Label208.Width = 0.875!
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
        Me.Label209.Text = "Agency Address, City, State, Zip"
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
        Me.Label210.Text = "Phone Number"
        Me.Label210.Top = 3.21875!
        Me.Label210.Width = 0.6979167!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.CanGrow = False
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.1458333!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.802083!
        Me.txtFamilyName.Width = 3.302167!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.CanGrow = False
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.1458333!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.09375!
        Me.txtSecondaryName.Width = 3.312167!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.CanGrow = False
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.1458333!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spa" &
    "ce: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.385417!
        Me.txtStreetAddress.Width = 3.302167!
        '
        'PrimaryHomePhone
        '
        Me.PrimaryHomePhone.CanGrow = False
        Me.PrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Height = 0.1666667!
        Me.PrimaryHomePhone.Left = 0.146!
        Me.PrimaryHomePhone.Name = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.PrimaryHomePhone.Tag = ""
        Me.PrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.PrimaryHomePhone.Top = 3.052!
        Me.PrimaryHomePhone.Width = 1.416667!
        '
        'Line417
        '
        Me.Line417.Height = 0.0!
        Me.Line417.Left = 3.875!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 3.218055!
        Me.Line417.Width = 3.75!
        Me.Line417.X1 = 3.875!
        Me.Line417.X2 = 7.625!
        Me.Line417.Y1 = 3.218055!
        Me.Line417.Y2 = 3.218055!
        '
        'Label423
        '
        Me.Label423.Height = 0.2083333!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0.1458333!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left"
        Me.Label423.Tag = ""
        Me.Label423.Text = "Your application dated __________ for child care services for the child(ren) list" &
    "ed below has been denied."
        Me.Label423.Top = 3.6875!
        Me.Label423.Width = 7.833333!
        '
        'Label482
        '
        Me.Label482.Height = 0.1979167!
        Me.Label482.HyperLink = Nothing
        Me.Label482.Left = 0.0!
        Me.Label482.Name = "Label482"
        Me.Label482.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " center"
        Me.Label482.Tag = ""
        Me.Label482.Text = "Please keep a copy of this notice for your records"
        Me.Label482.Top = 1.260417!
        Me.Label482.Width = 8.0!
        '
        'Line484
        '
        Me.Line484.Height = 0.0!
        Me.Line484.Left = 0.125!
        Me.Line484.LineWeight = 0.0!
        Me.Line484.Name = "Line484"
        Me.Line484.Tag = ""
        Me.Line484.Top = 2.260417!
        Me.Line484.Width = 3.375!
        Me.Line484.X1 = 0.125!
        Me.Line484.X2 = 3.5!
        Me.Line484.Y1 = 2.260417!
        Me.Line484.Y2 = 2.260417!
        '
        'Line485
        '
        Me.Line485.Height = 0.0!
        Me.Line485.Left = 0.125!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
