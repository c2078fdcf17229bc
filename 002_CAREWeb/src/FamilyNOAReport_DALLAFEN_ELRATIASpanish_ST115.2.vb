Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateTypeOld2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateNew2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeNew2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateOld2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label286 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl30Days2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label273 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateOld1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeOld1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentMethodOld = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentMethodNew = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateNew1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeNew1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label315 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOtherDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderNameNew = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line329 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line330 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line331 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line332 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line333 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line334 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line335 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line336 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line337 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line338 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LicenseExempt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityState1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderZip1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line350 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line351 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line352 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line353 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line354 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label355 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label357 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line365 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line366 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line367 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityState2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderZip2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line245 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line247 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line249 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line253 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line257 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label261 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label262 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text274 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text275 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text276 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text277 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text278 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text279 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text280 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line270 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text281 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text283 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Comments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label453 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line459 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line460 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line461 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line462 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox37 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line92 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line94 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line95 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line96 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line98 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line106 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line107 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line112 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line113 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line114 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line115 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line116 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line117 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line118 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line119 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line133 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line134 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line135 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line136 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line142 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHearingAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHearingCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLocalLegalAidCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeOld2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateNew2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeNew2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateOld2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl30Days2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateOld1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeOld1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentMethodOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentMethodNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateNew1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeNew1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderNameNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenseExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityState1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityState2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text273, Me.Label34, Me.txtRateTypeOld2, Me.txtRateNew2, Me.txtRateTypeNew2, Me.txtRateOld2, Me.txtStartDate, Me.txtEndDate, Me.Label292, Me.Label43, Me.Label51, Me.Line53, Me.Label286, Me.Label288, Me.Label290, Me.lbl30Days2, Me.Label287, Me.Label271, Me.Label273, Me.Label291, Me.Label293, Me.Label294, Me.Label296, Me.Label298, Me.Label300, Me.Label302, Me.Label304, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label310, Me.txtRateOld1, Me.txtRateTypeOld1, Me.txtPaymentMethodOld, Me.txtPaymentMethodNew, Me.Label312, Me.txtRateNew1, Me.txtRateTypeNew1, Me.Label315, Me.txtOtherDescription, Me.Label316, Me.Label317, Me.txtProviderName, Me.Label318, Me.txtStopDate, Me.Label319, Me.txtProviderNameNew, Me.Line329, Me.Line330, Me.Line331, Me.Line332, Me.Line333, Me.Line334, Me.Line335, Me.Line336, Me.Line337, Me.Line338, Me.Label54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Label339, Me.Label340, Me.Label341, Me.Label342, Me.Label64, Me.Label65, Me.Label343, Me.Label344, Me.Label70, Me.Label71, Me.Line72, Me.Line73, Me.Line74, Me.Label345, Me.Line76, Me.Label346, Me.Label80, Me.LicenseExempt, Me.txtChildName1, Me.txtRate1, Me.txtRateUnits1, Me.txtRateTotal1, Me.txtProviderName1, Me.txtProviderAddress1, Me.txtProviderCityState1, Me.txtProviderZip1, Me.txtRateType1, Me.txtProviderTypeCode1, Me.Label14, Me.Label16, Me.Label348, Me.Label23, Me.Label349, Me.Line350, Me.Line351, Me.Line352, Me.Line353, Me.Line354, Me.Label355, Me.Label356, Me.Label357, Me.Label358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Line365, Me.Line366, Me.Line367, Me.Label368, Me.Line369, Me.Label371, Me.Label373, Me.Label375, Me.txtChildName2, Me.txtRate2, Me.txtRateUnits2, Me.txtRateTotal2, Me.txtProviderName2, Me.txtProviderAddress2, Me.txtProviderCityState2, Me.txtProviderZip2, Me.txtRateType2, Me.txtProviderTypeCode2, Me.Label387, Me.Label389, Me.Label391, Me.Label393, Me.Label244, Me.Line245, Me.Label246, Me.Line247, Me.Label248, Me.Line249, Me.Label250, Me.Line251, Me.Label252, Me.Line253, Me.Label254, Me.Label256, Me.Line257, Me.Label258, Me.Line259, Me.Label261, Me.Label262, Me.Text274, Me.Text275, Me.Text276, Me.Text277, Me.Text278, Me.Text279, Me.Text280, Me.Label0, Me.Label1, Me.Line284, Me.Label25, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.Text283, Me.Label46, Me.Line44, Me.Line45, Me.Comments, Me.Label451, Me.Label452, Me.Label453, Me.Label454, Me.Line459, Me.Line460, Me.Line461, Me.Line462, Me.Text48, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox15, Me.CheckBox14, Me.CheckBox19, Me.CheckBox20, Me.Label21, Me.Line1, Me.CheckBox33, Me.CheckBox32, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.CheckBox37})
        Me.Detail1.Height = 10.5!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text273
        '
        Me.Text273.DataField = "NOADate"
        Me.Text273.Height = 0.1458333!
        Me.Text273.Left = 5.333!
        Me.Text273.Name = "Text273"
        Me.Text273.OutputFormat = resources.GetString("Text273.OutputFormat")
        Me.Text273.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Text273.Tag = ""
        Me.Text273.Text = "NOADate"
        Me.Text273.Top = 0.375!
        Me.Text273.Width = 2.417!
        '
        'Label34
        '
        Me.Label34.Height = 0.1770833!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04166667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "A partir de hoy,  ____________ y hasta el dia ____________ :"
        Me.Label34.Top = 4.041667!
        Me.Label34.Width = 3.75!
        '
        'txtRateTypeOld2
        '
        Me.txtRateTypeOld2.DataField = "RateTypeOld2"
        Me.txtRateTypeOld2.Height = 0.1770833!
        Me.txtRateTypeOld2.Left = 1.28125!
        Me.txtRateTypeOld2.Name = "txtRateTypeOld2"
        Me.txtRateTypeOld2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateTypeOld2.Tag = "Source=RateTypeOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeOld2.Text = "RateTypeOld2"
        Me.txtRateTypeOld2.Top = 4.708333!
        Me.txtRateTypeOld2.Width = 0.40625!
        '
        'txtRateNew2
        '
        Me.txtRateNew2.DataField = "RateNew2"
        Me.txtRateNew2.Height = 0.1770833!
        Me.txtRateNew2.Left = 1.9375!
        Me.txtRateNew2.Name = "txtRateNew2"
        Me.txtRateNew2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateNew2.Tag = "Source=RateNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateNew2.Text = "RateNew2"
        Me.txtRateNew2.Top = 4.708333!
        Me.txtRateNew2.Width = 0.8333333!
        '
        'txtRateTypeNew2
        '
        Me.txtRateTypeNew2.DataField = "RateTypeNew2"
        Me.txtRateTypeNew2.Height = 0.1770833!
        Me.txtRateTypeNew2.Left = 3.0!
        Me.txtRateTypeNew2.Name = "txtRateTypeNew2"
        Me.txtRateTypeNew2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateTypeNew2.Tag = "Source=RateTypeNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeNew2.Text = "RateTypeNew2"
        Me.txtRateTypeNew2.Top = 4.708333!
        Me.txtRateTypeNew2.Width = 0.40625!
        '
        'txtRateOld2
        '
        Me.txtRateOld2.DataField = "RateOld2"
        Me.txtRateOld2.Height = 0.1770833!
        Me.txtRateOld2.Left = 0.15625!
        Me.txtRateOld2.Name = "txtRateOld2"
        Me.txtRateOld2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateOld2.Tag = "Source=RateOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateOld2.Text = "RateOld2"
        Me.txtRateOld2.Top = 4.708333!
        Me.txtRateOld2.Width = 0.8333333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 1.020833!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 4.052083!
        Me.txtStartDate.Width = 0.8333333!
        '
        'txtEndDate
        '
        Me.txtEndDate.DataField = "EndDate"
        Me.txtEndDate.Height = 0.1458333!
        Me.txtEndDate.Left = 2.708333!
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.OutputFormat = resources.GetString("txtEndDate.OutputFormat")
        Me.txtEndDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtEndDate.Tag = ""
        Me.txtEndDate.Text = "EndDate"
        Me.txtEndDate.Top = 4.052083!
        Me.txtEndDate.Width = 0.8333333!
        '
        'Label292
        '
        Me.Label292.Height = 0.3958333!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 0.08333334!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-family: Times New Roman; font-size: 26pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label292.Tag = ""
        Me.Label292.Text = "."
        Me.Label292.Top = 7.697917!
        Me.Label292.Width = 0.125!
        '
        'Label43
        '
        Me.Label43.Height = 0.7916676!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04166667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 9.458333!
        Me.Label43.Width = 3.75!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.4270833!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.04166667!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "CAMBIO EN LOS PAGOS DE CUIDADO INFANTIL"
        Me.Label51.Top = 3.59375!
        Me.Label51.Width = 3.75!
        '
        'Line53
        '
        Me.Line53.Height = 6.65625!
        Me.Line53.Left = 3.864583!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.59375!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.864583!
        Me.Line53.X2 = 3.864583!
        Me.Line53.Y1 = 3.59375!
        Me.Line53.Y2 = 10.25!
        '
        'Label286
        '
        Me.Label286.Height = 0.6666667!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.0!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label286.Tag = ""
        Me.Label286.Text = resources.GetString("Label286.Text")
        Me.Label286.Top = 9.5!
        Me.Label286.Width = 3.65625!
        '
        'Label288
        '
        Me.Label288.Height = 0.3645833!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 0.2916667!
        Me.Label288.Name = "Label288"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
