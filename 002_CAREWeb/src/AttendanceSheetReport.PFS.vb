' Builds attendance sheets as an ActiveReports section report: each fetched record has its raw
' agency, provider, family, child and specialist fields combined or reformatted into display
' fields, a parameter decides once per run whether the ProviderIDHeader section shows, and each
' detail row is shaded by whether it has service.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Core.Document
Imports System.Web.UI.WebControls

Partial Public Class AttendanceSheetReport_PFS
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs per record, so derived fields such as FamilyName are filled before that row is laid
    ''' out.
    ''' </summary>
    Private Sub AttendanceSheetReport_PFS_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, FixNameEnum.LastCommaFirstNOTEscaped)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, FixNameEnum.LastCommaFirstNOTEscaped)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, FixNameEnum.FirstLast)
        ' Takes only the day number, so a date on the 15th gives 15.
        Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Fields("CalendarDate").Value))
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

    Private Sub AttendanceSheetReport_PFS_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Set once per run, not per group.
        Me.ProviderIDHeader.Visible = CBool(Parameters("_PrintSlipSheet").Value)

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Zero marks a row without service; the Else resets white, otherwise a gray row's color
        ' would carry into later rows.
        If txtHasService.Value = 0 Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
        End If


    End Sub

End Class
