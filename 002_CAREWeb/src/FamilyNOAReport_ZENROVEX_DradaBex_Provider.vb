''' <summary>
''' Adds a calculated provider address field to the section report, registering it once at data
''' initialization and filling it for each fetched record.
''' </summary>
Public Class FamilyNOAReport_ZENROVEX_DradaBex_Provider

    Private Sub FamilyNOAReport_ZENROVEX_DradaBex_Provider_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DradaBex_Provider_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Joins street, city-state and the "ZipCode"-formatted zip with single spaces; needs the
        ' field added in DataInitialize.
        Me.Fields("ProviderCityStateZip").Value = Me.Fields("ProviderStreetAddress").Value & " " & Me.Fields("ProviderCityState").Value & " " & Utilities.FormatField(Me.Fields("ProviderZip").Value, "ZipCode")
    End Sub

End Class
