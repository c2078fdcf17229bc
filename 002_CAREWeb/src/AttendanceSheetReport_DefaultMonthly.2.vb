' Shades an ActiveReports section report of monthly attendance rows and fills display fields for
' each row. DataInitialize registers the derived fields, and FetchData then fills them for each
' record from the raw name, date and address columns. ReportStart shows or hides the slip-sheet
' header from a parameter before any data is read. Detail_Format shades each row while it is laid
' out.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class AttendanceSheetReport_DefaultMonthly
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label651 As Label
    Private WithEvents Label652 As Label
    Private WithEvents Label653 As Label
    Private WithEvents Label654 As Label
    Private WithEvents Label658 As Label
    Private WithEvents Label659 As Label
    Private WithEvents Label660 As Label
    Private WithEvents Line661 As Line
    Private WithEvents Line662 As Line
    Private WithEvents Line663 As Line
    Private WithEvents Line664 As Line
    Private WithEvents Box665 As Shape
    Private WithEvents Label666 As Label
    Private WithEvents Box667 As Shape
    Private WithEvents Label669 As Label
    Private WithEvents Text86 As TextBox
    Private WithEvents Barcode1 As Barcode

    ''' <summary>
    ''' These fields must be registered here, before any record is fetched, because FetchData
    ''' assigns their values by name.
    ''' </summary>
    Private Sub AttendanceSheetReport_DefaultMonthly_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize

        Fields.Add("FamilyName")
        Fields.Add("ProviderAddress")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")

    End Sub
    ''' <summary>
    ''' Runs once per record, replacing the phone values in place and building the combined fields
    ''' from the raw columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_DefaultMonthly_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        'Table Values
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        'FIELDS Values
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        ' Keeps only the day number: a CalendarDate on the 14th gives 14.
        Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Fields("CalendarDate").Value)
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' The parts are joined with single spaces, so an empty Address2 leaves two adjacent
        ' spaces.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

    End Sub

    Private Sub AttendanceSheetReport_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The group header prints only when _PrintSlipSheet is true.
        GroupHeader1.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A value of 0 shades the row gray. Any other value sets white again, because the same
        ' Detail section is formatted for every row.
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If


    End Sub
End Class
