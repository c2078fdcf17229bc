' Declares the controls of a sectioned ActiveReports layout as private WithEvents fields: paired
' group headers and footers, text boxes, labels and rectangle shapes. Nothing here creates,
' positions or binds these objects. The class inherits SectionReport and only holds references
' that its own event handlers can reach through Handles clauses. A header and its matching footer
' open and close one group, and groups nest by the order the sections are added to the report, not
' by the order of these declarations.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail

    Inherits SectionReport

    ''' <summary>
    ''' In ActiveReports a GroupHeader starts a new group whenever the value of its DataField
    ''' changes, and the matching GroupFooter prints after the last record of that group, so totals
    ''' placed in a footer such as Group3_Footer cover exactly one group.
    ''' </summary>
    Private WithEvents Group3_Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Group3_Footer As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a different object moves any
    ''' Handles-bound handlers to the new object, and a field left as Nothing raises no events at
    ''' all.
    ''' </summary>
    Private WithEvents CertifiedHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CertifiedFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AgeGroupCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AgeGroupCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SpecialNeedsHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialNeedsFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CareTimeCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CareTimeCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCertified As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TANFHeader is declared between text boxes, but that has no effect on its place in the group
    ''' nesting, which depends only on the section order.
    ''' </summary>
    Private WithEvents TANFHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtTANF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TANFFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtAgeGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAdjustedDaysOfEnrollment As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAdjustmentFactor As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblHours As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEnrolledStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shape controls draw rectangles, ellipses or rounded rectangles and carry no data. No code
    ''' here ties boxChildName or boxHours to lblChildName or lblHours beyond the shared names.
    ''' </summary>
    Private WithEvents boxChildName As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents boxHours As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box276 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box282 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box283 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box284 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box285 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box286 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box287 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' txtMonth1End through txtMonth6End form a run of six month text boxes. Because they are
    ''' private, only code inside this class can set their Text or DataField.
    ''' </summary>
    Private WithEvents txtMonth1End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box294 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMonth2End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonth3End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonth4End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonth5End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonth6End As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box288 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box289 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box346 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents boxAdjustmentFactorSummary As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box333 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' The month totals use mixed names (txtTotalMonth1, txtTotal2, then txtMonth3Total onward). No
    ''' array or collection groups them, so code that touches all six must name each field.
    ''' </summary>
    Private WithEvents txtTotalMonth1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box334 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtTotal2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box336 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMonth3Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box338 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMonth4Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box340 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMonth5Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box342 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtMonth6Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box344 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtTotalCumulativeEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box348 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box349 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' An ActiveReports TextBox can compute running or group totals through its SummaryType and
    ''' SummaryGroup settings, with SummaryGroup naming a group header such as Group3_Header or
    ''' CareTimeCodeHeader.
    ''' </summary>
    Private WithEvents txtCalculatedRevenue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAdjustmentFactorSummary As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAdjustedDaysOfEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box365 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text366 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Box367 and the other numbered shapes and labels have no names that describe their role, so
    ''' search for the field name itself when changing the layout. Renaming any WithEvents field
    ''' also breaks every Handles clause that refers to it.
    ''' </summary>
    Private WithEvents Box367 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
