Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST115))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text280 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text279 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text278 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text277 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text276 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text275 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text274 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderZipCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityState2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderStreetAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderZip1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCity1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label273 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label308 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateOld1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeOld1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateNew1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeNew1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentMethodOld = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentMethodNew = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label320 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label321 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderNameNew = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line328 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line329 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line330 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line331 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line332 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line333 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line334 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line335 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line336 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line337 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label285 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label286 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label348 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LicenseExempt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeCode1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line354 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line355 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line356 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line357 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label359 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label361 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label362 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line367 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line368 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line369 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line371 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeCode2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label389 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl30Days2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line257 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label261 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label262 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line278 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Text48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Comments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label485 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateOld2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeOld2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateNew2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTypeNew2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line492 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line493 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line494 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line495 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox37 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label312 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line99 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Text280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZipCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityState2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStreetAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCity1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateOld1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeOld1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateNew1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeNew1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentMethodOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentMethodNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderNameNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenseExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl30Days2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateOld2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeOld2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateNew2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTypeNew2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text280, Me.Text279, Me.txtAgencyExtension, Me.Text278, Me.Text277, Me.Text276, Me.Text275, Me.Text274, Me.txtNOADate, Me.txtEndDate, Me.txtStartDate, Me.txtChildName2, Me.txtChildName1, Me.txtProviderZipCode2, Me.txtProviderCityState2, Me.txtProviderStreetAddress2, Me.txtProviderName2, Me.txtProviderZip1, Me.txtProviderCity1, Me.txtProviderAddress1, Me.txtProviderName1, Me.Label34, Me.Label43, Me.Label51, Me.Line53, Me.Label288, Me.Label290, Me.Label287, Me.Label271, Me.Label273, Me.Label293, Me.Label294, Me.Label296, Me.Label298, Me.Label300, Me.Label302, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label310, Me.txtRateOld1, Me.txtRateTypeOld1, Me.txtRateNew1, Me.txtRateTypeNew1, Me.Label316, Me.txtPaymentMethodOld, Me.Label317, Me.txtPaymentMethodNew, Me.txtOtherDescription, Me.Label318, Me.Label319, Me.txtProviderName, Me.Label320, Me.txtStopDate, Me.Label321, Me.txtProviderNameNew, Me.Line328, Me.Line329, Me.Line330, Me.Line331, Me.Line332, Me.Line333, Me.Line334, Me.Line335, Me.Line336, Me.Line337, Me.Label285, Me.Label286, Me.Label54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label64, Me.Label65, Me.Label346, Me.Label347, Me.Label70, Me.Label71, Me.Line72, Me.Line73, Me.Line74, Me.Label348, Me.Line76, Me.Label349, Me.Label80, Me.LicenseExempt, Me.txtRate1, Me.txtRateUnits1, Me.txtRateTotal1, Me.txtRateType1, Me.txtProviderTypeCode1, Me.Label14, Me.Label16, Me.Label351, Me.Label352, Me.Label353, Me.Line354, Me.Line355, Me.Line356, Me.Line357, Me.Line358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Label365, Me.Label366, Me.Line367, Me.Line368, Me.Line369, Me.Label370, Me.Line371, Me.Label373, Me.Label375, Me.Label377, Me.txtRate2, Me.txtRateUnits2, Me.txtRateTotal2, Me.txtRateType2, Me.txtProviderTypeCode2, Me.Label389, Me.Label391, Me.Label393, Me.Label395, Me.Label292, Me.lbl30Days2, Me.Label291, Me.Label304, Me.Label244, Me.Line245, Me.Label246, Me.Line247, Me.Label248, Me.Line249, Me.Label250, Me.Line251, Me.Label252, Me.Line253, Me.Label254, Me.Line255, Me.Label256, Me.Line257, Me.Label258, Me.Line259, Me.Label261, Me.Label262, Me.Label0, Me.Label1, Me.Label297, Me.Line278, Me.Line284, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.Text283, Me.Label46, Me.Text48, Me.Line44, Me.Line45, Me.Comments, Me.Label485, Me.Label486, Me.Label487, Me.txtRateOld2, Me.txtRateTypeOld2, Me.txtRateNew2, Me.txtRateTypeNew2, Me.Line492, Me.Line493, Me.Line494, Me.Line495, Me.Label496, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox33, Me.CheckBox32, Me.CheckBox34, Me.CheckBox24, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox35, Me.CheckBox36, Me.CheckBox37, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox15, Me.CheckBox14, Me.CheckBox13, Me.CheckBox19, Me.CheckBox12, Me.CheckBox10, Me.CheckBox11})
        Me.Detail1.Height = 10.5!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text280
        '
        Me.Text280.DataField = "AgencyCityStateZipFormatted"
        Me.Text280.Height = 0.1458333!
        Me.Text280.Left = 4.791667!
        Me.Text280.Name = "Text280"
        Me.Text280.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text280.Tag = ""
        Me.Text280.Text = "AgencyCityStateZip"
        Me.Text280.Top = 2.291667!
        Me.Text280.Width = 2.885417!
        '
        'Text279
        '
        Me.Text279.DataField = "AgencyStreetAddress"
        Me.Text279.Height = 0.1458333!
        Me.Text279.Left = 4.791667!
        Me.Text279.Name = "Text279"
        Me.Text279.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text279.Tag = ""
        Me.Text279.Text = "AgencyStreetAddress"
        Me.Text279.Top = 2.083333!
        Me.Text279.Width = 2.885417!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1666667!
        Me.txtAgencyExtension.Left = 4.791667!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 1.875!
        Me.txtAgencyExtension.Width = 0.625!
        '
        'Text278
        '
        Me.Text278.DataField = "AgencyPhone"
        Me.Text278.Height = 0.1458333!
        Me.Text278.Left = 4.791667!
        Me.Text278.Name = "Text278"
        Me.Text278.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text278.Tag = ""
        Me.Text278.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text278.Top = 1.625!
        Me.Text278.Width = 2.885417!
        '
        'Text277
        '
        Me.Text277.DataField = "AgencyName"
        Me.Text277.Height = 0.1458333!
        Me.Text277.Left = 4.791667!
        Me.Text277.Name = "Text277"
        Me.Text277.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text277.Tag = ""
        Me.Text277.Text = "AgencyName"
        Me.Text277.Top = 1.416667!
        Me.Text277.Width = 2.885417!
        '
        'Text276
        '
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.1458333!
        Me.Text276.Left = 4.791667!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 1.0!
        Me.Text276.Width = 2.885417!
        '
        'Text275
        '
        Me.Text275.DataField = "CaseNumber"
        Me.Text275.Height = 0.1458333!
        Me.Text275.Left = 4.791667!
        Me.Text275.Name = "Text275"
        Me.Text275.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text275.Tag = ""
        Me.Text275.Text = "CaseNumber"
        Me.Text275.Top = 0.7916667!
        Me.Text275.Width = 2.885417!
        '
        'Text274
        '
        Me.Text274.DataField = "FamilyName"
        Me.Text274.Height = 0.1458333!
        Me.Text274.Left = 4.791667!
        Me.Text274.Name = "Text274"
        Me.Text274.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text274.Tag = ""
        Me.Text274.Text = "FamilyName"
        Me.Text274.Top = 0.5833333!
        Me.Text274.Width = 2.885417!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1458333!
        Me.txtNOADate.Left = 4.791667!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.375!
        Me.txtNOADate.Width = 2.885417!
        '
        'txtEndDate
        '
        Me.txtEndDate.DataField = "EndDate"
        Me.txtEndDate.Height = 0.1458333!
        Me.txtEndDate.Left = 1.859916!
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.OutputFormat = resources.GetString("txtEndDate.OutputFormat")
        Me.txtEndDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: center"
        Me.txtEndDate.Tag = ""
        Me.txtEndDate.Text = "EndDate"
        Me.txtEndDate.Top = 3.833!
        Me.txtEndDate.Width = 0.8333333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 0.412!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 3.833!
        Me.txtStartDate.Width = 0.8333333!
        '
        'txtChildName2
        '
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.1354167!
        Me.txtChildName2.Left = 4.719!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 5.292!
        Me.txtChildName2.Width = 2.666667!
        '
        'txtChildName1
        '
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.1354167!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
