' Declares the control fields of a GrapeCity ActiveReports section report: labels, text boxes,
' lines, shapes and one barcode, all typed from the SectionReportModel namespace. The file holds
' no logic, only fields of the partial class, so the controls are created, placed and filled by
' other members of the class. Each field is Private and declared WithEvents, which lets any method
' of the class subscribe to that control's events through a Handles clause. Until something
' assigns them, the fields are Nothing.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_LandeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label701 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label732 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Seven text boxes with the Reg prefix, one per weekday, declared in the order Sun, Tue, Thu,
    ''' Sat, then Mon, Wed, Fri. Code that needs a given day must go by the field name, not by
    ''' declaration position.
    ''' </summary>
    Private WithEvents txtTotalRegSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalRegFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A second set of seven weekday text boxes with the Vac prefix, declared in the same Sun, Tue,
    ''' Thu, Sat, Mon, Wed, Fri order as the Reg set. Keep the two sets matched when adding or
    ''' renaming a day.
    ''' </summary>
    Private WithEvents txtTotalVacSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalVacFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This text box is separate from the txtRegularLabel and txtRegularRate pair declared further
    ''' down.
    ''' </summary>
    Private WithEvents txtRegularRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line784 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line785 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line788 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label796 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The regular label and rate text boxes here and the vacation label and rate text boxes two
    ''' lines below use the same naming pattern. Keep the two pairs matched when changing either
    ''' one.
    ''' </summary>
    Private WithEvents txtRegularLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text806 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' This is the only Barcode control in the class. Its type comes from SectionReportModel, not
    ''' from a general barcode library.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    ''' <summary>
    ''' A Shape control, like Box445 and Box665. The same Shape type covers all three.
    ''' </summary>
    Private WithEvents shpGray As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' The day-of-month, calendar-date and has-service text boxes are declared together with the
    ''' grid lines around them. Their contents are set outside this file.
    ''' </summary>
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line775 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line777 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line789 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Start and stop date text boxes, each declared right before a Label field. Only the text
    ''' boxes hold values; the labels beside them are separate controls.
    ''' </summary>
    Private WithEvents txtScheduleStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label684 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtScheduleStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label686 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line687 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line693 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line695 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line698 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label756 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label757 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line764 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line765 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line766 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label769 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label770 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label771 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text778 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label779 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line790 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line793 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line811 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The last three Line fields are declared after all the labeled controls. As with every field
    ''' here, the declaration order says nothing about where the line is drawn on the page.
    ''' </summary>
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line791 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
