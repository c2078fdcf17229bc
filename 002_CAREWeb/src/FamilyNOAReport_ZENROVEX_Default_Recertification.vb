' Declares the labels, text boxes, check boxes and lines of an ActiveReports section report as
' private WithEvents fields. Each field is Nothing until an instance is assigned to it. Being
' private, each can be reached only from inside this class, across all of its partial
' declarations. Because they are WithEvents, any method in the class whose Handles clause names
' one of these fields is wired to that control's events automatically whenever the field is
' assigned.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Assigning a new object to any WithEvents field detaches Handles-based handlers from the
    ''' control it held before and attaches them to the new one, so events always follow whichever
    ''' control the field currently holds.
    ''' </summary>
    Private WithEvents Label547 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label548 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label555 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label559 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The TextBox fields are named after what they show, such as agency address, phone and fee
    ''' policy, while most Label fields have only numbered names; none of these declarations binds a
    ''' field to a data column or a text value.
    ''' </summary>
    Private WithEvents AgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyFeesPolicy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPrograms As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Need status, eligibility, family size, family income and part-time rate are each declared
    ''' twice, once under a Previous name and once under a Current name, so adding, renaming or
    ''' removing one side of a pair breaks that matching.
    ''' </summary>
    Private WithEvents TxtPreviousNeedStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentNeedStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPreviousEligibility As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentEligibility As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentFamilyIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPreviousFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPreviousFamilyIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so this field resolves whether it is written
    ''' txtPreviousPartTimeRate or TxtPreviousPartTimeRate, and no other field may be declared whose
    ''' name differs from it only by case.
    ''' </summary>
    Private WithEvents txtPreviousPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line fields are drawn rules on the page and carry no text or data.
    ''' </summary>
    Private WithEvents Line567 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These two FeeHeader fields are separate controls from TxtFamilyFeeEffectiveDate, so a value
    ''' set on that field does not appear in either of these, or the reverse.
    ''' </summary>
    Private WithEvents txtFamilyID_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' CheckBox fields hold a checked state rather than text, and their numbered names say nothing
    ''' about what each box stands for.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label339 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label438 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This second run of CheckBox fields is declared apart from the first, but it has the same
    ''' type and behaves the same way.
    ''' </summary>
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These three Line fields are independent controls, so moving or hiding one leaves the other
    ''' two unchanged.
    ''' </summary>
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTrackingNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label490 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
