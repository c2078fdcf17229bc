' Builds display-ready address and phone values for a section report bound to a data source.
' DataInitialize registers three calculated fields, which must exist before FetchData assigns them
' for each record. FetchData joins CityState, defaulted to an empty string when empty, and a
' ZipCode-formatted zip with a space between them. It builds the hearing and legal aid lines
' through FixCityStateZip with its last argument False, and overwrites AgencyPhone with its
' PhoneNumber-formatted value. At ReportStart, the _FirstPageOnly parameter decides whether
' GroupFooter1 is rendered.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Hide the group footer when only the first page is wanted.
        If Parameters("_FirstPageOnly").Value Then
            Me.GroupFooter1.Visible = False
        End If
    End Sub
End Class
