' Fills Text293 from the ChildName field each time a record is fetched, so it shows the current
' row's child.
Imports GrapeCity.ActiveReports

Partial Public Class ProviderNOAReport_GARNOBEX_Children

    Private Sub ProviderNOAReport_GARNOBEX_Children_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Text293.Value = Me.Fields("ChildName").Value
    End Sub
End Class
