' Builds display-ready address and phone fields for a section report. DataInitialize registers
' calculated fields before any record is read, and FetchData fills them from each record's city,
' state and zip columns. ReportStart hides the group footer when the _FirstPageOnly parameter is
' true.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST113_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZip")
        Fields.Add("LocalLegalAidCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("AgencyCityStateZipFormatted")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST113_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Empty CityState or ZipCode values default to empty strings, so the joining space is
        ' always present. A record with no city still yields a leading space before the formatted
        ' zip.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")
        ' The legal aid and hearing addresses are assembled with the same helper and the same
        ' False argument.
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' AgencyPhone is overwritten in place with its formatted value for each record.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST113_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is converted with CType, so a string such as "True" also hides the
        ' footer.
        If (CType(Parameters("_FirstPageOnly").Value, Boolean) = True) Then
            GroupFooter1.Visible = False
        End If
    End Sub
End Class
