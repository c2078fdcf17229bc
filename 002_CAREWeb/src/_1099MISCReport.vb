' A section report that adds combined city, state and zip fields for the agency and the provider
' and fills them for each record. On each detail format it shows or hides the provider ID header
' and footer according to the page-break parameter.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class _1099MISCReport
    Dim pageBreak As Boolean = False

    Private Sub _1099MISCReport_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' These fields are added here so that FetchData can assign them.
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub _1099MISCReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
    End Sub
    Private Sub _1099MISCReport_ReportStart(sender As System.Object, e As System.EventArgs) Handles Me.ReportStart


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The parameter is read again on every detail format.
        pageBreak = Me.Parameters("_PageBreak").Value

        If pageBreak = True Then
            ProviderIDHeader.Visible = True
            ProviderIDFooter.Visible = True
            ProviderIDFooter.NewPage = NewPage.After
        Else
            ' Visibility follows whether txtGrandTotal is odd: 3 Mod 2 gives 1, so the header
            ' shows, while 4 Mod 2 gives 0, so it hides.
            ProviderIDHeader.Visible = (txtGrandTotal.Value Mod 2)
            ProviderIDFooter.Visible = (txtGrandTotal.Value Mod 2)
            ProviderIDFooter.NewPage = NewPage.None

        End If
    End Sub
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
    End Sub


End Class
