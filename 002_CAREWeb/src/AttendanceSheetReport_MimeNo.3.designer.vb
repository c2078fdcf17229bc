Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_MimeNo
	Inherits GrapeCity.ActiveReports.SectionReport

	Private WithEvents Line499 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line500 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label600 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line603 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line604 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label676 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
