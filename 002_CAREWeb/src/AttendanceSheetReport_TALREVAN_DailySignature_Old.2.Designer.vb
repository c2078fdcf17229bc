Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box276 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box444 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label397 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySpecialistExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box331 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box332 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box336 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line291 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line292 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line293 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line295 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line296 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line297 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line298 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDay1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.txtDay27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line300 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line400 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line600 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line700 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line800 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line900 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line101 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line110 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line130 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line140 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line170 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line190 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line201 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line210 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line282 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2900 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3000 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label226 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label235 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label240 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line334 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line335 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line237 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line238 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line243 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line244 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label337 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line338 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSchoolName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSchoolTrack = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBeginningOfCollation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBenchMark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSafetyMark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTSCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndOfCollation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label201 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label203 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label255 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line265 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line267 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line270 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line271 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line383 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line384 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line387 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line391 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label433 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line439 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line440 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label445 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Image441 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line446 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line448 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line449 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line450 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line451 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line447 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line455 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line456 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line457 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line458 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label460 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label461 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHoliday1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHoliday31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDiv2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPremiumRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress1Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txttxtProviderCityStateZipHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeginningOfCollation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBenchMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSafetyMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTSCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndOfCollation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHoliday31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPremiumRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderNameHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txttxtProviderCityStateZipHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box276, Me.Box444, Me.Label397, Me.Label219, Me.txtFamilySpecialist, Me.Label96, Me.txtFamilySpecialistExtension, Me.Label98, Me.Box331, Me.Box332, Me.Box336, Me.Line290, Me.Line291, Me.Line292, Me.Line293, Me.Line295, Me.Line296, Me.Line297, Me.Line298, Me.txtDay1, Me.txtDay2, Me.txtDay3, Me.txtDay4, Me.txtDay5, Me.txtDay6, Me.txtDay7, Me.txtDay8, Me.txtDay9, Me.txtDay10, Me.txtDay11, Me.txtDay12, Me.txtDay13, Me.txtDay14, Me.txtDay15, Me.txtDay16, Me.txtDay17, Me.txtDay18, Me.txtDay20, Me.txtDay19, Me.txtDay21, Me.txtDay22, Me.txtDay31, Me.txtDay23, Me.txtDay25, Me.txtDay24, Me.txtDay26, Me.txtDay27, Me.txtDay28, Me.txtDay29, Me.txtDay30, Me.txtDate1, Me.txtDate2, Me.txtDate3, Me.txtDate4, Me.txtDate5, Me.txtDate6, Me.txtDate29, Me.txtDate7, Me.txtDate8, Me.txtDate9, Me.txtDate10, Me.txtDate11, Me.txtDate12, Me.txtDate13, Me.txtDate14, Me.txtDate15, Me.txtDate16, Me.txtDate17, Me.txtDate18, Me.txtDate19, Me.txtDate20, Me.txtDate21, Me.txtDate22, Me.txtDate23, Me.txtDate24, Me.txtDate25, Me.txtDate26, Me.txtDate27, Me.txtDate28, Me.txtDate30, Me.txtDate31, Me.Line200, Me.Line300, Me.Line400, Me.Line500, Me.Line600, Me.Line700, Me.Line800, Me.Line900, Me.Line101, Me.Line110, Me.Line120, Me.Line130, Me.Line140, Me.Line150, Me.Line160, Me.Line170, Me.Line180, Me.Line190, Me.Line201, Me.Line210, Me.Line220, Me.Line230, Me.Line240, Me.Line250, Me.Line261, Me.Line272, Me.Line282, Me.Line2900, Me.Line3000, Me.Label223, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.Label233, Me.Label234, Me.Label235, Me.Label239, Me.Label240, Me.Label241, Me.Label242, Me.Label245, Me.Label246, Me.Label247, Me.Label277, Me.Line334, Me.Line335, Me.Line237, Me.Line238, Me.Line243, Me.Line244, Me.Label337, Me.Line338, Me.Label274, Me.Label195, Me.Label183, Me.txtProviderName, Me.txtProviderAddress1, Me.txtProviderID, Me.txtProviderPhone, Me.txtProgramName, Me.txtChildID, Me.txtChildName, Me.Label17, Me.txtPrimaryParent, Me.Label19, Me.txtMonth, Me.txtDate, Me.txtChildAge, Me.Text89, Me.txtDOB, Me.txtProviderAPID, Me.txtProviderCityStateZip, Me.txtSchoolName, Me.Label89, Me.txtSchoolTrack, Me.Label91, Me.Label94, Me.txtProviderType, Me.txtStartDate, Me.txtStopDate, Me.txtFamilyID, Me.Label108, Me.txtBeginningOfCollation, Me.txtBenchMark, Me.txtSafetyMark, Me.txtTSCount, Me.txtLastPage, Me.txtEndOfCollation, Me.Label184, Me.txtSecondaryParent, Me.Label186, Me.Label187, Me.Label188, Me.Label189, Me.Label190, Me.Label191, Me.Label601, Me.Label602, Me.Label607, Me.Label608, Me.Label609, Me.Label613, Me.Label614, Me.Label616, Me.Label192, Me.Label193, Me.Label194, Me.Label196, Me.Label197, Me.Label200, Me.Label201, Me.Label203, Me.Label204, Me.Label206, Me.Label207, Me.Label209, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label216, Me.Label217, Me.Label218, Me.Label220, Me.Label248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Label254, Me.Label255, Me.Label256, Me.Label257, Me.Line260, Me.Line262, Me.Line265, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line273, Me.Line383, Me.Line384, Me.Line387, Me.Line391, Me.Label398, Me.Line100, Me.Line6, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Label215, Me.Line266, Me.Label433, Me.Label222, Me.Line439, Me.Line440, Me.Label445, Me.Image441, Me.Line446, Me.Line448, Me.Line449, Me.Line450, Me.Line451, Me.Line447, Me.Line386, Me.Line455, Me.Line456, Me.Line457, Me.Line458, Me.txtTimeSheetID, Me.Label460, Me.Label461, Me.lblHoliday1, Me.lblHoliday2, Me.lblHoliday3, Me.lblHoliday4, Me.lblHoliday5, Me.lblHoliday6, Me.lblHoliday7, Me.lblHoliday8, Me.lblHoliday9, Me.lblHoliday10, Me.lblHoliday11, Me.lblHoliday12, Me.lblHoliday13, Me.lblHoliday14, Me.lblHoliday15, Me.lblHoliday16, Me.lblHoliday17, Me.lblHoliday18, Me.lblHoliday19, Me.lblHoliday20, Me.lblHoliday21, Me.lblHoliday22, Me.lblHoliday23, Me.lblHoliday24, Me.lblHoliday25, Me.lblHoliday26, Me.lblHoliday27, Me.lblHoliday28, Me.lblHoliday29, Me.lblHoliday30, Me.lblHoliday31, Me.txtDiv2, Me.Barcode1, Me.Label53, Me.Label67, Me.Label73, Me.Label76, Me.lblPremiumRate, Me.Label100, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.Picture1})
        Me.Detail.Height = 13.33333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Box276
        '
        Me.Box276.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Height = 1.25!
        Me.Box276.Left = 0!
        Me.Box276.Name = "Box276"
        Me.Box276.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box276.Tag = ""
        Me.Box276.Top = 9.833!
        Me.Box276.Width = 8.0!
        '
        'Box444
        '
        Me.Box444.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Box444.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Height = 0.5104167!
        Me.Box444.Left = 0!
        Me.Box444.Name = "Box444"
        Me.Box444.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box444.Tag = ""
        Me.Box444.Top = 2.427083!
        Me.Box444.Width = 7.989583!
        '
        'Label397
        '
        Me.Label397.Height = 0.05208333!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 3.114583!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "background-color: #FFFF99; color: White; font-size: 8pt; font-weight: bold; text-" &
    "align: center"
        Me.Label397.Tag = ""
        Me.Label397.Text = ""
        Me.Label397.Top = 2.958333!
        Me.Label397.Width = 1.104167!
        '
        'Label219
        '
        Me.Label219.Height = 0.15625!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 3.114583!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "background-color: #FFFF99; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: center"
        Me.Label219.Tag = ""
        Me.Label219.Text = "Provider initials"
        Me.Label219.Top = 3.010417!
        Me.Label219.Width = 1.114583!
        '
        'txtFamilySpecialist
        '
        Me.txtFamilySpecialist.DataField = "FamilySpecialistName"
        Me.txtFamilySpecialist.Height = 0.1458333!
        Me.txtFamilySpecialist.Left = 1.0!
        Me.txtFamilySpecialist.Name = "txtFamilySpecialist"
        Me.txtFamilySpecialist.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilySpecialist.Tag = ""
        Me.txtFamilySpecialist.Text = "FamilySpecialistName"
        Me.txtFamilySpecialist.Top = 10.94722!
        Me.txtFamilySpecialist.Width = 1.625!
        '
        'Label96
        '
        Me.Label96.Height = 0.1458333!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.1041667!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label96.Tag = ""
        Me.Label96.Text = "Family Specialist:"
        Me.Label96.Top = 10.94792!
        Me.Label96.Width = 0.8748333!
        '
        'txtFamilySpecialistExtension
        '
        Me.txtFamilySpecialistExtension.DataField = "FamilySpecialistExtension"
        Me.txtFamilySpecialistExtension.Height = 0.1458333!
        Me.txtFamilySpecialistExtension.Left = 3.114583!
        Me.txtFamilySpecialistExtension.Name = "txtFamilySpecialistExtension"
        Me.txtFamilySpecialistExtension.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.txtFamilySpecialistExtension.Tag = ""
        Me.txtFamilySpecialistExtension.Text = "FamilySpecialistExtension"
        Me.txtFamilySpecialistExtension.Top = 10.94792!
        Me.txtFamilySpecialistExtension.Width = 0.8024173!
        '
        'Label98
        '
        Me.Label98.Height = 0.1458333!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 2.8125!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label98.Tag = ""
        Me.Label98.Text = "Ext:"
        Me.Label98.Top = 10.94792!
        Me.Label98.Width = 0.2083333!
        '
        'Box331
        '
        Me.Box331.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Box331.Height = 5.822584!
        Me.Box331.Left = 3.104167!
        Me.Box331.Name = "Box331"
        Me.Box331.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box331.Tag = ""
        Me.Box331.Top = 4.010417!
        Me.Box331.Width = 2.25!
        '
        'Box332
        '
        Me.Box332.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Box332.Height = 5.813806!
        Me.Box332.Left = 7.521!
        Me.Box332.Name = "Box332"
        Me.Box332.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box332.Tag = ""
        Me.Box332.Top = 4.009!
        Me.Box332.Width = 0.4789996!
        '
        'Box336
        '
        Me.Box336.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Height = 2.21875!
        Me.Box336.Left = 0!
        Me.Box336.Name = "Box336"
        Me.Box336.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box336.Tag = ""
        Me.Box336.Top = 11.08333!
        Me.Box336.Width = 8.0!
        '
        'Line290
        '
        Me.Line290.Height = 5.811805!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
