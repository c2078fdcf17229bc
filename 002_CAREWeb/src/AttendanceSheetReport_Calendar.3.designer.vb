Option Strict Off
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Calendar
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSubHoursReg = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubHoursVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProvRateReg = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvRateVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtActualHoursReg = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtActualHoursVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProjHoursReg = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProjHoursVac = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRangeA1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeA7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFactor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box125 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursA1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursA7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRangeC1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeC7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursC1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursC7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRangeD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeD7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursD7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRangeE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeE7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursE7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRangeF1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRangeF7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHoursF1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHoursF7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSunday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMonday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTuesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblWednesday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblThursday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFriday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSaturday = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line138 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line140 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box130 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDayA1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayA7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayF7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayE7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayD7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayC7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeA7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeB7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeC7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeD7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeE7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeF7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box268 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box269 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box270 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box271 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box272 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box273 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box274 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box275 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box276 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box277 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box278 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box279 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box280 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box281 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box282 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box283 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box284 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box285 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box286 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box287 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box288 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box289 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box290 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box291 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box292 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box293 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box294 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box295 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box296 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box297 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box298 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box299 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box300 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box301 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box302 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box303 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box304 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box305 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box306 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box307 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box308 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box309 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box310 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box311 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box312 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box313 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box314 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box315 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box316 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box317 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box318 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box319 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box320 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box321 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box322 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box323 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box324 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box326 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.Box341 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box342 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box343 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box344 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box345 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box346 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box347 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box348 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box349 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box350 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box351 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtAgency = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPeriod = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPeriodStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPeriodStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderNameSlip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddressSlip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZipSlip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSubHoursReg, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSubHoursVac, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProvRateReg, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProvRateVac, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtActualHoursReg, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtActualHoursVac, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProjHoursReg, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProjHoursVac, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeA7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeB7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProgID, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProvID, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtParent, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFactor, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursA7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursB7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeC7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursC7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeD7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursD7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeE7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursE7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtRangeF7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtHoursF7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayA7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayF7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayE7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayD7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayC7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtDayB7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeA7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeB7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeC7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeD7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeE7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF2, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF3, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF4, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF5, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF6, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTypeF7, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblPeriod, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPeriodStart, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPeriodStop, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderNameSlip, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderAddressSlip, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProviderCityStateZipSlip, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label117, Me.Label118, Me.txtProvider, Me.Label115, Me.txtSubHoursReg, Me.txtSubHoursVac, Me.Label114, Me.txtProvRateReg, Me.txtProvRateVac, Me.txtActualHoursReg, Me.txtActualHoursVac, Me.Label126, Me.Label116, Me.txtProjHoursReg, Me.txtProjHoursVac, Me.Label164, Me.Label165, Me.Label127, Me.txtRangeA1, Me.txtRangeA2, Me.txtRangeA3, Me.txtRangeA4, Me.txtRangeA5, Me.txtRangeA6, Me.txtRangeA7, Me.txtRangeB1, Me.txtRangeB2, Me.txtRangeB3, Me.txtRangeB4, Me.txtRangeB5, Me.txtRangeB6, Me.txtRangeB7, Me.txtNotes, Me.txtProgID, Me.txtChildID, Me.txtProvID, Me.txtParent, Me.txtChild, Me.txtProgram, Me.txtFactor, Me.Label123, Me.Label124, Me.Box125, Me.Label8, Me.txtHoursA1, Me.txtHoursA2, Me.txtHoursA3, Me.txtHoursA4, Me.txtHoursA5, Me.txtHoursA6, Me.txtHoursA7, Me.Label16, Me.Label24, Me.txtHoursB1, Me.txtHoursB2, Me.txtHoursB3, Me.txtHoursB4, Me.txtHoursB5, Me.txtHoursB6, Me.txtHoursB7, Me.Label32, Me.txtRangeC1, Me.txtRangeC2, Me.txtRangeC3, Me.txtRangeC4, Me.txtRangeC5, Me.txtRangeC6, Me.txtRangeC7, Me.Label40, Me.txtHoursC1, Me.txtHoursC2, Me.txtHoursC3, Me.txtHoursC4, Me.txtHoursC5, Me.txtHoursC6, Me.txtHoursC7, Me.Label48, Me.txtRangeD1, Me.txtRangeD2, Me.txtRangeD3, Me.txtRangeD4, Me.txtRangeD5, Me.txtRangeD6, Me.txtRangeD7, Me.Label56, Me.txtHoursD1, Me.txtHoursD2, Me.txtHoursD3, Me.txtHoursD4, Me.txtHoursD5, Me.txtHoursD6, Me.txtHoursD7, Me.Label64, Me.txtRangeE1, Me.txtRangeE2, Me.txtRangeE3, Me.txtRangeE4, Me.txtRangeE5, Me.txtRangeE6, Me.txtRangeE7, Me.Label72, Me.txtHoursE1, Me.txtHoursE2, Me.txtHoursE3, Me.txtHoursE4, Me.txtHoursE5, Me.txtHoursE6, Me.txtHoursE7, Me.Label80, Me.txtRangeF1, Me.txtRangeF2, Me.txtRangeF3, Me.txtRangeF4, Me.txtRangeF5, Me.txtRangeF6, Me.txtRangeF7, Me.Label88, Me.txtHoursF1, Me.txtHoursF2, Me.txtHoursF3, Me.txtHoursF4, Me.txtHoursF5, Me.txtHoursF6, Me.txtHoursF7, Me.Label96, Me.Label113, Me.Label105, Me.lblSunday, Me.lblMonday, Me.lblTuesday, Me.lblWednesday, Me.lblThursday, Me.lblFriday, Me.lblSaturday, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label128, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Line137, Me.Line138, Me.Label139, Me.Line140, Me.Label144, Me.Label145, Me.Label146, Me.Box130, Me.txtDayA1, Me.txtDayA2, Me.txtDayA3, Me.txtDayA4, Me.txtDayA5, Me.txtDayA6, Me.txtDayA7, Me.txtDayB1, Me.txtDayC1, Me.txtDayD1, Me.txtDayE1, Me.txtDayF1, Me.txtDayF2, Me.txtDayF3, Me.txtDayF4, Me.txtDayF5, Me.txtDayF6, Me.txtDayF7, Me.txtDayE2, Me.txtDayE3, Me.txtDayE4, Me.txtDayE5, Me.txtDayE6, Me.txtDayE7, Me.txtDayD2, Me.txtDayD3, Me.txtDayD4, Me.txtDayD5, Me.txtDayD6, Me.txtDayD7, Me.txtDayC2, Me.txtDayC3, Me.txtDayC4, Me.txtDayC5, Me.txtDayC6, Me.txtDayC7, Me.txtDayB2, Me.txtDayB3, Me.txtDayB4, Me.txtDayB5, Me.txtDayB6, Me.txtDayB7, Me.txtTypeA1, Me.txtTypeA2, Me.txtTypeA3, Me.txtTypeA4, Me.txtTypeA5, Me.txtTypeA6, Me.txtTypeA7, Me.txtTypeB1, Me.txtTypeC1, Me.txtTypeD1, Me.txtTypeE1, Me.txtTypeF1, Me.txtTypeB2, Me.txtTypeB3, Me.txtTypeB4, Me.txtTypeB5, Me.txtTypeB6, Me.txtTypeB7, Me.txtTypeC2, Me.txtTypeC3, Me.txtTypeC4, Me.txtTypeC5, Me.txtTypeC6, Me.txtTypeC7, Me.txtTypeD2, Me.txtTypeD3, Me.txtTypeD4, Me.txtTypeD5, Me.txtTypeD6, Me.txtTypeD7, Me.txtTypeE2, Me.txtTypeE3, Me.txtTypeE4, Me.txtTypeE5, Me.txtTypeE6, Me.txtTypeE7, Me.txtTypeF2, Me.txtTypeF3, Me.txtTypeF4, Me.txtTypeF5, Me.txtTypeF6, Me.txtTypeF7, Me.Box268, Me.Box269, Me.Box270, Me.Box271, Me.Box272, Me.Box273, Me.Box274, Me.Box275, Me.Box276, Me.Box277, Me.Box278, Me.Box279, Me.Box280, Me.Box281, Me.Box282, Me.Box283, Me.Box284, Me.Box285, Me.Box286, Me.Box287, Me.Box288, Me.Box289, Me.Box290, Me.Box291, Me.Box292, Me.Box293, Me.Box294, Me.Box295, Me.Box296, Me.Box297, Me.Box298, Me.Box299, Me.Box300, Me.Box301, Me.Box302, Me.Box303, Me.Box304, Me.Box305, Me.Box306, Me.Box307, Me.Box308, Me.Box309, Me.Box310, Me.Box311, Me.Box312, Me.Box313, Me.Box314, Me.Box315, Me.Box316, Me.Box317, Me.Box318, Me.Box319, Me.Box320, Me.Box321, Me.Box322, Me.Box323, Me.Box324, Me.Box325, Me.Box326, Me.Box327, Me.Box328, Me.Box329, Me.Box330, Me.Box331, Me.Box332, Me.Box333, Me.Box334, Me.Box335, Me.Box336, Me.Box337, Me.Box338, Me.Box339, Me.Box340, Me.Box341, Me.Box342, Me.Box343, Me.Box344, Me.Box345, Me.Box346, Me.Box347, Me.Box348, Me.Box349, Me.Box350, Me.Box351, Me.txtAgency, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.lblTitle, Me.lblPeriod, Me.Label143, Me.txtPeriodStart, Me.txtPeriodStop})
        Me.Detail1.Height = 7.916667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        Me.Label117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Height = 0.25!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 7.791667!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label117.Tag = ""
        Me.Label117.Text = " "
        Me.Label117.Top = 3.541667!
        Me.Label117.Width = 2.583333!
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = 0.3333333!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 7.791667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = " "
        Me.Label118.Top = 3.791667!
        Me.Label118.Width = 2.583333!
        Me.txtProvider.Height = 0.2083333!
        Me.txtProvider.Left = 8.5!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = Nothing
        Me.txtProvider.Top = 3.083333!
        Me.txtProvider.Width = 1.875!
        Me.Label115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Height = 0.25!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.791667!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Provider:"
        Me.Label115.Top = 3.041667!
        Me.Label115.Width = 2.583333!
        Me.txtSubHoursReg.Height = 0.2083333!
        Me.txtSubHoursReg.Left = 9.083333!
        Me.txtSubHoursReg.Name = "txtSubHoursReg"
        Me.txtSubHoursReg.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtSubHoursReg.Tag = ""
        Me.txtSubHoursReg.Text = Nothing
        Me.txtSubHoursReg.Top = 2.625!
        Me.txtSubHoursReg.Width = 1.291667!
        Me.txtSubHoursVac.Height = 0.2083333!
        Me.txtSubHoursVac.Left = 9.083333!
        Me.txtSubHoursVac.Name = "txtSubHoursVac"
        Me.txtSubHoursVac.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtSubHoursVac.Tag = ""
        Me.txtSubHoursVac.Text = Nothing
        Me.txtSubHoursVac.Top = 2.833333!
        Me.txtSubHoursVac.Width = 1.291667!
        Me.Label114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Height = 0.4166667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 7.791667!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Maximum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Subsidized Hours:"
        Me.Label114.Top = 2.625!
        Me.InitializeComponentPart2
        Me.InitializeComponentPart3
        Me.InitializeComponentPart4
        Me.InitializeComponentPart5
        Me.InitializeComponentPart6
        Me.InitializeComponentPart7
        Me.InitializeComponentPart8
    End Sub
End Class
