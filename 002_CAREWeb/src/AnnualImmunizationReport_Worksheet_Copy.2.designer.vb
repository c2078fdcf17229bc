Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box19 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box39 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box12 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box14 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box17 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box21 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box22 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box23 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box24 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box25 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box26 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box27 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box28 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box29 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box30 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box31 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box32 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box33 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box34 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box35 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box36 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box37 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box38 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box72 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box73 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box74 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box75 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box76 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPageCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line365 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label366 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text129 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text150 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text128 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text186 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text187 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text184 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ghVaccinesCount = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfVaccinesCount = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text151 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text152 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text153 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text154 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text155 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text156 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text157 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text158 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text159 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text160 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text161 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text162 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text163 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text164 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text165 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text166 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text167 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text168 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text169 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text170 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box172 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text188 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text189 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text190 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line249 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line252 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line253 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line254 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line256 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line257 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line258 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line264 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line270 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line274 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line276 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text335 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text336 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label339 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label340 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label350 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label352 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label353 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label181, Me.Label69, Me.Box16, Me.Label46, Me.Box19, Me.Label47, Me.Box39, Me.Label67, Me.Label10, Me.Box11, Me.Box12, Me.Box13, Me.Box14, Me.Box17, Me.Box21, Me.Box22, Me.Box23, Me.Box24, Me.Box25, Me.Box26, Me.Box27, Me.Box28, Me.Box29, Me.Box30, Me.Box31, Me.Box32, Me.Box33, Me.Box34, Me.Box35, Me.Box36, Me.Box37, Me.Box38, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label48, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label68, Me.Box70, Me.Label71, Me.Box72, Me.Box73, Me.Box74, Me.Box75, Me.Box76, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Label84, Me.Label179, Me.Label180, Me.Label182, Me.Label183, Me.txtPageCount, Me.Line365, Me.Label366, Me.Label368, Me.ReportInfo1})
        Me.PageHeader.Height = 1.510417!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label181
        '
        Me.Label181.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label181.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label181.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label181.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label181.Height = 0.3854167!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 9.041666!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label181.Tag = ""
        Me.Label181.Text = "Pre-Jan 2014"
        Me.Label181.Top = 1.125!
        Me.Label181.Width = 0.3020833!
        '
        'Label69
        '
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.3847222!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 8.71875!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "pers"
        Me.Label69.Top = 1.125!
        Me.Label69.Width = 0.3284722!
        '
        'Box16
        '
        Me.Box16.BackColor = System.Drawing.Color.White
        Me.Box16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Height = 0.6354167!
        Me.Box16.Left = 1.697917!
        Me.Box16.Name = "Box16"
        Me.Box16.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box16.Tag = ""
        Me.Box16.Top = 0.875!
        Me.Box16.Width = 0.75!
        '
        'Label46
        '
        Me.Label46.Height = 0.6354167!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 1.6875!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "DOB"
        Me.Label46.Top = 0.875!
        Me.Label46.Width = 0.75!
        '
        'Box19
        '
        Me.Box19.BackColor = System.Drawing.Color.White
        Me.Box19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box19.Height = 0.6354167!
        Me.Box19.Left = 2.447917!
        Me.Box19.Name = "Box19"
        Me.Box19.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box19.Tag = ""
        Me.Box19.Top = 0.875!
        Me.Box19.Width = 0.4270833!
        '
        'Label47
        '
        Me.Label47.Height = 0.6354167!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 2.4375!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Follow-Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Needed"
        Me.Label47.Top = 0.875!
        Me.Label47.Width = 0.4375!
        '
        'Box39
        '
        Me.Box39.BackColor = System.Drawing.Color.White
        Me.Box39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Height = 0.3854167!
        Me.Box39.Left = 8.125!
        Me.Box39.Name = "Box39"
        Me.Box39.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box39.Tag = ""
        Me.Box39.Top = 1.125!
        Me.Box39.Width = 0.2916667!
        '
        'Label67
        '
        Me.Label67.Height = 0.3854167!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 8.125!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "1+"
        Me.Label67.Top = 1.125!
        Me.Label67.Width = 0.2916667!
        '
        'Label10
        '
        Me.Label10.Height = 0.4583333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.05208349!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "WORKSHEET FOR THE ANNUAL IMMUNIZATION REPORT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON CHILDREN ENROLLED IN CHILD C" &
    "ARE CENTER"
        Me.Label10.Top = 0!
        Me.Label10.Width = 10.375!
        '
        'Box11
        '
        Me.Box11.BackColor = System.Drawing.Color.White
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 0.4166667!
        Me.Box11.Left = 0.05208349!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.4583333!
        Me.Box11.Width = 1.645833!
        '
        'Box12
        '
        Me.Box12.BackColor = System.Drawing.Color.White
        Me.Box12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Height = 0.2083333!
        Me.Box12.Left = 1.697917!
        Me.Box12.Name = "Box12"
        Me.Box12.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box12.Tag = ""
        Me.Box12.Top = 0.4583333!
        Me.Box12.Width = 8.728472!
        '
        'Box13
        '
        Me.Box13.BackColor = System.Drawing.Color.White
        Me.Box13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box13.Height = 0.2083333!
        Me.Box13.Left = 1.697917!
        Me.Box13.Name = "Box13"
        Me.Box13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box13.Tag = ""
        Me.Box13.Top = 0.6666667!
        Me.Box13.Width = 8.728472!
        '
        'Box14
        '
        Me.Box14.BackColor = System.Drawing.Color.White
        Me.Box14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Height = 0.3854167!
        Me.Box14.Left = 8.416666!
        Me.Box14.Name = "Box14"
        Me.Box14.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box14.Tag = ""
        Me.Box14.Top = 1.125!
        Me.Box14.Width = 0.3125!
        '
        'Box17
        '
        Me.Box17.BackColor = System.Drawing.Color.White
        Me.Box17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Height = 0.6354167!
        Me.Box17.Left = 0.05208349!
        Me.Box17.Name = "Box17"
        Me.Box17.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box17.Tag = ""
        Me.Box17.Top = 0.875!
        Me.Box17.Width = 1.645833!
        '
        'Box21
        '
        Me.Box21.BackColor = System.Drawing.Color.White
        Me.Box21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Height = 0.3854167!
        Me.Box21.Left = 2.875!
        Me.Box21.Name = "Box21"
        Me.Box21.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box21.Tag = ""
        Me.Box21.Top = 1.125!
        Me.Box21.Width = 0.2979167!
        '
        'Box22
        '
        Me.Box22.BackColor = System.Drawing.Color.White
        Me.Box22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Height = 0.3854167!
        Me.Box22.Left = 3.166667!
        Me.Box22.Name = "Box22"
        Me.Box22.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box22.Tag = ""
        Me.Box22.Top = 1.125!
        Me.Box22.Width = 0.2979167!
        '
        'Box23
        '
        Me.Box23.BackColor = System.Drawing.Color.White
        Me.Box23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Height = 0.3854167!
        Me.Box23.Left = 3.458333!
        Me.Box23.Name = "Box23"
        Me.Box23.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box23.Tag = ""
        Me.Box23.Top = 1.125!
        Me.Box23.Width = 0.2979167!
        '
        'Box24
        '
        Me.Box24.BackColor = System.Drawing.Color.White
        Me.Box24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Height = 0.3854167!
        Me.Box24.Left = 3.75!
        Me.Box24.Name = "Box24"
        Me.Box24.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box24.Tag = ""
        Me.Box24.Top = 1.125!
        Me.Box24.Width = 0.2979167!
        '
        'Box25
        '
        Me.Box25.BackColor = System.Drawing.Color.White
        Me.Box25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Height = 0.3854167!
        Me.Box25.Left = 4.041667!
        Me.Box25.Name = "Box25"
        Me.Box25.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box25.Tag = ""
        Me.Box25.Top = 1.125!
        Me.Box25.Width = 0.2979167!
        '
        'Box26
        '
        Me.Box26.BackColor = System.Drawing.Color.White
        Me.Box26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Height = 0.3854167!
        Me.Box26.Left = 4.333333!
        Me.Box26.Name = "Box26"
        Me.Box26.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box26.Tag = ""
        Me.Box26.Top = 1.125!
        Me.Box26.Width = 0.2979167!
        '
        'Box27
        '
        Me.Box27.BackColor = System.Drawing.Color.White
        Me.Box27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Height = 0.3854167!
        Me.Box27.Left = 4.625!
        Me.Box27.Name = "Box27"
        Me.Box27.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box27.Tag = ""
        Me.Box27.Top = 1.125!
        Me.Box27.Width = 0.2979167!
        '
        'Box28
        '
        Me.Box28.BackColor = System.Drawing.Color.White
        Me.Box28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box28.Height = 0.3854167!
        Me.Box28.Left = 4.916667!
        Me.Box28.Name = "Box28"
        Me.Box28.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box28.Tag = ""
        Me.Box28.Top = 1.125!
        Me.Box28.Width = 0.2979167!
        '
        'Box29
        '
        Me.Box29.BackColor = System.Drawing.Color.White
        Me.Box29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box29.Height = 0.3854167!
        Me.Box29.Left = 5.208333!
        Me.Box29.Name = "Box29"
        Me.Box29.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box29.Tag = ""
        Me.Box29.Top = 1.125!
        Me.Box29.Width = 0.2979167!
        '
        'Box30
        '
        Me.Box30.BackColor = System.Drawing.Color.White
        Me.Box30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box30.Height = 0.3854167!
        Me.Box30.Left = 5.5!
        Me.Box30.Name = "Box30"
        Me.Box30.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box30.Tag = ""
        Me.Box30.Top = 1.125!
        Me.Box30.Width = 0.2979167!
        '
        'Box31
        '
        Me.Box31.BackColor = System.Drawing.Color.White
        Me.Box31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box31.Height = 0.3854167!
        Me.Box31.Left = 5.791667!
        Me.Box31.Name = "Box31"
        Me.Box31.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box31.Tag = ""
        Me.Box31.Top = 1.125!
        Me.Box31.Width = 0.2979167!
        '
        'Box32
        '
        Me.Box32.BackColor = System.Drawing.Color.White
        Me.Box32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box32.Height = 0.3854167!
        Me.Box32.Left = 6.083333!
        Me.Box32.Name = "Box32"
        Me.Box32.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box32.Tag = ""
        Me.Box32.Top = 1.125!
        Me.Box32.Width = 0.2979167!
        '
        'Box33
        '
        Me.Box33.BackColor = System.Drawing.Color.White
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
