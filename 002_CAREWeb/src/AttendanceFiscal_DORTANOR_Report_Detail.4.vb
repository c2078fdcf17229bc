' Defines part of an ActiveReports section report: the declarations of its text boxes, labels,
' shapes, lines and group sections, plus the handler that registers its data field names. The
' DataInitialize handler adds fifteen named fields to the report's Fields collection before any
' data is read. Controls and code that read or assign a field by one of these names depend on it
' having been registered here first. The names cover a title, a data source header, a semester, a
' date range, six month-end values, two enrollment figures and three subtotal labels.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control below is declared WithEvents, so any part of this partial class can handle its
    ''' events with a Handles clause rather than wiring them up with AddHandler.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A GroupHeader starts a new group each time the value of its DataField changes from one
    ''' record to the next. A GroupFooter closes a group, so its content is printed after the
    ''' records of that group.
    ''' </summary>
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The txtFilter text boxes are declared next to labels, and nothing in the code here sets
    ''' their text.
    ''' </summary>
    Private WithEvents txtFilterClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterAgencyOwned As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This header and footer pair forms a group section, with one description text box declared
    ''' with it.
    ''' </summary>
    Private WithEvents MentalHealthCareHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtMentalHealthCareDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MentalHealthCareFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

	''' <summary>
	''' DataInitialize is raised once, before the report reads its first record. Fields added here
	''' exist before any record is processed, so per-record code and bound controls can refer to
	''' them by name. Without this handler, those names would not be found in the Fields collection.
	''' </summary>
	Private Sub AttendanceFiscal_DORTANOR_Report_Detail_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		' Each Add call registers one field by name. Any code that reads or sets a field, or any
		' control bound to it, must use exactly the same name.
		Me.Fields.Add("ReportTitle")
		Me.Fields.Add("DataSourceHeader")
		Me.Fields.Add("Semester")
		Me.Fields.Add("DateRange")
		' Six month-end fields follow, numbered 1 to 6. If a report needs more month columns, it
		' needs more fields added here, because no other code shown creates them.
		Me.Fields.Add("Month1End")
		Me.Fields.Add("Month2End")
		Me.Fields.Add("Month3End")
		Me.Fields.Add("Month4End")
		Me.Fields.Add("Month5End")
		Me.Fields.Add("Month6End")
		' These two enrollment fields are registered in the same way as the others. Their values
		' have to be supplied per record, since nothing here sets them.
		Me.Fields.Add("CumulativeEnrollment")
		Me.Fields.Add("AdjustedDaysOfEnrollment")
		' Three subtotal label fields, numbered 1 to 3, are registered here. They give each
		' grouping level its own caption field.
		Me.Fields.Add("Group1_SubtotalLabel")
		Me.Fields.Add("Group2_SubtotalLabel")
		Me.Fields.Add("Group3_SubtotalLabel")

	End Sub

End Class
