Partial Public Class AttendanceSheetReport_ZalveVex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents TimeSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents TimeSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label518 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label582 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label593 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label525 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label517 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label524 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line512 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line513 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line514 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line516 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line520 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line527 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line590 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line592 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line418 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line584 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line588 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line598 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
