Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDay27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDay6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box332 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line291 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line292 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDay1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line300 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line400 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line700 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line800 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line900 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line110 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line130 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line140 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line190 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line201 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line210 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line282 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2900 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3000 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label445 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line600 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line440 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line450 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line101 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line296 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box88 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line121 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchedStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSchoolDistrict = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtFixedFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.R1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Age = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Specialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRegRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line170 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TImeSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape15 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape9 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape10 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape12 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape14 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape17 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box54 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstName = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageGroup = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageGroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SpanishPage = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpanishPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape19 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape20 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape21 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape22 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape23 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape24 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape25 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape26 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape27 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape28 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape29 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape30 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape31 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape32 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape33 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape34 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape35 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchedStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolDistrict, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Specialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDay27, Me.Label36, Me.Label194, Me.Label4, Me.Label29, Me.Label3, Me.txtDay6, Me.txtDay7, Me.Box332, Me.Label251, Me.Label2, Me.Line291, Me.Line292, Me.txtDay1, Me.txtDay2, Me.txtDay3, Me.txtDay4, Me.txtDay5, Me.txtDay8, Me.txtDay9, Me.txtDay10, Me.txtDay11, Me.txtDay12, Me.txtDay13, Me.txtDay14, Me.txtDay15, Me.txtDay16, Me.txtDay17, Me.txtDay18, Me.txtDay20, Me.txtDay19, Me.txtDay21, Me.txtDay22, Me.txtDay31, Me.txtDay23, Me.txtDay25, Me.txtDay24, Me.txtDay26, Me.txtDay28, Me.txtDay29, Me.txtDay30, Me.Line200, Me.Line300, Me.Line400, Me.Line500, Me.Line700, Me.Line800, Me.Line900, Me.Line110, Me.Line120, Me.Line130, Me.Line140, Me.Line150, Me.Line160, Me.Line1, Me.Line2, Me.Line190, Me.Line201, Me.Line210, Me.Line220, Me.Line230, Me.Line240, Me.Line250, Me.Line261, Me.Line282, Me.Line2900, Me.Line3000, Me.Label195, Me.Label607, Me.Label608, Me.Line273, Me.Label445, Me.Line33, Me.Line3, Me.Line600, Me.Line18, Me.Line440, Me.Line21, Me.Label5, Me.Line450, Me.Line101, Me.Line22, Me.Line100, Me.Line5, Me.Shape1, Me.Shape3, Me.Line17, Me.Line296, Me.Line386, Me.Line272})
        Me.Detail.Height = 6.4075!
        Me.Detail.Name = "Detail"
        '
        'txtDay27
        '
        Me.txtDay27.Height = 0.14!
        Me.txtDay27.Left = 0.073!
        Me.txtDay27.Name = "txtDay27"
        Me.txtDay27.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay27.Tag = "DayNumber=27"
        Me.txtDay27.Text = "27"
        Me.txtDay27.Top = 5.429!
        Me.txtDay27.Width = 0.26!
        '
        'Label36
        '
        Me.Label36.Height = 0.146!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.386!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 6pt; font-weight: norm" &
    "al; text-align: center; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = " IF CHILD HAS A SPLIT SCHEDULE"
        Me.Label36.Top = 0.0!
        Me.Label36.Width = 1.851!
        '
        'Label194
        '
        Me.Label194.Height = 0.18825!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.219!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Reason for absence"
        Me.Label194.Top = 0.2590001!
        Me.Label194.Width = 1.335!
        '
        'Label4
        '
        Me.Label4.Height = 0.1659998!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.342!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "TIME OUT"
        Me.Label4.Top = 0.2590001!
        Me.Label4.Width = 0.8770002!
        '
        'Label29
        '
        Me.Label29.Height = 0.1659998!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.418!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label29.Tag = ""
        Me.Label29.Text = "TIME OUT"
        Me.Label29.Top = 0.2690001!
        Me.Label29.Width = 0.9710001!
        '
        'Label3
        '
        Me.Label3.Height = 0.16625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.389!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "TIME IN"
        Me.Label3.Top = 0.2590001!
        Me.Label3.Width = 0.8120002!
        '
        'txtDay6
        '
        Me.txtDay6.Height = 0.14!
        Me.txtDay6.Left = 0.07300001!
        Me.txtDay6.Name = "txtDay6"
        Me.txtDay6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay6.Tag = "DayNumber=6"
        Me.txtDay6.Text = "6"
        Me.txtDay6.Top = 1.539!
        Me.txtDay6.Width = 0.26!
        '
        'txtDay7
        '
        Me.txtDay7.Height = 0.14!
        Me.txtDay7.Left = 0.07300001!
        Me.txtDay7.Name = "txtDay7"
        Me.txtDay7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay7.Tag = "DayNumber=7"
        Me.txtDay7.Text = "7"
        Me.txtDay7.Top = 1.747!
        Me.txtDay7.Width = 0.26!
        '
        'Box332
        '
        Me.Box332.BackColor = System.Drawing.Color.LightGray
        Me.Box332.Height = 6.397!
        Me.Box332.Left = 5.609!
        Me.Box332.Name = "Box332"
        Me.Box332.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box332.Tag = ""
        Me.Box332.Top = 0.0!
        Me.Box332.Width = 2.37!
        '
        'Label251
        '
        Me.Label251.Height = 0.1555556!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 6.516!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label251.Tag = ""
        Me.Label251.Text = ""
        Me.Label251.Top = 0.447!
        Me.Label251.Width = 1.442!
        '
        'Label2
        '
        Me.Label2.Height = 0.16!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 7.235001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "EVE/WKEND"
        Me.Label2.Top = 0.2870002!
        Me.Label2.Width = 0.697!
        '
        'Line291
        '
        Me.Line291.Height = 6.364!
        Me.Line291.Left = 4.219!
        Me.Line291.LineWeight = 1.0!
        Me.Line291.Name = "Line291"
        Me.Line291.Tag = ""
        Me.Line291.Top = 0.03300001!
        Me.Line291.Width = 0.0!
        Me.Line291.X1 = 4.219!
        Me.Line291.X2 = 4.219!
        Me.Line291.Y1 = 0.03300001!
        Me.Line291.Y2 = 6.397!
        '
        'Line292
        '
        Me.Line292.Height = 6.251!
        Me.Line292.Left = 2.417!
        Me.Line292.LineWeight = 1.0!
        Me.Line292.Name = "Line292"
        Me.Line292.Tag = ""
        Me.Line292.Top = 0.146!
        Me.Line292.Width = 0.0!
        Me.Line292.X1 = 2.417!
        Me.Line292.X2 = 2.417!
        Me.Line292.Y1 = 0.146!
        Me.Line292.Y2 = 6.397!
        '
        'txtDay1
        '
        Me.txtDay1.Height = 0.14!
        Me.txtDay1.Left = 0.07300001!
        Me.txtDay1.Name = "txtDay1"
        Me.txtDay1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay1.Tag = "DayNumber=1"
        Me.txtDay1.Text = "1"
        Me.txtDay1.Top = 0.52!
        Me.txtDay1.Width = 0.26!
        '
        'txtDay2
        '
        Me.txtDay2.Height = 0.14!
        Me.txtDay2.Left = 0.07300001!
        Me.txtDay2.Name = "txtDay2"
        Me.txtDay2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay2.Tag = "DayNumber=2"
        Me.txtDay2.Text = "2"
        Me.txtDay2.Top = 0.728!
        Me.txtDay2.Width = 0.26!
        '
        'txtDay3
        '
        Me.txtDay3.Height = 0.14!
        Me.txtDay3.Left = 0.07300001!
        Me.txtDay3.Name = "txtDay3"
        Me.txtDay3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.7" &
    "5pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay3.Tag = "DayNumber=3"
        Me.txtDay3.Text = "3"
        Me.txtDay3.Top = 0.936!
        Me.txtDay3.Width = 0.26!
        '
        'txtDay4
        '
        Me.txtDay4.Height = 0.14!
        Me.txtDay4.Left = 0.07300001!
        Me.txtDay4.Name = "txtDay4"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
