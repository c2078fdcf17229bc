' Produces the display values for an attendance sheet section report. DataInitialize registers the
' calculated fields, then FetchData fills them for each record from the raw data columns. Phone is
' reformatted in place rather than copied to a new field.
Imports System.Web
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceSheetReport_CCC

    Private Sub AttendanceSheetReport_CCC_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Registered before binding so FetchData can assign these names for each row.
        Fields.Add("ChildName")
        Fields.Add("TeacherName")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityZip")
        Fields.Add("AttendanceSheetDate")

    End Sub

    Private Sub AttendanceSheetReport_CCC_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("Phone").Value = Utilities.FormatField(Fields("Phone").Value, "PhoneNumber")
        fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        fields("TeacherName").Value = Utilities.FixName(Fields("TeacherFirstName").Value, Fields("TeacherLastName").Value, 1)

        fields("ProviderAddress").Value = Fields("Address1").Value & " " & Fields("Address2").Value

        fields("ProviderCityZip").Value = Fields("City").Value & " " & Fields("ZipCode").Value

        ' CalendarDate must be non-null and parse as a date under the current culture; the result
        ' reads "<short date> Attendance Sheet".
        fields("AttendanceSheetDate").Value = String.Format("{0} Attendance Sheet", Convert.ToDateTime(Fields("CalendarDate").Value.ToString()).ToShortDateString)

    End Sub

End Class
