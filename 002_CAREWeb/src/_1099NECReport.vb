' Builds a section report that joins city, state and ZIP into one line for the agency and the
' provider on each record. It also sets whether the provider-ID header and footer show and break
' pages, based on the _PageBreak parameter.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class _1099NECReport

    Dim pageBreak As Boolean = False

    Private Sub _1099NECReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The calculated fields are registered here so FetchData can fill them for every record.
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub _1099NECReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
    End Sub

    Private Sub _1099NECReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        pageBreak = Parameters("_PageBreak").Value

        If (pageBreak) Then
            ProviderIDHeader.Visible = True
            ProviderIDFooter.Visible = True
            ' Starts a new page after each provider-ID group.
            ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Else
            ' A nonzero Mod result converts to True, so 3 shows the header (3 Mod 2 = 1) and 4
            ' hides it (0).
            ProviderIDHeader.Visible = txtGrandTotal.Value Mod 2
            ProviderIDFooter.Visible = txtGrandTotal.Value Mod 2
            ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End If

    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

    End Sub
End Class
