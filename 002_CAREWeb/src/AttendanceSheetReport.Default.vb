' Builds an ActiveReports section report of attendance sheets from a bound data source.
' DataInitialize registers five calculated fields before any data is read, and FetchData fills
' them for each record while reformatting phone and zip values in place. ReportStart decides once,
' from a report parameter, whether the provider ID group header prints. Detail_Format then shades
' each detail row according to a text box value bound to that record.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label650 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label651 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label652 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label653 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label654 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label658 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label659 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label660 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line661 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line662 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line663 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label666 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box667 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Paired header and footer sections for the report's grouping levels; in this code, only
    ''' ProviderIDHeader has its visibility set at run time.
    ''' </summary>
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
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents TimesheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TimesheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Adds unbound fields that are not supplied by the data source, so FetchData can assign to
    ''' them by name for every record.
    ''' </summary>
    Private Sub AttendanceSheetReport_Default_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")
    End Sub

    ''' <summary>
    ''' Runs once per record, before the record's sections are formatted, so controls bound to these
    ''' fields show the reformatted or combined values.
    ''' </summary>
    Private Sub AttendanceSheetReport_Default_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Overwrites the raw field values with formatted ones, so any later code reading
        ' AgencyPhone or ProviderPhone for this record sees the formatted text.
        Fields.Item("AgencyPhone").Value = Utilities.FormatField(Fields.Item("AgencyPhone").Value, "PhoneNumber")
        Fields.Item("ProviderPhone").Value = Utilities.FormatField(Fields.Item("ProviderPhone").Value, "PhoneNumber")

        ' Combines separate first and last name columns into the calculated name fields; family
        ' and child names pass 2 as the third argument while the specialist name passes 0.
        Fields.Item("FamilyName").Value = Utilities.FixName(Fields.Item("FamilyFirstName").Value, Fields.Item("FamilyLastName").Value, 2)
        Fields.Item("ChildName").Value = Utilities.FixName(Fields.Item("ChildFirstName").Value, Fields.Item("ChildLastName").Value, 2)
        Fields.Item("SpecialistName").Value = Utilities.FixName(Fields.Item("SpecialistFirstName").Value, Fields.Item("SpecialistLastName").Value, 0)
        ' Keeps only the day number of CalendarDate, so a date on the 15th of any month gives 15;
        ' CDate throws if the value cannot be converted to a date.
        Fields.Item("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Fields.Item("CalendarDate").Value))
        ' Merges the agency's city, state and zip columns into a single calculated field for
        ' display.
        Fields.Item("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields.Item("AgencyCity").Value, Fields.Item("AgencyState").Value, Fields.Item("AgencyZipCode").Value, False)

        ' Formats the provider zip code in place, in the same way as the phone fields above.
        Fields.Item("ProviderZipCode").Value = Utilities.FormatField(Fields.Item("ProviderZipCode").Value, "ZipCode")

    End Sub

    Private Sub AttendanceSheetReport_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Read once before any data is processed, so the header is shown or hidden for the whole
        ' report run; CBool throws if the parameter value cannot be converted to a Boolean.
        ProviderIDHeader.Visible = CBool(Parameters.Item("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A value of 0 marks a record without a service and shades its row gray; the Else branch
        ' resets the colour to white because the same Detail section is formatted again for each
        ' record, so without it gray would carry over to the rows that follow.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
    End Sub

End Class
