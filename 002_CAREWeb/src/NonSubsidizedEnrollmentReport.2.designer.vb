Imports GrapeCity.ActiveReports

Partial Public Class NonSubsidizedEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NonSubsidizedEnrollmentReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProgramType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNoDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRequirementForEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label448 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label449 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label453 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label456 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label457 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label458 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label459 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label460 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label461 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label462 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label463 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line464 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line466 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line468 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line470 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label471 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line478 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line479 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtStaffSignature = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSuspensionPolicies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransportingChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUnlimitedAccess = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label372 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line378 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line382 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMessageNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line390 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySSN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line393 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryEmployer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line396 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryWorkPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line399 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label400 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryEmployerAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line402 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line405 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondarySSN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line408 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryEmployer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line411 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label412 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryWorkPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryEmployerAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label422 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label424 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line425 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label426 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label429 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label434 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label437 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line438 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label439 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label423 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRequirementsForEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label482 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOtherFeePaymentInformation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label440 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label441 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label444 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label445 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label447 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNoticeOfInterviewInspection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ghChildID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfChildID = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PageAfterFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtProgramType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNoDetail,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStopTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStartTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPTRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFTRate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPaymentType,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtScheduleDetailID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRequirementForEnrollment,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label448,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label449,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label451,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label452,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label453,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label454,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label456,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label457,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label458,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label459,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label460,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label461,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label462,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label463,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label465,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label469,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label471,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStaffSignature,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSuspensionPolicies,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTransportingChildren,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtUnlimitedAccess,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label365,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label368,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label372,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label374,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label376,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtCityStateZip,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label380,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHomePhone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label384,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtMessageNumber,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label388,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimaryParent,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label391,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimarySSN,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label394,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimaryEmployer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label397,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimaryWorkPhone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label400,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPrimaryEmployerAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label403,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondaryParent,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label406,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondarySSN,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label409,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondaryEmployer,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label412,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondaryWorkPhone,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label415,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSecondaryEmployerAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label421,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label422,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label424,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label426,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label427,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label429,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label430,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label431,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label432,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label433,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label434,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label435,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label436,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label437,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label439,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label476,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label423,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRequirementsForEnrollment,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label482,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtOtherFeePaymentInformation,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label486,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label487,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label440,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label441,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label443,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label444,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label445,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label447,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNoticeOfInterviewInspection,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.CanShrink = true
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramType, Me.txtNoDetail, Me.txtStopTime, Me.txtStartTime, Me.CheckBox8, Me.txtPTRate, Me.txtFTRate, Me.txtRateType, Me.txtPaymentType, Me.txtScheduleDetailID, Me.txtRequirementForEnrollment, Me.CheckBox4, Me.CheckBox5, Me.CheckBox7, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.Line8, Me.Line9, Me.Shape1, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14})
        Me.Detail1.Height = 0.2706667!
        Me.Detail1.Name = "Detail1"
        '
        'txtProgramType
        '
        Me.txtProgramType.DataField = "ProgramGroup"
        Me.txtProgramType.Height = 0.25!
        Me.txtProgramType.Left = 6.520833!
        Me.txtProgramType.Name = "txtProgramType"
        Me.txtProgramType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: center; ddo-char-set: 1"
        Me.txtProgramType.Tag = ""
        Me.txtProgramType.Text = "ProgramGroup"
        Me.txtProgramType.Top = 0!
        Me.txtProgramType.Width = 1.114166!
        '
        'txtNoDetail
        '
        Me.txtNoDetail.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoDetail.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoDetail.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoDetail.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoDetail.Height = 0.25!
        Me.txtNoDetail.Left = 0.625!
        Me.txtNoDetail.Name = "txtNoDetail"
        Me.txtNoDetail.Tag = "1"
        Me.txtNoDetail.Text = "TextBox6"
        Me.txtNoDetail.Top = 0.01!
        Me.txtNoDetail.Width = 7.01!
        '
        'txtStopTime
        '
        Me.txtStopTime.DataField = "StopTime"
        Me.txtStopTime.Height = 0.25!
        Me.txtStopTime.Left = 3.604167!
        Me.txtStopTime.Name = "txtStopTime"
        Me.txtStopTime.OutputFormat = resources.GetString("txtStopTime.OutputFormat")
        Me.txtStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: center; ddo-char-set: 1"
        Me.txtStopTime.Tag = ""
        Me.txtStopTime.Text = "StopTime"
        Me.txtStopTime.Top = 0!
        Me.txtStopTime.Width = 0.6662498!
        '
        'txtStartTime
        '
        Me.txtStartTime.DataField = "StartTime"
        Me.txtStartTime.Height = 0.25!
        Me.txtStartTime.Left = 2.9375!
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.OutputFormat = resources.GetString("txtStartTime.OutputFormat")
        Me.txtStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: center; ddo-char-set: 1"
        Me.txtStartTime.Tag = ""
        Me.txtStartTime.Text = "StartTime"
        Me.txtStartTime.Top = 0!
        Me.txtStartTime.Width = 0.66625!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "Wednesday"
        Me.CheckBox8.Height = 0.2613333!
        Me.CheckBox8.Left = 2.271!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0!
        Me.CheckBox8.Width = 0.186583!
        '
        'txtPTRate
        '
        Me.txtPTRate.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTRate.DataField = "PartTimeRate"
        Me.txtPTRate.Height = 0.25!
        Me.txtPTRate.Left = 5.854167!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: right; ddo-char-set: 1"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "PartTimeRate"
        Me.txtPTRate.Top = 0!
        Me.txtPTRate.Width = 0.6662498!
        '
        'txtFTRate
        '
        Me.txtFTRate.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTRate.DataField = "FullTimeRate"
        Me.txtFTRate.Height = 0.25!
        Me.txtFTRate.Left = 5.1875!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: right; ddo-char-set: 1"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "FullTimeRate"
        Me.txtFTRate.Top = 0!
        Me.txtFTRate.Width = 0.6662498!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.25!
        Me.txtRateType.Left = 4.270833!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: center; ddo-char-set: 1"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 0.9162498!
        '
        'txtPaymentType
        '
        Me.txtPaymentType.DataField = "PaymentType"
        Me.txtPaymentType.Height = 0.2291666!
        Me.txtPaymentType.Left = 0.636111!
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: center; ddo-char-set: 1"
        Me.txtPaymentType.Tag = ""
        Me.txtPaymentType.Text = "PaymentType"
        Me.txtPaymentType.Top = 0.01041667!
        Me.txtPaymentType.Width = 1.093333!
        '
        'txtScheduleDetailID
        '
        Me.txtScheduleDetailID.DataField = "ScheduleDetailID"
        Me.txtScheduleDetailID.Height = 0.1458333!
        Me.txtScheduleDetailID.Left = 0.125!
        Me.txtScheduleDetailID.Name = "txtScheduleDetailID"
        Me.txtScheduleDetailID.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: left; ddo-char-set: 1"
        Me.txtScheduleDetailID.Tag = ""
        Me.txtScheduleDetailID.Text = "ScheduleDetailID"
        Me.txtScheduleDetailID.Top = 0.02083333!
        Me.txtScheduleDetailID.Visible = false
        Me.txtScheduleDetailID.Width = 0.4583333!
        '
        'txtRequirementForEnrollment
        '
        Me.txtRequirementForEnrollment.DataField = "RequirementForEnrollment"
        Me.txtRequirementForEnrollment.Height = 0.08299999!
        Me.txtRequirementForEnrollment.Left = 0.719!
        Me.txtRequirementForEnrollment.Name = "txtRequirementForEnrollment"
        Me.txtRequirementForEnrollment.Style = "background-color: Maroon; color: Black; font-weight: normal; text-align: left; "& _ 
    "ddo-char-set: 1"
        Me.txtRequirementForEnrollment.Tag = ""
        Me.txtRequirementForEnrollment.Text = resources.GetString("txtRequirementForEnrollment.Text")
        Me.txtRequirementForEnrollment.Top = 0!
        Me.txtRequirementForEnrollment.Visible = false
        Me.txtRequirementForEnrollment.Width = 0.27!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Sunday"
        Me.CheckBox4.Height = 0.2613333!
        Me.CheckBox4.Left = 1.75!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0!
        Me.CheckBox4.Width = 0.1865832!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "Monday"
        Me.CheckBox5.Height = 0.2613333!
        Me.CheckBox5.Left = 1.927!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0!
        Me.CheckBox5.Width = 0.186583!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Tuesday"
        Me.CheckBox7.Height = 0.2613333!
        Me.CheckBox7.Left = 2.094!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0!
        Me.CheckBox7.Width = 0.186583!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "Thursday"
        Me.CheckBox9.Height = 0.2613333!
        Me.CheckBox9.Left = 2.448!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0!
        Me.CheckBox9.Width = 0.186583!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "Friday"
        Me.CheckBox10.Height = 0.2613333!
        Me.CheckBox10.Left = 2.615!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0!
        Me.CheckBox10.Width = 0.186583!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "Saturday"
        Me.CheckBox11.Height = 0.2613333!
        Me.CheckBox11.Left = 2.771!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 0!
        Me.CheckBox11.Width = 0.186583!
        '
        'Line8
        '
        Me.Line8.Height = 0.2604167!
        Me.Line8.Left = 1.739583!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 1.739583!
        Me.Line8.X2 = 1.739583!
        Me.Line8.Y1 = 0.2604167!
        Me.Line8.Y2 = 0!
        '
        'Line9
        '
        Me.Line9.Height = 0.2604167!
        Me.Line9.Left = 2.938!
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.01058335!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 2.938!
        Me.Line9.X2 = 2.938!
        Me.Line9.Y1 = 0.271!
        Me.Line9.Y2 = 0.01058335!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.271!
        Me.Shape1.Left = 0.636!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!,System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 6.999416!
        '
        'Line10
        '
        Me.Line10.Height = 0.2604167!
        Me.Line10.Left = 3.615!
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 3.615!
        Me.Line10.X2 = 3.615!
        Me.Line10.Y1 = 0.2604167!
        Me.Line10.Y2 = 0!
        '
        'Line11
        '
        Me.Line11.Height = 0.2604166!
        Me.Line11.Left = 4.281!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0105834!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 4.281!
        Me.Line11.X2 = 4.281!
        Me.Line11.Y1 = 0.271!
        Me.Line11.Y2 = 0.0105834!
        '
        'Line12
        '
        Me.Line12.Height = 0.2604166!
        Me.Line12.Left = 5.188!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 5.188!
        Me.Line12.X2 = 5.188!
        Me.Line12.Y1 = 0.2604166!
        Me.Line12.Y2 = 0!
        '
        'Line13
        '
        Me.Line13.Height = 0.2604166!
        Me.Line13.Left = 5.854!
        Me.Line13.LineWeight = 1!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 5.854!
        Me.Line13.X2 = 5.854!
        Me.Line13.Y1 = 0.2604166!
        Me.Line13.Y2 = 0!
        '
        'Line14
        '
        Me.Line14.Height = 0.2604166!
        Me.Line14.Left = 6.521!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 6.521!
        Me.Line14.X2 = 6.521!
        Me.Line14.Y1 = 0.2604166!
        Me.Line14.Y2 = 0!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.Label22})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 7.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; text-align: right; ddo-char-set: 1"& _ 
    ""
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 0.9583!
        '
        'Label22
        '
        Me.Label22.Height = 0.1667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.375!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Print Date:"
        Me.Label22.Top = 0!
        Me.Label22.Width = 0.5833!
        '
        'Header1
        '
        Me.Header1.Height = 0!
        Me.Header1.Name = "Header1"
        '
        'Footer1
        '
        Me.Footer1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label448, Me.Label449, Me.Label451, Me.Label452, Me.Label453, Me.Label454, Me.Label456, Me.Label457, Me.Label458, Me.Label459, Me.Label460, Me.Label461, Me.Label462, Me.Label463, Me.Line464, Me.Label465, Me.Line466, Me.Line468, Me.Label469, Me.Line470, Me.Label471, Me.Line478, Me.Line479, Me.txtStaffSignature, Me.txtSuspensionPolicies, Me.txtTransportingChildren, Me.txtUnlimitedAccess})
        Me.Footer1.Height = 6.375!
        Me.Footer1.Name = "Footer1"
        '
        'Label448
        '
        Me.Label448.Height = 0.1979167!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 0.08333334!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "5.        Suspension Policies:  (Non-applicable for Preschool) "
        Me.Label448.Top = 0!
        Me.Label448.Width = 6.666667!
        '
        'Label449
        '
        Me.Label449.Height = 0.6666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 0.96875!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label449.Tag = ""
        Me.Label449.Text = resources.GetString("Label449.Text")
        Me.Label449.Top = 0.1979167!
        Me.Label449.Width = 5.78125!
        '
        'Label451
        '
        Me.Label451.Height = 0.1875!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 3.113!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-weight: normal; text-align: right; text-decoration: underline"
        Me.Label451.Tag = ""
        Me.Label451.Text = " will"
        Me.Label451.Top = 0.677!
        Me.Label451.Width = 0.4273613!
        '
        'Label452
        '
        Me.Label452.Height = 0.9791667!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.5416667!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c."
        Me.Label452.Top = 0.1979167!
        Me.Label452.Width = 0.2083333!
        '
        'Label453
        '
        Me.Label453.Height = 0.125!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.08333334!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label453.Tag = ""
        Me.Label453.Text = "Initial"
        Me.Label453.Top = 1.291667!
        Me.Label453.Width = 0.3333333!
        '
        'Label454
        '
        Me.Label454.Height = 0.1979167!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 0.08333334!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label454.Tag = ""
        Me.Label454.Text = "6.        Transporting children to/from the bus.  (Non-applicable for "& _ 
    "Preschool) "
        Me.Label454.Top = 1.541667!
        Me.Label454.Width = 6.666667!
        '
        'Label456
        '
        Me.Label456.Height = 0.3333333!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 0.5416667!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label456.Tag = ""
        Me.Label456.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label456.Top = 1.739583!
        Me.Label456.Width = 0.2083333!
        '
        'Label457
        '
        Me.Label457.Height = 0.1979167!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 0.08333334!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label457.Tag = ""
        Me.Label457.Text = "7.        Reasons for termination can include, but are not limited to:"
        Me.Label457.Top = 2.229167!
        Me.Label457.Width = 6.666667!
        '
        'Label458
        '
        Me.Label458.Height = 1.197917!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 0.9583333!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label458.Tag = ""
        Me.Label458.Text = resources.GetString("Label458.Text")
        Me.Label458.Top = 2.427083!
        Me.Label458.Width = 5.75!
        '
        'Label459
        '
        Me.Label459.Height = 1.197917!
        Me.Label459.HyperLink = Nothing
        Me.Label459.Left = 0.5416667!
        Me.Label459.Name = "Label459"
        Me.Label459.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label459.Tag = ""
        Me.Label459.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label459.Top = 2.427083!
        Me.Label459.Width = 0.2083333!
        '
        'Label460
        '
        Me.Label460.Height = 0.125!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.08333334!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label460.Tag = ""
        Me.Label460.Text = "Initial"
        Me.Label460.Top = 3.28125!
        Me.Label460.Width = 0.3333333!
        '
        'Label461
        '
        Me.Label461.Height = 0.21875!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 0.08333334!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label461.Tag = ""
        Me.Label461.Text = "The Program reserves the right to make changes in policy with one month's notice."
        Me.Label461.Top = 4.03125!
        Me.Label461.Width = 6.625!
        '
        'Label462
        '
        Me.Label462.Height = 0.2083333!
        Me.Label462.HyperLink = Nothing
        Me.Label462.Left = 0.08333334!
        Me.Label462.Name = "Label462"
        Me.Label462.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label462.Tag = ""
        Me.Label462.Text = "I have read and understand the information contained in this agreement, pages 1,2,"& _ 
    "3."
        Me.Label462.Top = 4.375!
        Me.Label462.Width = 6.625!
        '
        'Label463
        '
        Me.Label463.Height = 0.2083333!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 0.08333334!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label463.Tag = ""
        Me.Label463.Text = "Parent's Signature:"
        Me.Label463.Top = 4.833333!
        Me.Label463.Width = 1.385667!
        '
        'Line464
        '
        Me.Line464.Height = 0!
        Me.Line464.Left = 1.375!
        Me.Line464.LineWeight = 0!
        Me.Line464.Name = "Line464"
        Me.Line464.Tag = ""
        Me.Line464.Top = 5.041667!
        Me.Line464.Width = 3.5!
        Me.Line464.X1 = 1.375!
        Me.Line464.X2 = 4.875!
        Me.Line464.Y1 = 5.041667!
        Me.Line464.Y2 = 5.041667!
        '
        'Label465
        '
        Me.Label465.Height = 0.2083333!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 4.916667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label465.Tag = ""
        Me.Label465.Text = "Date:"
        Me.Label465.Top = 4.833333!
        Me.Label465.Width = 0.3853331!
        '
        'Line466
        '
        Me.Line466.Height = 0!
        Me.Line466.Left = 5.291667!
        Me.Line466.LineWeight = 0!
        Me.Line466.Name = "Line466"
        Me.Line466.Tag = ""
        Me.Line466.Top = 5.041667!
        Me.Line466.Width = 1.395833!
        Me.Line466.X1 = 5.291667!
        Me.Line466.X2 = 6.6875!
        Me.Line466.Y1 = 5.041667!
        Me.Line466.Y2 = 5.041667!
        '
        'Line468
        '
        Me.Line468.Height = 0!
        Me.Line468.Left = 0.08333334!
        Me.Line468.LineWeight = 0!
        Me.Line468.Name = "Line468"
        Me.Line468.Tag = ""
        Me.Line468.Top = 5.65625!
        Me.Line468.Width = 6.604167!
        Me.Line468.X1 = 0.08333334!
        Me.Line468.X2 = 6.6875!
        Me.Line468.Y1 = 5.65625!
        Me.Line468.Y2 = 5.65625!
        '
        'Label469
        '
        Me.Label469.Height = 0.2083333!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 0.08333334!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Date:"
        Me.Label469.Top = 5.822917!
        Me.Label469.Width = 0.4586667!
        '
        'Line470
        '
        Me.Line470.Height = 0!
        Me.Line470.Left = 0.4583333!
        Me.Line470.LineWeight = 0!
        Me.Line470.Name = "Line470"
        Me.Line470.Tag = ""
        Me.Line470.Top = 6.03125!
        Me.Line470.Width = 1.395834!
        Me.Line470.X1 = 0.4583333!
        Me.Line470.X2 = 1.854167!
        Me.Line470.Y1 = 6.03125!
        Me.Line470.Y2 = 6.03125!
        '
        'Label471
        '
        Me.Label471.Height = 0.25!
        Me.Label471.HyperLink = Nothing
        Me.Label471.Left = 0.125!
        Me.Label471.Name = "Label471"
        Me.Label471.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label471.Tag = ""
        Me.Label471.Text = "[ ] Check if court order requires duplicate billing (attach copy of court order)*"& _ 
    ""
        Me.Label471.Top = 6.125!
        Me.Label471.Width = 6.583333!
        '
        'Line478
        '
        Me.Line478.Height = 0!
        Me.Line478.Left = 0.09375!
        Me.Line478.LineWeight = 0!
        Me.Line478.Name = "Line478"
        Me.Line478.Tag = ""
        Me.Line478.Top = 1.270833!
        Me.Line478.Width = 0.3333333!
        Me.Line478.X1 = 0.09375!
        Me.Line478.X2 = 0.4270833!
        Me.Line478.Y1 = 1.270833!
        Me.Line478.Y2 = 1.270833!
        '
        'Line479
        '
        Me.Line479.Height = 0!
        Me.Line479.Left = 0.09375!
        Me.Line479.LineWeight = 0!
        Me.Line479.Name = "Line479"
        Me.Line479.Tag = ""
        Me.Line479.Top = 3.260417!
        Me.Line479.Width = 0.3333333!
        Me.Line479.X1 = 0.09375!
        Me.Line479.X2 = 0.4270833!
        Me.Line479.Y1 = 3.260417!
        Me.Line479.Y2 = 3.260417!
        '
        'txtStaffSignature
        '
        Me.txtStaffSignature.DataField = "StaffSignature"
        Me.txtStaffSignature.Height = 0.1979167!
        Me.txtStaffSignature.Left = 0.08333334!
        Me.txtStaffSignature.Name = "txtStaffSignature"
        Me.txtStaffSignature.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtStaffSignature.Tag = ""
        Me.txtStaffSignature.Text = "=[AgencyName] & "" Staff Signature:"""
        Me.txtStaffSignature.Top = 5.208333!
        Me.txtStaffSignature.Width = 2.833333!
        '
        'txtSuspensionPolicies
        '
        Me.txtSuspensionPolicies.DataField = "SuspensionPolicies"
        Me.txtSuspensionPolicies.Height = 0.3645833!
        Me.txtSuspensionPolicies.Left = 0.9680555!
        Me.txtSuspensionPolicies.Name = "txtSuspensionPolicies"
        Me.txtSuspensionPolicies.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtSuspensionPolicies.Tag = ""
        Me.txtSuspensionPolicies.Text = "=""If children are suspended by "" & [AgencyName] & "" from school age care, the "& _ 
    "family will be charged for that day as scheduled."""
        Me.txtSuspensionPolicies.Top = 0.84375!
        Me.txtSuspensionPolicies.Width = 5.78125!
        '
        'txtTransportingChildren
        '
        Me.txtTransportingChildren.DataField = "TransportingChildren"
        Me.txtTransportingChildren.Height = 0.3333333!
        Me.txtTransportingChildren.Left = 0.9583333!
        Me.txtTransportingChildren.Name = "txtTransportingChildren"
        Me.txtTransportingChildren.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtTransportingChildren.Tag = ""
        Me.txtTransportingChildren.Text = "=[AgencyName] & "" is not responsible for any child/children being escorted to an"& _ 
    "d from the school bus and the center."""
        Me.txtTransportingChildren.Top = 1.739583!
        Me.txtTransportingChildren.Width = 5.78125!
        '
        'txtUnlimitedAccess
        '
        Me.txtUnlimitedAccess.DataField = "UnlimetedAccess"
        Me.txtUnlimitedAccess.Height = 0.25!
        Me.txtUnlimitedAccess.Left = 0.08333334!
        Me.txtUnlimitedAccess.Name = "txtUnlimitedAccess"
        Me.txtUnlimitedAccess.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtUnlimitedAccess.Tag = ""
        Me.txtUnlimitedAccess.Text = "=[AgencyName] & "" allows unlimited access to children by enrolling parent/adult."""& _ 
    ""
        Me.txtUnlimitedAccess.Top = 3.739583!
        Me.txtUnlimitedAccess.Width = 6.625!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label33, Me.txtFamilyAddress, Me.Line149, Me.Label365, Me.Label368, Me.Label372, Me.Label374, Me.Label376, Me.txtCityStateZip, Me.Line378, Me.Label380, Me.txtHomePhone, Me.Line382, Me.Label384, Me.txtMessageNumber, Me.Line386, Me.Label388, Me.txtPrimaryParent, Me.Line390, Me.Label391, Me.txtPrimarySSN, Me.Line393, Me.Label394, Me.txtPrimaryEmployer, Me.Line396, Me.Label397, Me.txtPrimaryWorkPhone, Me.Line399, Me.Label400, Me.txtPrimaryEmployerAddress, Me.Line402, Me.Label403, Me.txtSecondaryParent, Me.Line405, Me.Label406, Me.txtSecondarySSN, Me.Line408, Me.Label409, Me.txtSecondaryEmployer, Me.Line411, Me.Label412, Me.txtSecondaryWorkPhone, Me.Line414, Me.Label415, Me.txtSecondaryEmployerAddress, Me.Line417, Me.txtAgencyName, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 3.166667!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label33
        '
        Me.Label33.Height = 0.1875!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Family Address:"
        Me.Label33.Top = 1.145833!
        Me.Label33.Width = 1.207639!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 1.208333!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtFamilyAddress.Tag = "Source=ParentAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 1.145833!
        Me.txtFamilyAddress.Width = 6.625!
        '
        'Line149
        '
        Me.Line149.Height = 0!
        Me.Line149.Left = 1.208333!
        Me.Line149.LineWeight = 0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 1.3125!
        Me.Line149.Width = 6.625!
        Me.Line149.X1 = 1.208333!
        Me.Line149.X2 = 7.833333!
        Me.Line149.Y1 = 1.3125!
        Me.Line149.Y2 = 1.3125!
        '
        'Label365
        '
        Me.Label365.Height = 0.25!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label365.Tag = ""
        Me.Label365.Text = "AGREEMENT FOR NON-SUBSIDIZED ENROLLMENT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label365.Top = 0.3541667!
        Me.Label365.Width = 7.75!
        '
        'Label368
        '
        Me.Label368.Height = 0.1875!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 1.71875!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Preschool Centers"
        Me.Label368.Top = 0.6875!
        Me.Label368.Width = 1.1875!
        '
        'Label372
        '
        Me.Label372.Height = 0.1875!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 3.510417!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label372.Tag = ""
        Me.Label372.Text = "Latchkey Centers"
        Me.Label372.Top = 0.6875!
        Me.Label372.Width = 1.125!
        '
        'Label374
        '
        Me.Label374.Height = 0.1875!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 5.302083!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label374.Tag = ""
        Me.Label374.Text = "School Age Centers"
        Me.Label374.Top = 0.6875!
        Me.Label374.Width = 1.28125!
        '
        'Label376
        '
        Me.Label376.Height = 0.1875!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 0!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label376.Tag = ""
        Me.Label376.Text = "City/State/Zip:"
        Me.Label376.Top = 1.375!
        Me.Label376.Width = 1.207639!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "ParentAddress"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 1.208333!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtCityStateZip.Tag = "Source=ParentAddress"
        Me.txtCityStateZip.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txtCityStateZip.Top = 1.375!
        Me.txtCityStateZip.Width = 6.625!
        '
        'Line378
        '
        Me.Line378.Height = 0!
        Me.Line378.Left = 1.208333!
        Me.Line378.LineWeight = 0!
        Me.Line378.Name = "Line378"
        Me.Line378.Tag = ""
        Me.Line378.Top = 1.541667!
        Me.Line378.Width = 6.625!
        Me.Line378.X1 = 1.208333!
        Me.Line378.X2 = 7.833333!
        Me.Line378.Y1 = 1.541667!
        Me.Line378.Y2 = 1.541667!
        '
        'Label380
        '
        Me.Label380.Height = 0.1875!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 0!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label380.Tag = ""
        Me.Label380.Text = "Home Phone:"
        Me.Label380.Top = 1.604167!
        Me.Label380.Width = 1.207639!
        '
        'txtHomePhone
        '
        Me.txtHomePhone.DataField = "HomePhone"
        Me.txtHomePhone.Height = 0.1666667!
        Me.txtHomePhone.Left = 1.208333!
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtHomePhone.Tag = "Source=ParentAddress"
        Me.txtHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.txtHomePhone.Top = 1.604167!
        Me.txtHomePhone.Width = 3.25!
        '
        'Line382
        '
        Me.Line382.Height = 0!
        Me.Line382.Left = 1.208333!
        Me.Line382.LineWeight = 0!
        Me.Line382.Name = "Line382"
        Me.Line382.Tag = ""
        Me.Line382.Top = 1.770833!
        Me.Line382.Width = 3.25!
        Me.Line382.X1 = 1.208333!
        Me.Line382.X2 = 4.458333!
        Me.Line382.Y1 = 1.770833!
        Me.Line382.Y2 = 1.770833!
        '
        'Label384
        '
        Me.Label384.Height = 0.1875!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.75!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label384.Tag = ""
        Me.Label384.Text = "Message #:"
        Me.Label384.Top = 1.604167!
        Me.Label384.Width = 1.166667!
        '
        'txtMessageNumber
        '
        Me.txtMessageNumber.Height = 0.1666667!
        Me.txtMessageNumber.Left = 5.916667!
        Me.txtMessageNumber.Name = "txtMessageNumber"
        Me.txtMessageNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtMessageNumber.Tag = "Source=ParentAddress"
        Me.txtMessageNumber.Text = Nothing
        Me.txtMessageNumber.Top = 1.604167!
        Me.txtMessageNumber.Width = 1.916667!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 5.916667!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 1.770833!
        Me.Line386.Width = 1.916666!
        Me.Line386.X1 = 5.916667!
        Me.Line386.X2 = 7.833333!
        Me.Line386.Y1 = 1.770833!
        Me.Line386.Y2 = 1.770833!
        '
        'Label388
        '
        Me.Label388.Height = 0.1875!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label388.Tag = ""
        Me.Label388.Text = "Primary Parent:"
        Me.Label388.Top = 1.833333!
        Me.Label388.Width = 1.207639!
        '
        'txtPrimaryParent
        '
        Me.txtPrimaryParent.DataField = "PrimaryParent"
        Me.txtPrimaryParent.Height = 0.1666667!
        Me.txtPrimaryParent.Left = 1.208333!
        Me.txtPrimaryParent.Name = "txtPrimaryParent"
        Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtPrimaryParent.Tag = "Source=ParentAddress"
        Me.txtPrimaryParent.Text = "=FixName([PrimaryFirstName],[PrimaryLastName])"
        Me.txtPrimaryParent.Top = 1.833333!
        Me.txtPrimaryParent.Width = 3.25!
        '
        'Line390
        '
        Me.Line390.Height = 0!
        Me.Line390.Left = 1.208333!
        Me.Line390.LineWeight = 0!
        Me.Line390.Name = "Line390"
        Me.Line390.Tag = ""
        Me.Line390.Top = 2!
        Me.Line390.Width = 3.25!
        Me.Line390.X1 = 1.208333!
        Me.Line390.X2 = 4.458333!
        Me.Line390.Y1 = 2!
        Me.Line390.Y2 = 2!
        '
        'Label391
        '
        Me.Label391.Height = 0.1875!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 4.75!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label391.Tag = ""
        Me.Label391.Text = "Social Security #:"
        Me.Label391.Top = 1.833333!
        Me.Label391.Width = 1.166667!
        '
        'txtPrimarySSN
        '
        Me.txtPrimarySSN.DataField = "PrimarySSN"
        Me.txtPrimarySSN.Height = 0.1666667!
        Me.txtPrimarySSN.Left = 5.916667!
        Me.txtPrimarySSN.Name = "txtPrimarySSN"
        Me.txtPrimarySSN.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtPrimarySSN.Tag = "Source=ParentAddress"
        Me.txtPrimarySSN.Text = "=FormatField([PrimarySSN],""SSN"")"
        Me.txtPrimarySSN.Top = 1.833333!
        Me.txtPrimarySSN.Width = 1.916667!
        '
        'Line393
        '
        Me.Line393.Height = 0!
        Me.Line393.Left = 5.916667!
        Me.Line393.LineWeight = 0!
        Me.Line393.Name = "Line393"
        Me.Line393.Tag = ""
        Me.Line393.Top = 2!
        Me.Line393.Width = 1.916666!
        Me.Line393.X1 = 5.916667!
        Me.Line393.X2 = 7.833333!
        Me.Line393.Y1 = 2!
        Me.Line393.Y2 = 2!
        '
        'Label394
        '
        Me.Label394.Height = 0.1875!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 0!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label394.Tag = ""
        Me.Label394.Text = "Employer:"
        Me.Label394.Top = 2.0625!
        Me.Label394.Width = 1.207639!
        '
        'txtPrimaryEmployer
        '
        Me.txtPrimaryEmployer.DataField = "PrimaryEmployer"
        Me.txtPrimaryEmployer.Height = 0.1666667!
        Me.txtPrimaryEmployer.Left = 1.208333!
        Me.txtPrimaryEmployer.Name = "txtPrimaryEmployer"
        Me.txtPrimaryEmployer.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtPrimaryEmployer.Tag = "Source=ParentAddress"
        Me.txtPrimaryEmployer.Text = "PrimaryEmployer"
        Me.txtPrimaryEmployer.Top = 2.052083!
        Me.txtPrimaryEmployer.Width = 3.25!
        '
        'Line396
        '
        Me.Line396.Height = 0!
        Me.Line396.Left = 1.208333!
        Me.Line396.LineWeight = 0!
        Me.Line396.Name = "Line396"
        Me.Line396.Tag = ""
        Me.Line396.Top = 2.21875!
        Me.Line396.Width = 3.25!
        Me.Line396.X1 = 1.208333!
        Me.Line396.X2 = 4.458333!
        Me.Line396.Y1 = 2.21875!
        Me.Line396.Y2 = 2.21875!
        '
        'Label397
        '
        Me.Label397.Height = 0.1875!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 4.75!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label397.Tag = ""
        Me.Label397.Text = "Work Phone:"
        Me.Label397.Top = 2.0625!
        Me.Label397.Width = 1.166667!
        '
        'txtPrimaryWorkPhone
        '
        Me.txtPrimaryWorkPhone.DataField = "PrimaryWorkPhone"
        Me.txtPrimaryWorkPhone.Height = 0.1666667!
        Me.txtPrimaryWorkPhone.Left = 5.916667!
        Me.txtPrimaryWorkPhone.Name = "txtPrimaryWorkPhone"
        Me.txtPrimaryWorkPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtPrimaryWorkPhone.Tag = "Source=ParentAddress"
        Me.txtPrimaryWorkPhone.Text = "=FormatField([PrimaryWorkPhone],""PhoneNumber"")"
        Me.txtPrimaryWorkPhone.Top = 2.052083!
        Me.txtPrimaryWorkPhone.Width = 1.916667!
        '
        'Line399
        '
        Me.Line399.Height = 0!
        Me.Line399.Left = 5.916667!
        Me.Line399.LineWeight = 0!
        Me.Line399.Name = "Line399"
        Me.Line399.Tag = ""
        Me.Line399.Top = 2.21875!
        Me.Line399.Width = 1.916666!
        Me.Line399.X1 = 5.916667!
        Me.Line399.X2 = 7.833333!
        Me.Line399.Y1 = 2.21875!
        Me.Line399.Y2 = 2.21875!
        '
        'Label400
        '
        Me.Label400.Height = 0.1875!
        Me.Label400.HyperLink = Nothing
        Me.Label400.Left = 0!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label400.Tag = ""
        Me.Label400.Text = "Employer Address:"
        Me.Label400.Top = 2.291667!
        Me.Label400.Width = 1.208333!
        '
        'txtPrimaryEmployerAddress
        '
        Me.txtPrimaryEmployerAddress.DataField = "PrimaryEmployerAddress"
        Me.txtPrimaryEmployerAddress.Height = 0.1666667!
        Me.txtPrimaryEmployerAddress.Left = 1.208333!
        Me.txtPrimaryEmployerAddress.Name = "txtPrimaryEmployerAddress"
        Me.txtPrimaryEmployerAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtPrimaryEmployerAddress.Tag = "Source=ParentAddress"
        Me.txtPrimaryEmployerAddress.Text = "PrimaryEmployerAddress"
        Me.txtPrimaryEmployerAddress.Top = 2.291667!
        Me.txtPrimaryEmployerAddress.Width = 6.625!
        '
        'Line402
        '
        Me.Line402.Height = 0!
        Me.Line402.Left = 1.208333!
        Me.Line402.LineWeight = 0!
        Me.Line402.Name = "Line402"
        Me.Line402.Tag = ""
        Me.Line402.Top = 2.458333!
        Me.Line402.Width = 6.625!
        Me.Line402.X1 = 1.208333!
        Me.Line402.X2 = 7.833333!
        Me.Line402.Y1 = 2.458333!
        Me.Line402.Y2 = 2.458333!
        '
        'Label403
        '
        Me.Label403.Height = 0.1875!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 0!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label403.Tag = ""
        Me.Label403.Text = "Secondary Parent:"
        Me.Label403.Top = 2.520833!
        Me.Label403.Width = 1.207639!
        '
        'txtSecondaryParent
        '
        Me.txtSecondaryParent.DataField = "SecondaryParent"
        Me.txtSecondaryParent.Height = 0.1666667!
        Me.txtSecondaryParent.Left = 1.208333!
        Me.txtSecondaryParent.Name = "txtSecondaryParent"
        Me.txtSecondaryParent.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryParent.Tag = "Source=ParentAddress"
        Me.txtSecondaryParent.Text = "=FixName([SecondaryFirstName],[SecondaryLastName])"
        Me.txtSecondaryParent.Top = 2.520833!
        Me.txtSecondaryParent.Width = 3.25!
        '
        'Line405
        '
        Me.Line405.Height = 0!
        Me.Line405.Left = 1.208333!
        Me.Line405.LineWeight = 0!
        Me.Line405.Name = "Line405"
        Me.Line405.Tag = ""
        Me.Line405.Top = 2.6875!
        Me.Line405.Width = 3.25!
        Me.Line405.X1 = 1.208333!
        Me.Line405.X2 = 4.458333!
        Me.Line405.Y1 = 2.6875!
        Me.Line405.Y2 = 2.6875!
        '
        'Label406
        '
        Me.Label406.Height = 0.1875!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 4.75!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label406.Tag = ""
        Me.Label406.Text = "Social Security #:"
        Me.Label406.Top = 2.520833!
        Me.Label406.Width = 1.166667!
        '
        'txtSecondarySSN
        '
        Me.txtSecondarySSN.DataField = "SecondarySSN"
        Me.txtSecondarySSN.Height = 0.1666667!
        Me.txtSecondarySSN.Left = 5.915972!
        Me.txtSecondarySSN.Name = "txtSecondarySSN"
        Me.txtSecondarySSN.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtSecondarySSN.Tag = "Source=ParentAddress"
        Me.txtSecondarySSN.Text = "=FormatField([SecondarySSN],""SSN"")"
        Me.txtSecondarySSN.Top = 2.520833!
        Me.txtSecondarySSN.Width = 1.916667!
        '
        'Line408
        '
        Me.Line408.Height = 0!
        Me.Line408.Left = 5.916667!
        Me.Line408.LineWeight = 0!
        Me.Line408.Name = "Line408"
        Me.Line408.Tag = ""
        Me.Line408.Top = 2.6875!
        Me.Line408.Width = 1.916666!
        Me.Line408.X1 = 5.916667!
        Me.Line408.X2 = 7.833333!
        Me.Line408.Y1 = 2.6875!
        Me.Line408.Y2 = 2.6875!
        '
        'Label409
        '
        Me.Label409.Height = 0.1875!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label409.Tag = ""
        Me.Label409.Text = "Employer:"
        Me.Label409.Top = 2.75!
        Me.Label409.Width = 1.207639!
        '
        'txtSecondaryEmployer
        '
        Me.txtSecondaryEmployer.DataField = "SecondaryEmployer"
        Me.txtSecondaryEmployer.Height = 0.1666667!
        Me.txtSecondaryEmployer.Left = 1.208333!
        Me.txtSecondaryEmployer.Name = "txtSecondaryEmployer"
        Me.txtSecondaryEmployer.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryEmployer.Tag = "Source=ParentAddress"
        Me.txtSecondaryEmployer.Text = "SecondaryEmployer"
        Me.txtSecondaryEmployer.Top = 2.75!
        Me.txtSecondaryEmployer.Width = 3.25!
        '
        'Line411
        '
        Me.Line411.Height = 0!
        Me.Line411.Left = 1.208333!
        Me.Line411.LineWeight = 0!
        Me.Line411.Name = "Line411"
        Me.Line411.Tag = ""
        Me.Line411.Top = 2.916667!
        Me.Line411.Width = 3.25!
        Me.Line411.X1 = 1.208333!
        Me.Line411.X2 = 4.458333!
        Me.Line411.Y1 = 2.916667!
        Me.Line411.Y2 = 2.916667!
        '
        'Label412
        '
        Me.Label412.Height = 0.1875!
        Me.Label412.HyperLink = Nothing
        Me.Label412.Left = 4.75!
        Me.Label412.Name = "Label412"
        Me.Label412.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label412.Tag = ""
        Me.Label412.Text = "Work Phone:"
        Me.Label412.Top = 2.75!
        Me.Label412.Width = 1.166667!
        '
        'txtSecondaryWorkPhone
        '
        Me.txtSecondaryWorkPhone.DataField = "SecondaryWorkPhone"
        Me.txtSecondaryWorkPhone.Height = 0.1666667!
        Me.txtSecondaryWorkPhone.Left = 5.916667!
        Me.txtSecondaryWorkPhone.Name = "txtSecondaryWorkPhone"
        Me.txtSecondaryWorkPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryWorkPhone.Tag = "Source=ParentAddress"
        Me.txtSecondaryWorkPhone.Text = "=FormatField([SecondaryWorkPhone],""PhoneNumber"")"
        Me.txtSecondaryWorkPhone.Top = 2.75!
        Me.txtSecondaryWorkPhone.Width = 1.916667!
        '
        'Line414
        '
        Me.Line414.Height = 0!
        Me.Line414.Left = 5.916667!
        Me.Line414.LineWeight = 0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 2.916667!
        Me.Line414.Width = 1.916666!
        Me.Line414.X1 = 5.916667!
        Me.Line414.X2 = 7.833333!
        Me.Line414.Y1 = 2.916667!
        Me.Line414.Y2 = 2.916667!
        '
        'Label415
        '
        Me.Label415.Height = 0.1875!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 0!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label415.Tag = ""
        Me.Label415.Text = "Employer Address:"
        Me.Label415.Top = 2.979167!
        Me.Label415.Width = 1.208333!
        '
        'txtSecondaryEmployerAddress
        '
        Me.txtSecondaryEmployerAddress.DataField = "SecondaryEmployerAddress"
        Me.txtSecondaryEmployerAddress.Height = 0.1666667!
        Me.txtSecondaryEmployerAddress.Left = 1.208333!
        Me.txtSecondaryEmployerAddress.Name = "txtSecondaryEmployerAddress"
        Me.txtSecondaryEmployerAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh"& _ 
    "ite-space: nowrap; ddo-char-set: 1"
        Me.txtSecondaryEmployerAddress.Tag = "Source=ParentAddress"
        Me.txtSecondaryEmployerAddress.Text = "SecondaryEmployerAddress"
        Me.txtSecondaryEmployerAddress.Top = 2.979167!
        Me.txtSecondaryEmployerAddress.Width = 6.625!
        '
        'Line417
        '
        Me.Line417.Height = 0!
        Me.Line417.Left = 1.208333!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 3.135417!
        Me.Line417.Width = 6.625!
        Me.Line417.X1 = 1.208333!
        Me.Line417.X2 = 7.833333!
        Me.Line417.Y1 = 3.135417!
        Me.Line417.Y2 = 3.135417!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.25!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-"& _ 
    "align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 7.75!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "PreschoolCenters"
        Me.CheckBox1.Height = 0.188!
        Me.CheckBox1.Left = 1.469!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.687!
        Me.CheckBox1.Width = 0.1558334!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "LatchkeyCenters"
        Me.CheckBox2.Height = 0.1880001!
        Me.CheckBox2.Left = 3.24!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.687!
        Me.CheckBox2.Width = 0.1558333!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "SchoolAgeCenters"
        Me.CheckBox3.Height = 0.1880001!
        Me.CheckBox3.Left = 5.032!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.687!
        Me.CheckBox3.Width = 0.1558333!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label421, Me.Label422, Me.Label424, Me.Line425, Me.Label426, Me.Label427, Me.Label429, Me.Label430, Me.Label431, Me.Label432, Me.Label433, Me.Label434, Me.Label435, Me.Label436, Me.Label437, Me.Line438, Me.Label439, Me.Label476, Me.Label423, Me.txtRequirementsForEnrollment, Me.Label482, Me.txtOtherFeePaymentInformation, Me.Label486, Me.Label487, Me.Label440, Me.Label441, Me.Label443, Me.Label444, Me.Label445, Me.Label447, Me.Line477, Me.txtNoticeOfInterviewInspection})
        Me.FamilyIDFooter.Height = 9.6875!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Label421
        '
        Me.Label421.Height = 0.2083333!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 0.08333334!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label421.Tag = ""
        Me.Label421.Text = "2.        Requirements for enrollment:"
        Me.Label421.Top = 0!
        Me.Label421.Width = 7.416667!
        '
        'Label422
        '
        Me.Label422.Height = 1.833333!
        Me.Label422.HyperLink = Nothing
        Me.Label422.Left = 0.5416667!
        Me.Label422.Name = "Label422"
        Me.Label422.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label422.Tag = ""
        Me.Label422.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "f." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label422.Top = 0.2083333!
        Me.Label422.Width = 0.1770833!
        '
        'Label424
        '
        Me.Label424.Height = 0.21875!
        Me.Label424.HyperLink = Nothing
        Me.Label424.Left = 0.08333334!
        Me.Label424.Name = "Label424"
        Me.Label424.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label424.Tag = ""
        Me.Label424.Text = "3.        Other fee payment information:"
        Me.Label424.Top = 2.208333!
        Me.Label424.Width = 7.416667!
        '
        'Line425
        '
        Me.Line425.Height = 0!
        Me.Line425.Left = 0.08333334!
        Me.Line425.LineWeight = 0!
        Me.Line425.Name = "Line425"
        Me.Line425.Tag = ""
        Me.Line425.Top = 1.791667!
        Me.Line425.Width = 0.3333333!
        Me.Line425.X1 = 0.08333334!
        Me.Line425.X2 = 0.4166667!
        Me.Line425.Y1 = 1.791667!
        Me.Line425.Y2 = 1.791667!
        '
        'Label426
        '
        Me.Label426.Height = 0.125!
        Me.Label426.HyperLink = Nothing
        Me.Label426.Left = 0.08333334!
        Me.Label426.Name = "Label426"
        Me.Label426.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label426.Tag = ""
        Me.Label426.Text = "Initial"
        Me.Label426.Top = 1.8125!
        Me.Label426.Width = 0.3333333!
        '
        'Label427
        '
        Me.Label427.Height = 2.083333!
        Me.Label427.HyperLink = Nothing
        Me.Label427.Left = 0.9166667!
        Me.Label427.Name = "Label427"
        Me.Label427.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label427.Tag = ""
        Me.Label427.Text = resources.GetString("Label427.Text")
        Me.Label427.Top = 2.427083!
        Me.Label427.Width = 6.582639!
        '
        'Label429
        '
        Me.Label429.Height = 0.1979167!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0.9166667!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = "All requests (vacation days, billing changes, termination, etc.)"
        Me.Label429.Top = 5.479167!
        Me.Label429.Width = 4.083333!
        '
        'Label430
        '
        Me.Label430.Height = 0.1979167!
        Me.Label430.HyperLink = Nothing
        Me.Label430.Left = 4.757!
        Me.Label430.Name = "Label430"
        Me.Label430.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label430.Tag = ""
        Me.Label430.Text = "must be in writing and"
        Me.Label430.Top = 5.479!
        Me.Label430.Width = 2.833333!
        '
        'Label431
        '
        Me.Label431.Height = 0.1875!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 0.9166667!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "received by the Central Office two weeks in advance of the change."
        Me.Label431.Top = 5.635417!
        Me.Label431.Width = 4.5!
        '
        'Label432
        '
        Me.Label432.Height = 0.1875!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 5.416667!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label432.Tag = ""
        Me.Label432.Text = "  A ""Notice of Change"
        Me.Label432.Top = 5.635417!
        Me.Label432.Width = 2.083333!
        '
        'Label433
        '
        Me.Label433.Height = 1.135417!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 0.9166667!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label433.Tag = ""
        Me.Label433.Text = resources.GetString("Label433.Text")
        Me.Label433.Top = 5.791667!
        Me.Label433.Width = 6.583334!
        '
        'Label434
        '
        Me.Label434.Height = 0.1875!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 0.9166667!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "I agree to pay a late pick up fee of $1.00 for each minute after closing time."
        Me.Label434.Top = 6.895833!
        Me.Label434.Width = 6.583333!
        '
        'Label435
        '
        Me.Label435.Height = 0.3645833!
        Me.Label435.HyperLink = Nothing
        Me.Label435.Left = 0.9166667!
        Me.Label435.Name = "Label435"
        Me.Label435.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label435.Tag = ""
        Me.Label435.Text = "The enrolling parent is responsible for all amounts due regardless of alternative "& _
        "payment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"arrangements."
        Me.Label435.Top = 7.0625!
        Me.Label435.Width = 6.583333!
        '
        'Label436
        '
        Me.Label436.Height = 2.03125!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0.5416667!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label436.Tag = ""
        Me.Label436.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label436.Top = 2.427083!
        Me.Label436.Width = 0.2083333!
        '
        'Label437
        '
        Me.Label437.Height = 0.4375!
        Me.Label437.HyperLink = Nothing
        Me.Label437.Left = 0.5416667!
        Me.Label437.Name = "Label437"
        Me.Label437.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label437.Tag = ""
        Me.Label437.Text = "i." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "j." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label437.Top = 6.4375!
        Me.Label437.Width = 0.2083333!
        '
        'Line438
        '
        Me.Line438.Height = 0!
        Me.Line438.Left = 0.08333334!
        Me.Line438.LineWeight = 0!
        Me.Line438.Name = "Line438"
        Me.Line438.Tag = ""
        Me.Line438.Top = 7.0625!
        Me.Line438.Width = 0.3333333!
        Me.Line438.X1 = 0.08333334!
        Me.Line438.X2 = 0.4166667!
        Me.Line438.Y1 = 7.0625!
        Me.Line438.Y2 = 7.0625!
        '
        'Label439
        '
        Me.Label439.Height = 0.125!
        Me.Label439.HyperLink = Nothing
        Me.Label439.Left = 0.08333334!
        Me.Label439.Name = "Label439"
        Me.Label439.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label439.Tag = ""
        Me.Label439.Text = "Initial"
        Me.Label439.Top = 7.083333!
        Me.Label439.Width = 0.3333333!
        '
        'Label476
        '
        Me.Label476.Height = 0.34375!
        Me.Label476.HyperLink = Nothing
        Me.Label476.Left = 0.5416667!
        Me.Label476.Name = "Label476"
        Me.Label476.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label476.Tag = ""
        Me.Label476.Text = "k." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label476.Top = 6.895139!
        Me.Label476.Width = 0.1666667!
        '
        'Label423
        '
        Me.Label423.Height = 1.510417!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0.875!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-"& _ 
    "set: 0"
        Me.Label423.Tag = ""
        Me.Label423.Text = resources.GetString("Label423.Text")
        Me.Label423.Top = 0.2083333!
        Me.Label423.Width = 5.666667!
        '
        'txtRequirementsForEnrollment
        '
        Me.txtRequirementsForEnrollment.DataField = "RequirementForEnrollment"
        Me.txtRequirementsForEnrollment.Height = 0.34375!
        Me.txtRequirementsForEnrollment.Left = 0.875!
        Me.txtRequirementsForEnrollment.Name = "txtRequirementsForEnrollment"
        Me.txtRequirementsForEnrollment.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtRequirementsForEnrollment.Tag = ""
        Me.txtRequirementsForEnrollment.Text = resources.GetString("txtRequirementsForEnrollment.Text")
        Me.txtRequirementsForEnrollment.Top = 1.65625!
        Me.txtRequirementsForEnrollment.Width = 5.665972!
        '
        'Label482
        '
        Me.Label482.Height = 0.1770833!
        Me.Label482.HyperLink = Nothing
        Me.Label482.Left = 0.9166667!
        Me.Label482.Name = "Label482"
        Me.Label482.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label482.Tag = ""
        Me.Label482.Text = "Fees are subject to change with a thirty (30) day notification."
        Me.Label482.Top = 5.3125!
        Me.Label482.Width = 6.583333!
        '
        'txtOtherFeePaymentInformation
        '
        Me.txtOtherFeePaymentInformation.DataField = "OtherFeePaymentInformation"
        Me.txtOtherFeePaymentInformation.Height = 0.8125!
        Me.txtOtherFeePaymentInformation.Left = 0.9166667!
        Me.txtOtherFeePaymentInformation.Name = "txtOtherFeePaymentInformation"
        Me.txtOtherFeePaymentInformation.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtOtherFeePaymentInformation.Tag = ""
        Me.txtOtherFeePaymentInformation.Text = resources.GetString("txtOtherFeePaymentInformation.Text")
        Me.txtOtherFeePaymentInformation.Top = 4.510417!
        Me.txtOtherFeePaymentInformation.Width = 6.582639!
        '
        'Label486
        '
        Me.Label486.Height = 0.4583333!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 0.5416667!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label486.Tag = ""
        Me.Label486.Text = "g." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label486.Top = 5.3125!
        Me.Label486.Width = 0.1666667!
        '
        'Label487
        '
        Me.Label487.Height = 0.2916667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 0.5416667!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label487.Tag = ""
        Me.Label487.Text = "f."
        Me.Label487.Top = 4.509722!
        Me.Label487.Width = 0.2083333!
        '
        'Label440
        '
        Me.Label440.Height = 0.1979167!
        Me.Label440.HyperLink = Nothing
        Me.Label440.Left = 0.08333334!
        Me.Label440.Name = "Label440"
        Me.Label440.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label440.Tag = ""
        Me.Label440.Text = "4.        Notice of Interview && Inspection:"
        Me.Label440.Top = 7.541667!
        Me.Label440.Width = 7.041667!
        '
        'Label441
        '
        Me.Label441.Height = 0.34375!
        Me.Label441.HyperLink = Nothing
        Me.Label441.Left = 0.542361!
        Me.Label441.Name = "Label441"
        Me.Label441.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label441.Tag = ""
        Me.Label441.Text = "The Department of Social Services, Community Care Licensing Division has the auth"& _
        "ority to"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"interview children or staff and to inspect and audit child and facility records"& _
        " without prior consent."
        Me.Label441.Top = 7.739583!
        Me.Label441.Width = 6.583333!
        '
        'Label443
        '
        Me.Label443.Height = 0.25!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.9694445!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "1."
        Me.Label443.Top = 8.083333!
        Me.Label443.Width = 0.1666667!
        '
        'Label444
        '
        Me.Label444.Height = 0.3645833!
        Me.Label444.HyperLink = Nothing
        Me.Label444.Left = 0.542361!
        Me.Label444.Name = "Label444"
        Me.Label444.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label444.Tag = ""
        Me.Label444.Text = "The Department has the authority to observe the physical condition of the child(re"& _
        "n), including"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"conditions that could indicate abuse, neglect, or inappropriate placement."
        Me.Label444.Top = 8.583333!
        Me.Label444.Width = 6.583333!
        '
        'Label445
        '
        Me.Label445.Height = 0.375!
        Me.Label445.HyperLink = Nothing
        Me.Label445.Left = 0.08333334!
        Me.Label445.Name = "Label445"
        Me.Label445.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label445.Tag = ""
        Me.Label445.Text = "(Note:  authority cited:  Section 1596.81, Health and Safety Code.  Reference:  Se"& _
        "ction 1596.72, 1596.73,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"1596.81, 1596.852 and 1596.853, Health and Safety Code)"
        Me.Label445.Top = 9.03125!
        Me.Label445.Width = 7.041667!
        '
        'Label447
        '
        Me.Label447.Height = 0.125!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 0.08333334!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label447.Tag = ""
        Me.Label447.Text = "Initial"
        Me.Label447.Top = 9.5625!
        Me.Label447.Width = 0.3333333!
        '
        'Line477
        '
        Me.Line477.Height = 0!
        Me.Line477.Left = 0.08402777!
        Me.Line477.LineWeight = 0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 9.541667!
        Me.Line477.Width = 0.3333333!
        Me.Line477.X1 = 0.08402777!
        Me.Line477.X2 = 0.4173611!
        Me.Line477.Y1 = 9.541667!
        Me.Line477.Y2 = 9.541667!
        '
        'txtNoticeOfInterviewInspection
        '
        Me.txtNoticeOfInterviewInspection.DataField = "NoticeOfInterviewInspection"
        Me.txtNoticeOfInterviewInspection.Height = 0.5!
        Me.txtNoticeOfInterviewInspection.Left = 1.250694!
        Me.txtNoticeOfInterviewInspection.Name = "txtNoticeOfInterviewInspection"
        Me.txtNoticeOfInterviewInspection.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; d"& _ 
    "do-char-set: 1"
        Me.txtNoticeOfInterviewInspection.Tag = ""
        Me.txtNoticeOfInterviewInspection.Text = "=[AgencyName] & "" shall make provisions for private interviews with any child(ren)"& _ 
    ", staff member; and for the examination of all records relating to the operation "& _ 
    "of the facility by the agency."""
        Me.txtNoticeOfInterviewInspection.Top = 8.083333!
        Me.txtNoticeOfInterviewInspection.Width = 5.875!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtChildName, Me.Label2, Me.TextBox2, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Label3, Me.TextBox3, Me.Line5, Me.TextBox4, Me.Label4, Me.TextBox5, Me.Label5, Me.Line6, Me.Line7, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.9479167!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.15625!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child's Name:"
        Me.Label1.Top = 0.09375!
        Me.Label1.Width = 0.9166667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.15625!
        Me.txtChildName.Left = 0.9166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex"& _ 
    "t-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([FirstName],[LastName])"
        Me.txtChildName.Top = 0.09375!
        Me.txtChildName.Width = 2.791667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1770833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.75!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Age:"
        Me.Label2.Top = 0.08333334!
        Me.Label2.Width = 0.3125!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ChildAge"
        Me.TextBox2.Height = 0.1555556!
        Me.TextBox2.Left = 4.041667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text"& _ 
    "-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ChildAge"
        Me.TextBox2.Top = 0.08333334!
        Me.TextBox2.Width = 0.7805555!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.9166667!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2604167!
        Me.Line1.Width = 2.802083!
        Me.Line1.X1 = 0.9166667!
        Me.Line1.X2 = 3.71875!
        Me.Line1.Y1 = 0.2604167!
        Me.Line1.Y2 = 0.2604167!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 4.041667!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.25!
        Me.Line2.Width = 0.7805552!
        Me.Line2.X1 = 4.041667!
        Me.Line2.X2 = 4.822222!
        Me.Line2.Y1 = 0.25!
        Me.Line2.Y2 = 0.25!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 8!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 8!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.02083333!
        Me.Line4.Width = 8!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 8!
        Me.Line4.Y1 = 0.02083333!
        Me.Line4.Y2 = 0.02083333!
        '
        'Label3
        '
        Me.Label3.Height = 0.15625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider Name:"
        Me.Label3.Top = 0.34375!
        Me.Label3.Width = 0.9166667!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderName"
        Me.TextBox3.Height = 0.15625!
        Me.TextBox3.Left = 0.9166667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text"& _ 
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ProviderName"
        Me.TextBox3.Top = 0.34375!
        Me.TextBox3.Width = 2.791667!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.9270833!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.5104167!
        Me.Line5.Width = 2.802084!
        Me.Line5.X1 = 0.9270833!
        Me.Line5.X2 = 3.729167!
        Me.Line5.Y1 = 0.5104167!
        Me.Line5.Y2 = 0.5104167!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "StartDate"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "StartDate"
        Me.TextBox4.Top = 0.3333333!
        Me.TextBox4.Width = 0.7805555!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.75!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Schedule Start Date:"
        Me.Label4.Top = 0.3333333!
        Me.Label4.Width = 1.25!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "StopDate"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 7.09375!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "StopDate"
        Me.TextBox5.Top = 0.3333333!
        Me.TextBox5.Width = 0.78125!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.885417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Schedule Stop Date:"
        Me.Label5.Top = 0.3333333!
        Me.Label5.Width = 1.207639!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 5!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.5104167!
        Me.Line6.Width = 0.7805562!
        Me.Line6.X1 = 5!
        Me.Line6.X2 = 5.780556!
        Me.Line6.Y1 = 0.5104167!
        Me.Line6.Y2 = 0.5104167!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 7.09375!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.5104167!
        Me.Line7.Width = 0.7805562!
        Me.Line7.X1 = 7.09375!
        Me.Line7.X2 = 7.874306!
        Me.Line7.Y1 = 0.5104167!
        Me.Line7.Y2 = 0.5104167!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1555556!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.1875!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = " $ Rate"
        Me.Label6.Top = 0.6458333!
        Me.Label6.Width = 1.333333!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.15625!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.854167!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = " PT"
        Me.Label7.Top = 0.8020833!
        Me.Label7.Width = 0.6666667!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.3111111!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.27!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Rate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Type"
        Me.Label8.Top = 0.6458333!
        Me.Label8.Width = 0.9174995!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.1875!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = " FT"
        Me.Label9.Top = 0.8020833!
        Me.Label9.Width = 0.6666667!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.3111111!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.615!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Stop"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time"
        Me.Label10.Top = 0.646!
        Me.Label10.Width = 0.6659721!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.3118055!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.948334!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "Start"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time"
        Me.Label11.Top = 0.646!
        Me.Label11.Width = 0.6659721!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1555556!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.739583!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label12.Tag = "DetachedLabel"
        Me.Label12.Text = "Days"
        Me.Label12.Top = 0.6458333!
        Me.Label12.Width = 1.197917!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.15625!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.739583!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "S"
        Me.Label13.Top = 0.8020833!
        Me.Label13.Width = 0.1979167!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.15625!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.9375!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label14.Tag = "DetachedLabel"
        Me.Label14.Text = "M"
        Me.Label14.Top = 0.8020833!
        Me.Label14.Width = 0.1666667!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.15625!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.104167!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label15.Tag = "DetachedLabel"
        Me.Label15.Text = "T"
        Me.Label15.Top = 0.8020833!
        Me.Label15.Width = 0.1666667!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.15625!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.270833!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label16.Tag = "DetachedLabel"
        Me.Label16.Text = "W"
        Me.Label16.Top = 0.8020833!
        Me.Label16.Width = 0.1666667!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.4375!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label17.Tag = "DetachedLabel"
        Me.Label17.Text = "T"
        Me.Label17.Top = 0.8020833!
        Me.Label17.Width = 0.1666667!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.604167!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label18.Tag = "DetachedLabel"
        Me.Label18.Text = "F"
        Me.Label18.Top = 0.8020833!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.15625!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.770833!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label19.Tag = "DetachedLabel"
        Me.Label19.Text = "S"
        Me.Label19.Top = 0.8020833!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3111111!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 6.520833!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label20.Tag = "DetachedLabel"
        Me.Label20.Text = "Program"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Type"
        Me.Label20.Top = 0.6458333!
        Me.Label20.Width = 1.114583!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3111111!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.6358335!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s"& _ 
    "et: 1"
        Me.Label21.Tag = "DetachedLabel"
        Me.Label21.Text = "Schedule"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Type"
        Me.Label21.Top = 0.646!
        Me.Label21.Width = 1.114583!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ghChildID
        '
        Me.ghChildID.DataField = "ChildID"
        Me.ghChildID.Height = 0!
        Me.ghChildID.Name = "ghChildID"
        '
        'gfChildID
        '
        Me.gfChildID.Height = 0!
        Me.gfChildID.Name = "gfChildID"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'PageAfterFooter
        '
        Me.PageAfterFooter.Height = 0!
        Me.PageAfterFooter.Name = "PageAfterFooter"
        Me.PageAfterFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'NonSubsidizedEnrollmentReport
        '
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.ghChildID)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.gfChildID)
        Me.Sections.Add(Me.PageAfterFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma"& _ 
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProgramType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNoDetail,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStopTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStartTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPTRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFTRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRateType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPaymentType,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtScheduleDetailID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRequirementForEnrollment,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label448,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label449,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label451,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label452,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label453,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label454,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label456,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label457,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label458,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label459,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label460,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label461,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label462,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label463,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label465,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label469,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label471,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStaffSignature,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSuspensionPolicies,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTransportingChildren,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUnlimitedAccess,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label365,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label368,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label372,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label374,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label376,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtCityStateZip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label380,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHomePhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label384,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtMessageNumber,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label388,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryParent,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label391,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimarySSN,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label394,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryEmployer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label397,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryWorkPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label400,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPrimaryEmployerAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label403,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryParent,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label406,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondarySSN,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label409,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryEmployer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label412,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryWorkPhone,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label415,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSecondaryEmployerAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAgencyName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CheckBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label421,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label422,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label424,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label426,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label427,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label429,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label430,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label431,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label432,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label433,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label434,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label435,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label436,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label437,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label439,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label476,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label423,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRequirementsForEnrollment,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label482,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtOtherFeePaymentInformation,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label486,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label487,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label440,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label441,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label443,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label444,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label445,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label447,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNoticeOfInterviewInspection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
