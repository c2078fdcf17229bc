Partial Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Box56 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box19 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box20 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadQuarteredCounty = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ServiceCounty = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CalWorksAnalyst = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReportMonthEnding = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.VendorCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line573 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line574 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label326 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label325 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label434 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label432 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label430 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text543 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box571 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label412 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box452 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label490 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label569 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label403 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label404 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label405 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label396 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label399 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label400 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label401 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label372 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text548 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line75 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line77 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line356 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line362 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line367 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line368 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label369 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label384 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line392 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line393 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line394 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line411 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line413 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label422 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label424 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line425 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line426 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line427 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line429 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label438 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line439 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box440 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box441 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box442 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box443 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box444 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box446 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box447 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box448 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box449 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box450 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box451 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label453 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box455 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box456 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box457 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box458 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box459 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box460 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box461 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box462 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box463 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box464 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box465 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box466 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box467 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label495 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box186 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text496 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text499 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text500 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text515 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text516 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text518 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text519 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text520 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text521 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text522 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text523 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text524 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text525 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text526 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text527 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text529 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text530 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text531 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text534 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text535 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text536 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text537 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text538 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text539 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text541 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text542 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text545 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text546 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text547 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text562 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line357 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line358 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line359 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line360 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line361 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line387 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line388 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line389 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line390 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line391 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line564 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line565 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label566 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text567 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line568 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text570 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line572 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box385 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box354 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line324 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadQuarteredCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceCounty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalWorksAnalyst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportMonthEnding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box56, Me.Label0, Me.Label1, Me.Label6, Me.Label8, Me.Label9, Me.Label10, Me.Label1222, Me.Label13, Me.Line14, Me.Box16, Me.Box18, Me.Box19, Me.Box20, Me.Label21, Me.Label22, Me.Line35, Me.Line36, Me.Label37, Me.Line50, Me.Label51, Me.txtReportYear, Me.HeadQuarteredCounty, Me.ServiceCounty, Me.AgencyName, Me.CalWorksAnalyst, Me.txtReportMonthEnding, Me.Label258, Me.VendorCode, Me.Line573, Me.Line574})
        Me.PageHeader.Height = 1.708333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Box56
        '
        Me.Box56.BackColor = System.Drawing.Color.White
        Me.Box56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Height = 0.375!
        Me.Box56.Left = 0.04166667!
        Me.Box56.LineWeight = 0.0!
        Me.Box56.Name = "Box56"
        Me.Box56.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box56.Tag = ""
        Me.Box56.Top = 1.333333!
        Me.Box56.Width = 7.416667!
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.25!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _
    "t"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 3.125!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t"& _
    "ext-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CalWORKs CASELOAD REPORT"
        Me.Label1.Top = 0.2916667!
        Me.Label1.Width = 2.75!
        '
        'Label6
        '
        Me.Label6.Height = 0.53125!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.25!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Please file electronically to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Development Fiscal Services" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Websit" & _
    "e: www.zenrovex.ca.gov/fenvario/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Top = 0.6666667!
        Me.Label6.Width = 2.114583!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.291667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Please read instructions "
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 1.25!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.916667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "completing report. "
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 1.25!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.541667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: justify; text-deco"& _
    "ration: underline"
        Me.Label10.Tag = ""
        Me.Label10.Text = "before "
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.375!
        '
        'Label1222
        '
        Me.Label1222.Height = 0.1770833!
        Me.Label1222.HyperLink = Nothing
        Me.Label1222.Left = 0.08333334!
        Me.Label1222.Name = "Label1222"
        Me.Label1222.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal"& _
    "; text-align: left"
        Me.Label1222.Tag = ""
        Me.Label1222.Text = "FULL NAME OF CONTRACTING AGENCY"
        Me.Label1222.Top = 1.333333!
        Me.Label1222.Width = 3.166667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1875!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal"& _
    "; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "FENVARIO CalWORKs ANALYST"
        Me.Label13.Top = 1.333333!
        Me.Label13.Width = 2.270833!
        '
        'Line14
        '
        Me.Line14.Height = 0.375!
        Me.Line14.Left = 4.958333!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.333333!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 4.958333!
        Me.Line14.X2 = 4.958333!
        Me.Line14.Y1 = 1.333333!
        Me.Line14.Y2 = 1.708333!
        '
        'Box16
        '
        Me.Box16.BackColor = System.Drawing.Color.White
        Me.Box16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Height = 0.2083333!
        Me.Box16.Left = 3.333333!
        Me.Box16.LineWeight = 0.0!
        Me.Box16.Name = "Box16"
        Me.Box16.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box16.Tag = ""
        Me.Box16.Top = 0.25!
        Me.Box16.Width = 4.125!
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.White
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 0.3333333!
        Me.Box18.Left = 3.333333!
        Me.Box18.LineWeight = 0.0!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box18.Tag = ""
        Me.Box18.Top = 0.4583333!
        Me.Box18.Width = 4.125!
        '
        'Box19
        '
        Me.Box19.BackColor = System.Drawing.Color.White
        Me.Box19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Height = 0.2083333!
        Me.Box19.Left = 3.333333!
        Me.Box19.LineWeight = 0.0!
        Me.Box19.Name = "Box19"
        Me.Box19.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box19.Tag = ""
        Me.Box19.Top = 0.7916667!
        Me.Box19.Width = 4.125!
        '
        'Box20
        '
        Me.Box20.BackColor = System.Drawing.Color.White
        Me.Box20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Height = 0.3333333!
        Me.Box20.Left = 3.333!
        Me.Box20.LineWeight = 0.0!
        Me.Box20.Name = "Box20"
        Me.Box20.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box20.Tag = ""
        Me.Box20.Top = 1.0!
        Me.Box20.Width = 4.125!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.338194!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente"& _
    "r"
        Me.Label21.Tag = ""
        Me.Label21.Text = "REPORT MONTH"
        Me.Label21.Top = 0.2708333!
        Me.Label21.Width = 1.75!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.963194!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente"& _
    "r"
        Me.Label22.Tag = ""
        Me.Label22.Text = "VENDOR CODE"
        Me.Label22.Top = 0.2708333!
        Me.Label22.Width = 1.5!
        '
        'Line35
        '
        Me.Line35.Height = 0.2083333!
        Me.Line35.Left = 5.958333!
        Me.Line35.LineWeight = 0.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Tag = ""
        Me.Line35.Top = 0.25!
        Me.Line35.Width = 0.0!
        Me.Line35.X1 = 5.958333!
        Me.Line35.X2 = 5.958333!
        Me.Line35.Y1 = 0.25!
        Me.Line35.Y2 = 0.4583333!
        '
        'Line36
        '
        Me.Line36.Height = 0.5416667!
        Me.Line36.Left = 5.083333!
        Me.Line36.LineWeight = 0.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0.25!
        Me.Line36.Width = 0.0!
        Me.Line36.X1 = 5.083333!
        Me.Line36.X2 = 5.083333!
        Me.Line36.Y1 = 0.25!
        Me.Line36.Y2 = 0.7916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.333333!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente"& _
    "r"
        Me.Label37.Tag = ""
        Me.Label37.Text = "HEADQUARTERED COUNTY"
        Me.Label37.Top = 0.8125!
        Me.Label37.Width = 2.083333!
        '
        'Line50
        '
        Me.Line50.Height = 0.2083333!
        Me.Line50.Left = 5.416667!
        Me.Line50.LineWeight = 0.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.7916667!
        Me.Line50.Width = 0.0!
        Me.Line50.X1 = 5.416667!
        Me.Line50.X2 = 5.416667!
        Me.Line50.Y1 = 0.7916667!
        Me.Line50.Y2 = 1.0!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 5.416667!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente"& _
    "r"
        Me.Label51.Tag = ""
        Me.Label51.Text = "SERVICE COUNTY"
        Me.Label51.Top = 0.8125!
        Me.Label51.Width = 2.041667!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
