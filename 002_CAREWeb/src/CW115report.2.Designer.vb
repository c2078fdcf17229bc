Option Strict Off

Partial Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports.
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoCare11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNoCare0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxStaffingTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxFundingTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxSafetyNetTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxNoAidTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxCalLearnTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxWelfareTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStage1WaitToTxProgramNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresLicensedTotalNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box425 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box422 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box401 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box386 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box359 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box362 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box365 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box368 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box235 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box278 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box317 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box302 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box287 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box266 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtContactPerson = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHeaderDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFaxNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresExemptTotalWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boxPartB = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label185 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boxPartA = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boxOtherNoCareReasons = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtFamWelfareWork = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildWelfareWork = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildExemptWelfareWork = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box231 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box232 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box233 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box234 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildExemptCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildExemptNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildExemptSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildExemptTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildLicensedWelfareWork = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildLicensedCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresLicensedTotalWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxProgramWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label262 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresExemptTotalCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresLicensedTotalCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxProgramCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildLicensedNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresExemptTotalNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildLicensedSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresExemptTotalSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresLicensedTotalSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxProgramSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildLicensedTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresExemptTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresLicensedTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxProgramTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label286 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To2Welfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label328 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To2CalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label331 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To2NoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label334 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To2SafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To2Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To3Welfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To3CalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To3NoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To3SafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1To3Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxFundingWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box374 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxFundingCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box377 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxFundingNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box380 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxFundingSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box383 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1WaitToTxStaffingWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box389 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxStaffingCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box392 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxStaffingNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box395 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtStage1WaitToTxStaffingSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box398 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label400 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage2MovedToStage1Welfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage2MovedToStage1CalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage2MovedToStage1NoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage2MovedToStage1SafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label412 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage2MovedToStage1Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStage1CareNotAvailable0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label418 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box419 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label424 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFunding0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoFunding11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoProviderUnder2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box434 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNoProvider2To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoProvider11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label439 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoProviderUntraditional0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label442 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoProviderUntraditional11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label445 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoTransportation0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label448 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNoTransportation11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOther0To10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOther11To12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label457 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label459 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label460 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label461 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line468 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line469 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text473 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExpendituresTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExpendituresTotalSafetyNet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExpendituresTotalNoAid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExpendituresTotalCalLearn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExpendituresTotalWelfare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label477 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCountyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportFamilies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text475 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text478 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoCare11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoCare0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxStaffingTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxFundingTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxSafetyNetTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxNoAidTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxCalLearnTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxWelfareTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxProgramNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresLicensedTotalNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeaderDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresExemptTotalWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamWelfareWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildWelfareWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildExemptWelfareWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildExemptCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildExemptNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildExemptSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildExemptTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLicensedWelfareWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLicensedCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresLicensedTotalWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxProgramWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresExemptTotalCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresLicensedTotalCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxProgramCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLicensedNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresExemptTotalNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLicensedSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresExemptTotalSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresLicensedTotalSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxProgramSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLicensedTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresExemptTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresLicensedTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxProgramTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To2Welfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To2CalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To2NoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To2SafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To2Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To3Welfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To3CalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To3NoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To3SafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1To3Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxFundingWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxFundingCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxFundingNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxFundingSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxStaffingWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxStaffingCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxStaffingNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1WaitToTxStaffingSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage2MovedToStage1Welfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage2MovedToStage1CalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage2MovedToStage1NoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage2MovedToStage1SafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage2MovedToStage1Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStage1CareNotAvailable0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFunding0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoFunding11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoProviderUnder2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoProvider2To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoProvider11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoProviderUntraditional0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoProviderUntraditional11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoTransportation0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoTransportation11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther0To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther11To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresTotalSafetyNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresTotalNoAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresTotalCalLearn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpendituresTotalWelfare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportFamilies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFaxNumber, Me.Text473, Me.txtPhoneNumber, Me.txtContactPerson, Me.txtTitle, Me.Text471, Me.txtHeaderDate, Me.Label92, Me.Label467, Me.Label474, Me.Label90, Me.Label472, Me.Label465, Me.Label86, Me.Label190, Me.txtNoCare11To12, Me.txtNoCare0To10, Me.txtStage1WaitToTxStaffingTotal, Me.txtStage1WaitToTxFundingTotal, Me.txtStage1WaitToTxTotal, Me.txtStage1WaitToTxSafetyNetTotal, Me.txtStage1WaitToTxNoAidTotal, Me.Label179, Me.txtStage1WaitToTxCalLearnTotal, Me.txtStage1WaitToTxWelfareTotal, Me.txtStage1WaitToTxProgramNoAid, Me.Label176, Me.txtExpendituresLicensedTotalNoAid, Me.Box425, Me.Box422, Me.Box401, Me.Box386, Me.Box359, Me.Box362, Me.Box365, Me.Box368, Me.Box371, Me.Box235, Me.Label172, Me.Box278, Me.Box317, Me.Box302, Me.Box287, Me.Box266, Me.Label189, Me.Label191, Me.Label192, Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.Label198, Me.Label168, Me.Label169, Me.Label170, Me.Label171, Me.Label174, Me.Label175, Me.Label177, Me.Label178, Me.Label180, Me.Label181, Me.Label182, Me.txtExpendituresExemptTotalWelfare, Me.Label162, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label183, Me.boxPartB, Me.Label185, Me.Label186, Me.Label187, Me.boxPartA, Me.Label199, Me.boxOtherNoCareReasons, Me.txtFamWelfareWork, Me.Label204, Me.txtFamCalLearn, Me.Label206, Me.txtFamNoAid, Me.Label208, Me.txtFamSafetyNet, Me.Label210, Me.txtFamTotal, Me.Label212, Me.txtChildWelfareWork, Me.Label214, Me.txtChildCalLearn, Me.Label216, Me.txtChildNoAid, Me.Label218, Me.txtChildSafetyNet, Me.Label220, Me.txtChildTotal, Me.Label222, Me.txtChildExemptWelfareWork, Me.Label224, Me.Box231, Me.Box232, Me.Box233, Me.Box234, Me.txtChildExemptCalLearn, Me.Label238, Me.txtChildExemptNoAid, Me.Label241, Me.txtChildExemptSafetyNet, Me.Label244, Me.txtChildExemptTotal, Me.Label247, Me.txtChildLicensedWelfareWork, Me.Label250, Me.txtChildLicensedCalLearn, Me.Label253, Me.Label256, Me.txtExpendituresLicensedTotalWelfare, Me.Label259, Me.txtStage1WaitToTxProgramWelfare, Me.Label262, Me.Label265, Me.txtExpendituresExemptTotalCalLearn, Me.Label268, Me.txtExpendituresLicensedTotalCalLearn, Me.Label271, Me.txtStage1WaitToTxProgramCalLearn, Me.Label274, Me.Label277, Me.txtChildLicensedNoAid, Me.Label280, Me.txtExpendituresExemptTotalNoAid, Me.Label289, Me.Label292, Me.Label295, Me.txtChildLicensedSafetyNet, Me.Label298, Me.Label301, Me.txtExpendituresExemptTotalSafetyNet, Me.Label304, Me.txtExpendituresLicensedTotalSafetyNet, Me.Label307, Me.txtStage1WaitToTxProgramSafetyNet, Me.Label310, Me.txtChildLicensedTotal, Me.Label313, Me.Label316, Me.txtExpendituresExemptTotal, Me.Label319, Me.txtExpendituresLicensedTotal, Me.Label322, Me.txtStage1WaitToTxProgramTotal, Me.Label325, Me.Label286, Me.txtStage1To2Welfare, Me.Label328, Me.txtStage1To2CalLearn, Me.Label331, Me.txtStage1To2NoAid, Me.Label334, Me.txtStage1To2SafetyNet, Me.Label337, Me.txtStage1To2Total, Me.Label340, Me.txtStage1To3Welfare, Me.Label343, Me.txtStage1To3CalLearn, Me.Label346, Me.txtStage1To3NoAid, Me.Label349, Me.txtStage1To3SafetyNet, Me.Label352, Me.txtStage1To3Total, Me.Label355, Me.Label358, Me.Label361, Me.Label364, Me.Label367, Me.Label370, Me.txtStage1WaitToTxFundingWelfare, Me.Label373, Me.Box374, Me.txtStage1WaitToTxFundingCalLearn, Me.Label376, Me.Box377, Me.txtStage1WaitToTxFundingNoAid, Me.Label379, Me.Box380, Me.txtStage1WaitToTxFundingSafetyNet, Me.Label382, Me.Box383, Me.Label385, Me.txtStage1WaitToTxStaffingWelfare, Me.Label388, Me.Box389, Me.txtStage1WaitToTxStaffingCalLearn, Me.Label391, Me.Box392, Me.txtStage1WaitToTxStaffingNoAid, Me.Label394, Me.Box395, Me.txtStage1WaitToTxStaffingSafetyNet, Me.Label397, Me.Box398, Me.Label400, Me.txtStage2MovedToStage1Welfare, Me.Label403, Me.txtStage2MovedToStage1CalLearn, Me.Label406, Me.txtStage2MovedToStage1NoAid, Me.Label409, Me.txtStage2MovedToStage1SafetyNet, Me.Label412, Me.txtStage2MovedToStage1Total, Me.Label415, Me.txtStage1CareNotAvailable0To10, Me.Label418, Me.Box419, Me.Label421, Me.Label424, Me.txtNoFunding0To10, Me.Label427, Me.txtNoFunding11To12, Me.Label430, Me.txtNoProviderUnder2, Me.Label433, Me.Box434, Me.txtNoProvider2To10, Me.Label436, Me.txtNoProvider11To12, Me.Label439, Me.txtNoProviderUntraditional0To10, Me.Label442, Me.txtNoProviderUntraditional11To12, Me.Label445, Me.txtNoTransportation0To10, Me.Label448, Me.txtNoTransportation11To12, Me.Label451, Me.txtOther0To10, Me.Label454, Me.txtOther11To12, Me.Label457, Me.Label60, Me.Label459, Me.Label460, Me.Label461, Me.Label85, Me.Line468, Me.Line469, Me.Label94, Me.txtExpendituresTotal, Me.txtExpendituresTotalSafetyNet, Me.txtExpendituresTotalNoAid, Me.txtExpendituresTotalCalLearn, Me.txtExpendituresTotalWelfare, Me.txtPageNumber})
        Me.Detail1.Height = 7.958333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label190
        '
        Me.Label190.Height = 0.2916667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.0!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label190.Tag = ""
        Me.Label190.Text = resources.GetString("Label190.Text")
        Me.Label190.Top = 4.166667!
        Me.Label190.Width = 7.958333!
        '
        'txtNoCare11To12
        '
        Me.txtNoCare11To12.DataField = "=[NoFunding11To12]+[NoProvider11To12]+[NoProviderUntraditional11To12]+[NoTranspor" &
    "tation11To12]+[Other11To12]"
        Me.txtNoCare11To12.Height = 0.1666667!
        Me.txtNoCare11To12.Left = 7.083333!
        Me.txtNoCare11To12.Name = "txtNoCare11To12"
        Me.txtNoCare11To12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtNoCare11To12.Tag = ""
        Me.txtNoCare11To12.Text = "=[NoFunding11To12]+[NoProvider11To12]+[NoProviderUntraditional11To12]+[NoTranspor" &
    "tation11To12]+[Other11To12]"
        Me.txtNoCare11To12.Top = 4.291667!
        Me.txtNoCare11To12.Width = 0.875!
        '
        'txtNoCare0To10
        '
        Me.txtNoCare0To10.DataField = "=[NoFunding0To10]+[NoProviderUnder2]+[NoProvider2To10]+[NoProviderUntraditional0T" &
    "o10]+[NoTransportation0To10]+[Other0To10]"
        Me.txtNoCare0To10.Height = 0.1666667!
        Me.txtNoCare0To10.Left = 6.166667!
        Me.txtNoCare0To10.Name = "txtNoCare0To10"
        Me.txtNoCare0To10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtNoCare0To10.Tag = ""
        Me.txtNoCare0To10.Text = "=[NoFunding0To10]+[NoProviderUnder2]+[NoProvider2To10]+[NoProviderUntraditional0T" &
    "o10]+[NoTransportation0To10]+[Other0To10]"
        Me.txtNoCare0To10.Top = 4.291667!
        Me.txtNoCare0To10.Width = 0.9166667!
        '
        'txtStage1WaitToTxStaffingTotal
        '
        Me.txtStage1WaitToTxStaffingTotal.DataField = "=[Stage1WaitToTxStaffingWelfare]+[Stage1WaitToTxStaffingCalLearn]+[Stage1WaitToTx" &
    "StaffingNoAid]+[Stage1WaitToTxStaffingSafetyNet]"
        Me.txtStage1WaitToTxStaffingTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxStaffingTotal.Left = 7.083333!
        Me.txtStage1WaitToTxStaffingTotal.Name = "txtStage1WaitToTxStaffingTotal"
        Me.txtStage1WaitToTxStaffingTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxStaffingTotal.Tag = ""
        Me.txtStage1WaitToTxStaffingTotal.Text = "=[Stage1WaitToTxStaffingWelfare]+[Stage1WaitToTxStaffingCalLearn]+[Stage1WaitToTx" &
    "StaffingNoAid]+[Stage1WaitToTxStaffingSafetyNet]"
        Me.txtStage1WaitToTxStaffingTotal.Top = 3.083333!
        Me.txtStage1WaitToTxStaffingTotal.Width = 0.875!
        '
        'txtStage1WaitToTxFundingTotal
        '
        Me.txtStage1WaitToTxFundingTotal.DataField = "=[Stage1WaitToTxFundingWelfare]+[Stage1WaitToTxFundingCalLearn]+[Stage1WaitToTxFun" &
    "dingNoAid]+[Stage1WaitToTxFundingSafetyNet]"
        Me.txtStage1WaitToTxFundingTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxFundingTotal.Left = 7.083333!
        Me.txtStage1WaitToTxFundingTotal.Name = "txtStage1WaitToTxFundingTotal"
        Me.txtStage1WaitToTxFundingTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxFundingTotal.Tag = ""
        Me.txtStage1WaitToTxFundingTotal.Text = "=[Stage1WaitToTxFundingWelfare]+[Stage1WaitToTxFundingCalLearn]+[Stage1WaitToTxFun" &
    "dingNoAid]+[Stage1WaitToTxFundingSafetyNet]"
        Me.txtStage1WaitToTxFundingTotal.Top = 2.791667!
        Me.txtStage1WaitToTxFundingTotal.Width = 0.875!
        '
        'txtStage1WaitToTxTotal
        '
        Me.txtStage1WaitToTxTotal.DataField = resources.GetString("txtStage1WaitToTxTotal.DataField")
        Me.txtStage1WaitToTxTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxTotal.Left = 7.083333!
        Me.txtStage1WaitToTxTotal.Name = "txtStage1WaitToTxTotal"
        Me.txtStage1WaitToTxTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxTotal.Tag = ""
        Me.txtStage1WaitToTxTotal.Text = resources.GetString("txtStage1WaitToTxTotal.Text")
        Me.txtStage1WaitToTxTotal.Top = 2.5!
        Me.txtStage1WaitToTxTotal.Width = 0.875!
        '
        'txtStage1WaitToTxSafetyNetTotal
        '
        Me.txtStage1WaitToTxSafetyNetTotal.DataField = "=[Stage1WaitToTxFundingSafetyNet]+[Stage1WaitToTxStaffingSafetyNet]"
        Me.txtStage1WaitToTxSafetyNetTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxSafetyNetTotal.Left = 6.166667!
        Me.txtStage1WaitToTxSafetyNetTotal.Name = "txtStage1WaitToTxSafetyNetTotal"
        Me.txtStage1WaitToTxSafetyNetTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxSafetyNetTotal.Tag = ""
        Me.txtStage1WaitToTxSafetyNetTotal.Text = "=[Stage1WaitToTxFundingSafetyNet]+[Stage1WaitToTxStaffingSafetyNet]"
        Me.txtStage1WaitToTxSafetyNetTotal.Top = 2.5!
        Me.txtStage1WaitToTxSafetyNetTotal.Width = 0.9166667!
        '
        'txtStage1WaitToTxNoAidTotal
        '
        Me.txtStage1WaitToTxNoAidTotal.DataField = "=[Stage1WaitToTxFundingNoAid]+[Stage1WaitToTxStaffingNoAid]"
        Me.txtStage1WaitToTxNoAidTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxNoAidTotal.Left = 5.25!
        Me.txtStage1WaitToTxNoAidTotal.Name = "txtStage1WaitToTxNoAidTotal"
        Me.txtStage1WaitToTxNoAidTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxNoAidTotal.Tag = ""
        Me.txtStage1WaitToTxNoAidTotal.Text = "=[Stage1WaitToTxFundingNoAid]+[Stage1WaitToTxStaffingNoAid]"
        Me.txtStage1WaitToTxNoAidTotal.Top = 2.5!
        Me.txtStage1WaitToTxNoAidTotal.Width = 0.9166667!
        '
        'Label179
        '
        Me.Label179.Height = 0.2916667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.0!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label179.Tag = ""
        Me.Label179.Text = resources.GetString("Label179.Text")
        Me.Label179.Top = 2.375!
        Me.Label179.Width = 7.958333!
        '
        'txtStage1WaitToTxCalLearnTotal
        '
        Me.txtStage1WaitToTxCalLearnTotal.DataField = "=[Stage1WaitToTxFundingCalLearn]+[Stage1WaitToTxStaffingCalLearn]"
        Me.txtStage1WaitToTxCalLearnTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxCalLearnTotal.Left = 4.333333!
        Me.txtStage1WaitToTxCalLearnTotal.Name = "txtStage1WaitToTxCalLearnTotal"
        Me.txtStage1WaitToTxCalLearnTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.txtStage1WaitToTxCalLearnTotal.Tag = ""
        Me.txtStage1WaitToTxCalLearnTotal.Text = "=[Stage1WaitToTxFundingCalLearn]+[Stage1WaitToTxStaffingCalLearn]"
        Me.txtStage1WaitToTxCalLearnTotal.Top = 2.5!
        Me.txtStage1WaitToTxCalLearnTotal.Width = 0.9166667!
        '
        'txtStage1WaitToTxWelfareTotal
        '
        Me.txtStage1WaitToTxWelfareTotal.DataField = "=[Stage1WaitToTxFundingWelfare]+[Stage1WaitToTxStaffingWelfare]"
        Me.txtStage1WaitToTxWelfareTotal.Height = 0.1666667!
        Me.txtStage1WaitToTxWelfareTotal.Left = 3.416667!
        Me.txtStage1WaitToTxWelfareTotal.Name = "txtStage1WaitToTxWelfareTotal"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
