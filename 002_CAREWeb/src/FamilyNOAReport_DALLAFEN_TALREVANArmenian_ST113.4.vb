' Builds display values for a section report: DataInitialize adds three calculated address fields,
' FetchData fills them from each record's city, state and zip fields and reformats the agency
' phone, and ReportStart hides GroupFooter1 when _FirstPageOnly is true.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

        ' Added in DataInitialize so they exist before FetchData assigns them.
        Fields.Add("FamilyCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The family line joins CityState and the formatted ZipCode with a space, unlike the two
        ' FixCityStateZip lines below.
        Fields("FamilyCityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' Overwrites AgencyPhone in place with its formatted value.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        If CBool(Parameters("_FirstPageOnly").Value) Then
            GroupFooter1.Visible = False
        End If

    End Sub

End Class
