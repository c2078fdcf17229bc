Partial Public Class ContractingDataFormReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ContractingDataFormReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtNow = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label455 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box369 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box373 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box389 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box386 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box412 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box413 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box414 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box415 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box416 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box417 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box420 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box421 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text138 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text139 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text140 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box150 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label322 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label324 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box327 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box328 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box329 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box330 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box331 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box332 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box333 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box334 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box335 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box336 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box337 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box338 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box339 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box340 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box346 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box348 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box349 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box350 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box351 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box352 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box353 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box354 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box355 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box356 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box357 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box358 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box359 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box360 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box361 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box362 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label364 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box371 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box372 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box387 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box388 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label392 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label394 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text410 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box411 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text145 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text464 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box465 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Box471 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box197 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box198 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box199 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box398 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box399 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box400 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label401 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line407 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line408 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box472 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label473 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box422 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text251 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box443 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box442 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box441 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box440 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box438 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box435 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box436 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box437 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box433 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box430 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box428 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box429 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box427 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box426 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box423 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box424 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box425 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box318 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box258 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box265 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label272 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box252 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text77 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text78 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text80 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text81 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text249 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text250 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text280 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line281 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line282 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line283 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box284 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box285 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label310 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label313 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label315 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text279 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label319 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box439 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text79 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line446 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label261 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox28 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox29 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox30 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox31 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNow, Me.Label455, Me.ReportInfo1})
        Me.PageHeader1.Name = "PageHeader1"
        '
        'txtNow
        '
        Me.txtNow.Height = 0.1875!
        Me.txtNow.Left = 0.4270833!
        Me.txtNow.Name = "txtNow"
        Me.txtNow.OutputFormat = resources.GetString("txtNow.OutputFormat")
        Me.txtNow.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtNow.Tag = ""
        Me.txtNow.Text = "=Now()"
        Me.txtNow.Top = 0.0!
        Me.txtNow.Width = 1.166667!
        '
        'Label455
        '
        Me.Label455.Height = 0.1666667!
        Me.Label455.HyperLink = Nothing
        Me.Label455.Left = 0.125!
        Me.Label455.Name = "Label455"
        Me.Label455.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label455.Tag = ""
        Me.Label455.Text = "Date:"
        Me.Label455.Top = 0.0!
        Me.Label455.Width = 0.2916667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 6.583!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 1.292084!
        '
        'Detail1
        '
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box369, Me.Box373, Me.Box389, Me.Box386, Me.Box445, Me.Box412, Me.Box413, Me.Box414, Me.Box415, Me.Box416, Me.Box417, Me.Box420, Me.Box421, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label137, Me.Text138, Me.Text139, Me.Text140, Me.Text141, Me.Text143, Me.Box150, Me.Label152, Me.Label322, Me.Label324, Me.Label326, Me.Box327, Me.Box328, Me.Box329, Me.Box330, Me.Box331, Me.Box332, Me.Box333, Me.Box334, Me.Box335, Me.Box336, Me.Box337, Me.Box338, Me.Box339, Me.Box340, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Box346, Me.Label347, Me.Box348, Me.Box349, Me.Box350, Me.Box351, Me.Box352, Me.Box353, Me.Box354, Me.Box355, Me.Box356, Me.Box357, Me.Box358, Me.Box359, Me.Box360, Me.Box361, Me.Box362, Me.Label363, Me.Label364, Me.Label365, Me.Label366, Me.Label367, Me.Box371, Me.Box372, Me.Label374, Me.Label376, Me.Label378, Me.Label379, Me.Label380, Me.Box387, Me.Box388, Me.Label392, Me.Label393, Me.Label394, Me.Text410, Me.Box411, Me.Text145, Me.Text142, Me.Text464, Me.Box465, Me.Label467, Me.Label469, Me.Label381, Me.Label383, Me.Label385, Me.Label470, Me.TextBox1, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox22, Me.CheckBox21, Me.CheckBox23, Me.CheckBox24})
        Me.Detail1.Height = 2.541667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box369
        '
        Me.Box369.BackColor = System.Drawing.Color.White
        Me.Box369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Height = 0.8645833!
        Me.Box369.Left = 6.375!
        Me.Box369.Name = "Box369"
        Me.Box369.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box369.Tag = ""
        Me.Box369.Top = 0.4583333!
        Me.Box369.Width = 1.5!
        '
        'Box373
        '
        Me.Box373.BackColor = System.Drawing.Color.White
        Me.Box373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Height = 0.875!
        Me.Box373.Left = 6.375!
        Me.Box373.Name = "Box373"
        Me.Box373.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box373.Tag = ""
        Me.Box373.Top = 0.4583333!
        Me.Box373.Width = 0.5!
        '
        'Box389
        '
        Me.Box389.BackColor = System.Drawing.Color.White
        Me.Box389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Height = 0.3326389!
        Me.Box389.Left = 7.041667!
        Me.Box389.Name = "Box389"
        Me.Box389.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box389.Tag = ""
        Me.Box389.Top = 2.208333!
        Me.Box389.Width = 0.8333333!
        '
        'Box386
        '
        Me.Box386.BackColor = System.Drawing.Color.White
        Me.Box386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box386.Height = 0.875!
        Me.Box386.Left = 6.375!
        Me.Box386.Name = "Box386"
        Me.Box386.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box386.Tag = ""
        Me.Box386.Top = 1.333333!
        Me.Box386.Width = 1.5!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.White
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.2083333!
        Me.Box445.Left = 6.875!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 0.4583333!
        Me.Box445.Width = 0.5!
        '
        'Box412
        '
        Me.Box412.BackColor = System.Drawing.Color.White
        Me.Box412.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box412.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box412.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box412.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box412.Height = 0.2916667!
        Me.Box412.Left = 0.0!
        Me.Box412.Name = "Box412"
        Me.Box412.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box412.Tag = ""
        Me.Box412.Top = 0.1666667!
        Me.Box412.Width = 0.5!
        '
        'Box413
        '
        Me.Box413.BackColor = System.Drawing.Color.White
        Me.Box413.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Height = 0.2916667!
        Me.Box413.Left = 0.5!
        Me.Box413.Name = "Box413"
        Me.Box413.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box413.Tag = ""
        Me.Box413.Top = 0.1666667!
        Me.Box413.Width = 2.0!
        '
        'Box414
        '
        Me.Box414.BackColor = System.Drawing.Color.White
        Me.Box414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box414.Height = 0.2916667!
        Me.Box414.Left = 2.5!
        Me.Box414.Name = "Box414"
        Me.Box414.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box414.Tag = ""
        Me.Box414.Top = 0.1666667!
        Me.Box414.Width = 0.3333333!
        '
        'Box415
        '
        Me.Box415.BackColor = System.Drawing.Color.White
        Me.Box415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Height = 0.2916667!
        Me.Box415.Left = 2.833333!
        Me.Box415.Name = "Box415"
        Me.Box415.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box415.Tag = ""
        Me.Box415.Top = 0.1666667!
        Me.Box415.Width = 0.6666667!
        '
        'Box416
        '
        Me.Box416.BackColor = System.Drawing.Color.White
        Me.Box416.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box416.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box416.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box416.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box416.Height = 0.2916667!
        Me.Box416.Left = 3.5!
        Me.Box416.Name = "Box416"
        Me.Box416.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box416.Tag = ""
        Me.Box416.Top = 0.1666667!
        Me.Box416.Width = 0.375!
        '
        'Box417
        '
        Me.Box417.BackColor = System.Drawing.Color.White
        Me.Box417.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Height = 0.2916667!
        Me.Box417.Left = 3.875!
        Me.Box417.Name = "Box417"
        Me.Box417.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box417.Tag = ""
        Me.Box417.Top = 0.1666667!
        Me.Box417.Width = 0.9166667!
        '
        'Box420
        '
        Me.Box420.BackColor = System.Drawing.Color.White
        Me.Box420.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box420.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box420.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box420.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box420.Height = 0.2916667!
        Me.Box420.Left = 4.791667!
        Me.Box420.Name = "Box420"
        Me.Box420.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box420.Tag = ""
        Me.Box420.Top = 0.1666667!
        Me.Box420.Width = 1.666667!
        '
        'Box421
        '
        Me.Box421.BackColor = System.Drawing.Color.White
        Me.Box421.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Height = 0.2916667!
        Me.Box421.Left = 6.458333!
        Me.Box421.Name = "Box421"
        Me.Box421.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box421.Tag = ""
        Me.Box421.Top = 0.1666667!
        Me.Box421.Width = 1.416667!
        '
        'Label129
        '
        Me.Label129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.1666667!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 0.0!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Label129.Tag = ""
        Me.Label129.Text = " SECTION III: CHILD INFORMATION"
        Me.Label129.Top = 0.0!
        Me.Label129.Width = 7.875!
        '
        'Label130
        '
        Me.Label130.Height = 0.125!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 0.0!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = " CID"
        Me.Label130.Top = 0.1666667!
        Me.Label130.Width = 0.5!
        '
        'Label131
        '
        Me.Label131.Height = 0.125!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.5!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = " Child Name (Last, First)"
        Me.Label131.Top = 0.1666667!
        Me.Label131.Width = 1.166667!
        '
        'Label132
        '
        Me.Label132.Height = 0.125!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 3.5!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = " Age"
        Me.Label132.Top = 0.1666667!
        Me.Label132.Width = 0.2291667!
        '
        'Label133
        '
        Me.Label133.Height = 0.125!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.5!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = " M/F"
        Me.Label133.Top = 0.1666667!
        Me.Label133.Width = 0.3333333!
        '
        'Label134
        '
        Me.Label134.Height = 0.125!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 2.833333!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = " DOB"
        Me.Label134.Top = 0.1666667!
        Me.Label134.Width = 0.2604167!
        '
        'Label135
        '
        Me.Label135.Height = 0.125!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.791667!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label135.Tag = ""
        Me.Label135.Text = " School Name"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
