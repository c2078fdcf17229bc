' Declares the controls and group sections of a GrapeCity ActiveReports section report, and
' registers five extra data fields when data initialization begins. The report engine raises
' DataInitialize before it reads any record, so the fields added there are already in the Fields
' collection when controls and group sections look up values by name. The controls are held as
' class fields so the class can refer to each one by name and attach handlers to its events.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets a method of this class handle a control's events with a Handles clause that
    ''' names the field; removing the keyword from a field breaks any such clause at compile time.
    ''' </summary>
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line191 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label518 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label618 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label703 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text208 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text209 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text212 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line214 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line218 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line642 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line643 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line644 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line646 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line648 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label650 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label651 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label652 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label654 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label658 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label659 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line661 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line662 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line663 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label201 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label204 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Six header and footer pairs are declared here, one pair per grouping. A group header starts
    ''' a new group each time the value of its DataField changes from one record to the next.
    ''' Records must therefore arrive sorted by those same keys, or one group will be split and
    ''' printed more than once.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' A CheckBox shows its Checked state instead of text, so any field bound to it has to yield a
    ''' value that converts to a Boolean.
    ''' </summary>
    Private WithEvents chkAbsenceCharge As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs once per report run, before the first record is fetched. Adding the fields here means
    ''' they exist before any control or group section reads a field by name; adding them after
    ''' fetching begins would leave bound controls with no field to read.
    ''' </summary>
    Private Sub AttendanceSheetReport_Beanstalk_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each Add creates an unbound field under the given name. The data source supplies no
        ' value for it, so the field stays empty unless code sets its Value as each record is
        ' fetched.
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("ReceivedBy")
        ' The field name is the only link to a control. A control shows this value only if its
        ' DataField holds the same name, so renaming the field here breaks that binding.
        Me.Fields.Add("AttendanceSheetMonth")
        ' There are two city-state-zip fields, one named with the Agency prefix. Keeping them
        ' separate means a control bound to one name never shows the value set for the other, even
        ' though both hold the same kind of formatted text.
        Me.Fields.Add("CityStateZipFormatted")
        Me.Fields.Add("AgencyCityStateZipFormatted")
    End Sub

End Class
