Partial Class AttendanceSheetReport_ZennonoCDC
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByLastName As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByFirstName As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ScheduleMonthlyHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ScheduleMonthlyFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtMonthName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line476 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line482 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyFeeString As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtPrimarySpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtProgramDisplay As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line512 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line513 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line514 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line515 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line527 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents txtRegTue As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtRegThu As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtRegMon As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtRegWed As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtRegFri As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line611 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line

End Class
