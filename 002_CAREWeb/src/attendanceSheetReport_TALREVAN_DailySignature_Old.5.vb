' Declares the controls of an ActiveReports section report as private fields of a partial class
' that inherits SectionReport. These are one Picture, several Labels, many Line shapes, and
' TextBoxes named txtTimeSheetID and lblHoliday1 to lblHoliday7. Every field is WithEvents, so any
' method in the class that names one of them in a Handles clause is wired to that control's
' events.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each field starts as Nothing until a control is assigned to it. With WithEvents, assigning a
    ''' new control to a field moves its Handles bindings to that control and unhooks them from the
    ''' previous one.
    ''' </summary>
    Private WithEvents Label257 As Label
    Private WithEvents Line260 As Line
    Private WithEvents Line262 As Line
    Private WithEvents Line265 As Line
    Private WithEvents Line267 As Line
    Private WithEvents Line268 As Line
    Private WithEvents Line269 As Line
    Private WithEvents Line270 As Line
    Private WithEvents Line271 As Line
    Private WithEvents Line273 As Line
    Private WithEvents Line383 As Line
    Private WithEvents Line384 As Line
    Private WithEvents Line387 As Line
    Private WithEvents Line391 As Line
    Private WithEvents Label398 As Label
    Private WithEvents Line100 As Line
    Private WithEvents Line6 As Line
    Private WithEvents Line1 As Line
    Private WithEvents Line2 As Line
    Private WithEvents Line3 As Line
    Private WithEvents Line4 As Line
    Private WithEvents Line5 As Line
    Private WithEvents Line7 As Line
    Private WithEvents Line8 As Line
    Private WithEvents Line9 As Line
    Private WithEvents Line10 As Line
    Private WithEvents Line11 As Line
    Private WithEvents Line12 As Line
    Private WithEvents Line13 As Line
    Private WithEvents Line14 As Line
    Private WithEvents Line15 As Line
    Private WithEvents Line16 As Line
    Private WithEvents Line17 As Line
    Private WithEvents Line18 As Line
    Private WithEvents Line19 As Line
    Private WithEvents Line20 As Line
    Private WithEvents Line21 As Line
    Private WithEvents Line22 As Line
    Private WithEvents Line23 As Line
    Private WithEvents Line24 As Line
    Private WithEvents Line25 As Line
    Private WithEvents Line26 As Line
    Private WithEvents Line27 As Line
    Private WithEvents Line28 As Line
    Private WithEvents Line29 As Line
    Private WithEvents Line30 As Line
    Private WithEvents Label215 As Label
    Private WithEvents Line266 As Line
    Private WithEvents Label433 As Label
    Private WithEvents Label222 As Label
    Private WithEvents Line439 As Line
    Private WithEvents Line440 As Line
    Private WithEvents Label445 As Label
    ''' <summary>
    ''' Image441 is typed as Picture, the section report model's image control, so code that uses it
    ''' must use Picture members rather than those of an Image type.
    ''' </summary>
    Private WithEvents Image441 As Picture
    Private WithEvents Line446 As Line
    Private WithEvents Line448 As Line
    Private WithEvents Line449 As Line
    Private WithEvents Line450 As Line
    Private WithEvents Line451 As Line
    Private WithEvents Line447 As Line
    Private WithEvents Line386 As Line
    Private WithEvents Line455 As Line
    Private WithEvents Line456 As Line
    Private WithEvents Line457 As Line
    Private WithEvents Line458 As Line
    Private WithEvents txtTimeSheetID As TextBox
    Private WithEvents Label460 As Label
    Private WithEvents Label461 As Label
    ''' <summary>
    ''' All seven lblHoliday fields are TextBox, not Label, despite their prefix, so code that reads
    ''' or sets them must use TextBox members.
    ''' </summary>
    Private WithEvents lblHoliday1 As TextBox
    Private WithEvents lblHoliday2 As TextBox
    Private WithEvents lblHoliday3 As TextBox
    Private WithEvents lblHoliday4 As TextBox
    Private WithEvents lblHoliday5 As TextBox
    Private WithEvents lblHoliday6 As TextBox
    Private WithEvents lblHoliday7 As TextBox
End Class
