' Reformats each fetched record's phone, county and address fields into print-ready values, and
' hides the group footer when only the first page is requested.
Imports CAREWeb.Utilities
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST115_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The extension follows a space even when empty, leaving a trailing space.
        Fields("AgencyPhone").Value = FormatField(Fields("AgencyPhone").Value, "PhoneNumber") & " " & Fields("AgencyExtension").Value

        Fields("County").Value = Fields("County").Value.ToString().ToUpper()
        Fields("CityStateZip").Value = FixCityStateZip(Fields("FamCity").Value, Fields("FamState").Value, Fields("ZipCode").Value, False)
        Fields("LocalAgencyCityStateZip").Value = FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' Hyphens are stripped here before the next line reads the hearing ZIP, so this order
        ' matters.
        Fields("HearingZipCode").Value = StripChar("-", DefaultIfEmpty(Fields("HearingZipCode").Value, ""))
        Fields("HearingAgencyCityStateZip").Value = FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' Unlike the other address lines, the agency line passes True as FixCityStateZip's last
        ' argument.
        Fields("AgencyCityStateZip").Value = FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, True)


    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        If Parameters("_FirstPageOnly").Value Then
            GroupFooter1.Visible = False
        End If
    End Sub

End Class
