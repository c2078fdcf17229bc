' Fills five agency fields from the report's underscore-prefixed parameters: DataInitialize adds
' the fields, then FetchData copies each parameter in.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class PersonalRightsReport

    Private Sub PersonalRightsReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

        ' The fields are added here because ActiveReports raises DataInitialize before FetchData,
        ' which assigns them.
        Fields.Add("AgencyPhoneNumber")
        Fields.Add("AgencyName")
        Fields.Add("AgencyAddress")
        Fields.Add("AgencyCity")
        Fields.Add("AgencyZipCode")

    End Sub

    Private Sub PersonalRightsReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        ' Only the phone number and zip code go through Utilities helpers; the other three
        ' parameters are copied unchanged.
        Fields("AgencyPhoneNumber").Value = Utilities.FixPhoneFormat(Parameters("_AgencyPhoneNumber").Value)
        Fields("AgencyName").Value = Parameters("_AgencyName").Value
        Fields("AgencyAddress").Value = Parameters("_AgencyAddress").Value
        Fields("AgencyCity").Value = Parameters("_AgencyCity").Value
        Fields("AgencyZipCode").Value = Utilities.FormatField(Parameters("_AgencyZipCode").Value, "ZipCode")
    End Sub

End Class
