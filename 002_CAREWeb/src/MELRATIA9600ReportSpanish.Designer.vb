Partial Public Class MELRATIA9600ReportSpanish
  Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRATIA9600ReportSpanish))
    Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtSecondaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtSecondaryOtherPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtSecondaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPrimaryOtherPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFIPSCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text182 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtInitialServiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line183 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line235 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line264 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.chkInitial = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.chkRecertification = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label276 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line278 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.PrimaryParentEmploymentSchoolHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.subEmploymentSchool1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.lblFTCheckMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblPTCheckMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblPartTimeMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblSpecificsFTMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFTFeeDaily = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFTFeeHourly = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPTFeeDaily = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPTFeeHourly = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtRateTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblFTFeeMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblTypeOfFeeMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFTFeeMonthly = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblPTFeeMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblSpecificsPTMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblFlatRateMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblFullTimeMonthly = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPTFeeMonthly = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.chckFTFee = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.chckPTFee = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.txtFamilyFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFTFamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPTFamilyFeeProjection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.SecondaryParentEmploymentSchoolHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.subEmploymentSchool2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label255 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Box268 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.Picture2 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Box271 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.lblSigClauseSpanish1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblSigClauseSpanish2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line238 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Picture3 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.txtActiveGuard_Yes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFamilyIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.subIncomeSource = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Line169 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line170 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.txtActiveArmy_No = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtActiveArmy_Yes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtActiveGuard_No = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.subChild = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.subEligibility = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.subNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
    Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtCashAidTermDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtStage1Date = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtStage3Date = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtStage2Date = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.txtActivity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtDiversion = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label155 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label156 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFirstEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtTermDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAgencyPhoneExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
    Me.SignImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
    Me.txtSignatureDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSecondaryOtherPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSecondaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPrimaryOtherPhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFIPSCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text182, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtInitialServiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkInitial, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkRecertification, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFTCheckMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPTCheckMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPartTimeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSpecificsFTMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFTFeeDaily, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFTFeeHourly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPTFeeDaily, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPTFeeHourly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRateTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFTFeeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTypeOfFeeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFTFeeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPTFeeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSpecificsPTMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFlatRateMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFullTimeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPTFeeMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chckFTFee, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chckPTFee, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFTFamilyFeeProjection, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPTFamilyFeeProjection, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSigClauseSpanish1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSigClauseSpanish2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtActiveGuard_Yes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyIncome, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtActiveArmy_No, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtActiveArmy_Yes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtActiveGuard_No, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCashAidTermDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtStage1Date, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtStage3Date, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtStage2Date, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtActivity, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDiversion, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFirstEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTermDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SignImage, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSignatureDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail1
    '
    Me.Detail1.BackColor = System.Drawing.Color.White
    Me.Detail1.CanGrow = False
    Me.Detail1.Height = 0.0!
    Me.Detail1.KeepTogether = True
    Me.Detail1.Name = "Detail1"
    '
    'GroupHeader1
    '
    Me.GroupHeader1.BackColor = System.Drawing.Color.White
    Me.GroupHeader1.CanGrow = False
    Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCity, Me.txtAddress, Me.Label6, Me.Label55, Me.Label25, Me.Label257, Me.Label259, Me.Label72, Me.Label65, Me.Label61, Me.txtSecondaryParent, Me.txtPrimaryParent, Me.txtSecondaryOtherPhone, Me.txtSecondaryHomePhone, Me.txtPrimaryOtherPhone, Me.txtPrimaryHomePhone, Me.txtZipCode, Me.Label88, Me.txtFIPSCode, Me.txtState, Me.Label85, Me.Label52, Me.Label181, Me.Text182, Me.Label26, Me.Label28, Me.Label30, Me.Label32, Me.txtAgencyName, Me.txtCaseNumber, Me.txtInitialServiceDate, Me.Line183, Me.Line235, Me.Label236, Me.Label91, Me.txtFamilyID, Me.Label250, Me.Line27, Me.Line29, Me.Line36, Me.Line264, Me.Line265, Me.Label266, Me.chkInitial, Me.chkRecertification, Me.Line1, Me.Line2, Me.Line3, Me.CheckBox6, Me.Label27, Me.Label77, Me.Label81, Me.Label83, Me.Label78})
    Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
    Me.GroupHeader1.Height = 2.354167!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'txtCity
    '
    Me.txtCity.DataField = "City"
    Me.txtCity.Height = 0.1666667!
    Me.txtCity.Left = 3.041667!
    Me.txtCity.Name = "txtCity"
    Me.txtCity.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
    Me.txtCity.Tag = "Source=FamilyCity"
    Me.txtCity.Text = "City"
    Me.txtCity.Top = 2.176834!
    Me.txtCity.Width = 2.25!
    '
    'txtAddress
    '
    Me.txtAddress.DataField = "Address"
    Me.txtAddress.Height = 0.1666667!
    Me.txtAddress.Left = 0.125!
    Me.txtAddress.Name = "txtAddress"
    Me.txtAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
    Me.txtAddress.Tag = "Source=FamilyAddress"
    Me.txtAddress.Text = "Address"
    Me.txtAddress.Top = 2.176834!
    Me.txtAddress.Width = 2.833333!
    '
    'Label6
    '
    Me.Label6.Height = 0.38!
    Me.Label6.HyperLink = Nothing
    Me.Label6.Left = 0.0!
    Me.Label6.Name = "Label6"
    Me.Label6.Style = "color: Black; font-size: 6.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.Label6.Tag = ""
    Me.Label6.Text = resources.GetString("Label6.Text")
    Me.Label6.Top = 0.7708333!
    Me.Label6.Width = 7.958333!
    '
    'Label55
    '
    Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label55.Height = 0.3958333!
    Me.Label55.HyperLink = Nothing
    Me.Label55.Left = 0.0!
    Me.Label55.Name = "Label55"
    Me.Label55.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
    Me.Label55.Tag = ""
    Me.Label55.Text = "Nombre del padre/madre/cuidador(a) (nombre completo incluyendo la inicial del seg" &
    "undo nombre)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.Label55.Top = 1.364334!
    Me.Label55.Width = 5.0!
    '
    'Label25
    '
    Me.Label25.Height = 0.15625!
    Me.Label25.HyperLink = Nothing
    Me.Label25.Left = 0.0!
    Me.Label25.Name = "Label25"
    Me.Label25.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
    Me.Label25.Tag = ""
    Me.Label25.Text = "Nota:"
    Me.Label25.Top = 0.771!
    Me.Label25.Width = 0.427!
    '
    'Label257
    '
    Me.Label257.Height = 0.15625!
    Me.Label257.HyperLink = Nothing
    Me.Label257.Left = 5.791667!
    Me.Label257.Name = "Label257"
    Me.Label257.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label257.Tag = ""
    Me.Label257.Text = "Initial"
    Me.Label257.Top = 0.5416667!
    Me.Label257.Width = 0.3333333!
    '
    'Label259
    '
    Me.Label259.Height = 0.15625!
    Me.Label259.HyperLink = Nothing
    Me.Label259.Left = 6.4375!
    Me.Label259.Name = "Label259"
    Me.Label259.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
    Me.Label259.Tag = ""
    Me.Label259.Text = "Recertification"
    Me.Label259.Top = 0.5416667!
    Me.Label259.Width = 0.75!
    '
    'Label72
    '
    Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label72.Height = 0.2916667!
    Me.Label72.HyperLink = Nothing
    Me.Label72.Left = 3.0!
    Me.Label72.Name = "Label72"
    Me.Label72.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
    Me.Label72.Tag = ""
    Me.Label72.Text = "Ciudad"
    Me.Label72.Top = 2.051834!
    Me.Label72.Width = 2.291667!
    '
    'Label65
    '
    Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label65.Height = 0.2916667!
    Me.Label65.HyperLink = Nothing
    Me.Label65.Left = 0.0!
    Me.Label65.Name = "Label65"
    Me.Label65.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
    Me.Label65.Tag = ""
    Me.Label65.Text = "Dirección"
    Me.Label65.Top = 2.051834!
    Me.Label65.Width = 3.0!
    '
    'Label61
    '
    Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label61.Height = 0.2916667!
    Me.Label61.HyperLink = Nothing
    Me.Label61.Left = 0.0!
    Me.Label61.Name = "Label61"
    Me.Label61.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
    Me.Label61.Tag = ""
    Me.Label61.Text = "Nombre del padre/madre/cuidador(a) (nombre completo, incluyendo la inicial del se" &
    "gundo nombre)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B"
    Me.Label61.Top = 1.760167!
    Me.Label61.Width = 5.0!
    '
    'txtSecondaryParent
    '
    Me.txtSecondaryParent.DataField = "SecondaryParent"
    Me.txtSecondaryParent.Height = 0.15625!
    Me.txtSecondaryParent.Left = 0.125!
    Me.txtSecondaryParent.Name = "txtSecondaryParent"
    Me.txtSecondaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
    Me.txtSecondaryParent.Tag = "Source=SecondaryParentName"
    Me.txtSecondaryParent.Text = "SecondaryParent"
    Me.txtSecondaryParent.Top = 1.885167!
    Me.txtSecondaryParent.Width = 4.552083!
    '
    'txtPrimaryParent
    '
    Me.txtPrimaryParent.DataField = "PrimaryParent"
    Me.txtPrimaryParent.Height = 0.15625!
    Me.txtPrimaryParent.Left = 0.125!
    Me.txtPrimaryParent.Name = "txtPrimaryParent"
    Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
    Me.txtPrimaryParent.Tag = "Source=PrimaryParentName"
    Me.txtPrimaryParent.Text = "PrimaryParent"
    Me.txtPrimaryParent.Top = 1.5935!
    Me.txtPrimaryParent.Width = 4.552!
    '
    'txtSecondaryOtherPhone
    '
    Me.txtSecondaryOtherPhone.DataField = "SecondaryOtherPhone"
    Me.txtSecondaryOtherPhone.Height = 0.1666667!
    Me.txtSecondaryOtherPhone.Left = 6.584!
    Me.txtSecondaryOtherPhone.Name = "txtSecondaryOtherPhone"
    Me.txtSecondaryOtherPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.txtSecondaryOtherPhone.Tag = "Source=SecondaryNumber;Format=PhoneNumber"
    Me.txtSecondaryOtherPhone.Text = "SecondaryOtherPhone"
    Me.txtSecondaryOtherPhone.Top = 1.885!
    Me.txtSecondaryOtherPhone.Width = 1.389!
    '
    'txtSecondaryHomePhone
    '
    Me.txtSecondaryHomePhone.DataField = "SecondaryHomePhone"
    Me.txtSecondaryHomePhone.Height = 0.1666667!
    Me.txtSecondaryHomePhone.Left = 5.0!
    Me.txtSecondaryHomePhone.Name = "txtSecondaryHomePhone"
    Me.txtSecondaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtSecondaryHomePhone.Tag = "Source=SecondaryHomePhone;Format=PhoneNumber"
    Me.txtSecondaryHomePhone.Text = "SecondaryHomePhone"
    Me.txtSecondaryHomePhone.Top = 1.885167!
    Me.txtSecondaryHomePhone.Width = 1.541667!
    '
    'txtPrimaryOtherPhone
    '
    Me.txtPrimaryOtherPhone.DataField = "PrimaryOtherPhone"
    Me.txtPrimaryOtherPhone.Height = 0.1666667!
    Me.txtPrimaryOtherPhone.Left = 6.625!
    Me.txtPrimaryOtherPhone.Name = "txtPrimaryOtherPhone"
    Me.txtPrimaryOtherPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
    Me.txtPrimaryOtherPhone.Tag = "Source=PrimaryNumber;Format=PhoneNumber"
    Me.txtPrimaryOtherPhone.Text = "PrimaryOtherPhone"
    Me.txtPrimaryOtherPhone.Top = 1.5935!
    Me.txtPrimaryOtherPhone.Width = 1.333!
    '
    'txtPrimaryHomePhone
    '
    Me.txtPrimaryHomePhone.DataField = "PrimaryHomePhone"
    Me.txtPrimaryHomePhone.Height = 0.1666667!
    Me.txtPrimaryHomePhone.Left = 5.0!
    Me.txtPrimaryHomePhone.Name = "txtPrimaryHomePhone"
    Me.txtPrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
    Me.txtPrimaryHomePhone.Tag = "Source=PrimaryHomePhone;Format=PhoneNumber"
    Me.txtPrimaryHomePhone.Text = "PrimaryHomePhone"
    Me.txtPrimaryHomePhone.Top = 1.5935!
    Me.txtPrimaryHomePhone.Width = 1.5!
    '
    'txtZipCode
    '
    Me.txtZipCode.DataField = "ZipCode"
    Me.txtZipCode.Height = 0.1666667!
    Me.txtZipCode.Left = 5.75!
    Me.txtZipCode.Name = "txtZipCode"
    Me.txtZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
    Me.txtZipCode.Tag = "Source=FamilyZipCode;Format=ZipCode"
    Me.txtZipCode.Text = "ZipCode"
    Me.txtZipCode.Top = 2.176834!
    Me.txtZipCode.Width = 0.7916667!
    '
    'Label88
    '
    Me.Label88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label88.Height = 0.2916667!
    Me.Label88.HyperLink = Nothing
    Me.Label88.Left = 5.708333!
    Me.Label88.Name = "Label88"
    Me.Label88.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
    Me.Label88.Tag = ""
    Me.Label88.Text = "Código Postal"
    Me.Label88.Top = 2.051834!
    InitializeComponentPart2()
    InitializeComponentPart3()
    InitializeComponentPart4()
    InitializeComponentPart5()
    InitializeComponentPart6()
  End Sub


End Class
