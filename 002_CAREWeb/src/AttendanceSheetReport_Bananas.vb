' Defines part of a section-based ActiveReports report. It declares the labels, lines, text boxes,
' shape, barcode, check box and the group header and footer sections that lay out the sheet, plus
' a handler that registers the data fields the report reads. Each control is a field declared
' WithEvents, so any method with a Handles clause on it receives its events, such as a section's
' Format. The report raises DataInitialize once before it reads any records. That handler adds
' seven named fields to Fields, and a control whose DataField matches one of those names shows
' that field's value for each record.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class AttendanceSheetReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is a reference to an item the report renders inside one of its sections; where
    ''' it prints is set by its section and position, not by the number in its name.
    ''' </summary>
    Private WithEvents Label685 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line686 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line687 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line688 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Group headers and footers come in pairs. A header opens a band that repeats whenever its
    ''' grouping value changes, and its footer closes that band after the group's last record.
    ''' Nesting follows the order of the sections in the report, not the order of these
    ''' declarations.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' The footer that pairs with ProgramNameHeader is named ProgramDisplayFooter, so any Handles
    ''' clause or lookup for it must use that name.
    ''' </summary>
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Barcode1 draws its value as a barcode symbol rather than as readable text.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TimeHeaderID and TimeSheeIDFooter form another header and footer pair, and references must
    ''' use these exact spellings.
    ''' </summary>
    Private WithEvents TimeHeaderID As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TimeSheeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CheckBox1 draws a box whose checked state comes from its Checked property or from a bound
    ''' field value.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Because this runs before any record is read, the fields added here already exist when record
    ''' data is fetched. If they were added later, controls bound to these names would have no field
    ''' to read.
    ''' </summary>
    Private Sub AttendanceSheetReport_Bananas_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields are not taken from data source columns by this code. A value must be
        ' assigned to each field for every record before a control bound to that name can show it.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("DayOfMonthName")
        Me.Fields.Add("AgencyCityStateZip")
        ' This is the last of seven fields. Names are matched as text, so renaming one here must
        ' be matched in every control's DataField and in any code that sets that field's value.
        Me.Fields.Add("AgencyUse")

    End Sub

End Class
