' Fills combined address and phone fields for each record and, when the report runs with the
' first-page-only parameter, hides the group footer. FetchData runs per record, deriving display
' fields from raw ones; ReportStart runs once before any records are fetched.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The family line joins CityState and the formatted zip with one space.
        Me.Fields("FamilyCityStateZipCode").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)
        ' AgencyPhone is overwritten in place with its formatted value.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is used directly as the condition.
        If Me.Parameters.Item("_FirstPageOnly").Value Then
            ' hide this section
            Me.GroupFooter1.Visible = False
        End If
    End Sub

End Class
