' Section report that adds two extra fields when its data initializes, then on each fetched row
' may make the group footer start a new page after it.
Imports GrapeCity.ActiveReports

Public Class ProviderNonOpDaysReport

    Private Sub ProviderNonOpDaysReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("EntryUserName")
        Fields.Add("UpdateUserName")
    End Sub

    Private Sub ProviderNonOpDaysReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Checked on every fetched row, and nothing here resets NewPage, so once the parameter is
        ' true the setting stays.
        If CBool(Me.Parameters.Item("_ProviderPageBreak").Value) Then
            GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If
    End Sub

End Class
