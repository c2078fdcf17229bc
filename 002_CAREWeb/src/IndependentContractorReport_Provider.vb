''' <summary>
''' Section report whose FetchData handler rewrites the provider zip code field for each fetched
''' record.
''' </summary>
Public Class IndependentContractorReport_Provider
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub IndependentContractorReport_Provider_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Overwrites the field in place, so anything bound to it gets the FormatField result.
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
    End Sub
End Class
