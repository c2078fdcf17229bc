' Shapes data for a notice section report: at start it may hide the footer, and for each fetched
' record it builds combined city, state and zip fields and reformats zip and phone fields in place
' before bound controls read them.
Imports CAREData

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
    Inherits SectionReport


    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When the _FirstPageOnly parameter is true, the NOAFooter section is hidden for the whole
        ' run.
        If Me.Parameters("_FirstPageOnly").Value Then
            NOAFooter.Visible = False
        End If
    End Sub


    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Empty CityState or ZipCode parts fall back to an empty string and are joined by one
        ' space.
        Me.Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Me.Fields("ZipCode").Value, ""), "ZipCode")
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        ' Overwrites the source field in place, so the raw value is gone for the rest of this
        ' record.
        Me.Fields("ProviderZipCode1").Value = Utilities.FormatField(Me.Fields("ProviderZipCode1").Value, "ZipCode")
        Me.Fields("ProviderZipCode2").Value = Utilities.FormatField(Me.Fields("ProviderZipCode2").Value, "ZipCode")
        Me.Fields("ProviderZipCode3").Value = Utilities.FormatField(Me.Fields("ProviderZipCode3").Value, "ZipCode")
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub


End Class
