''' <summary>
''' Sets the report's labels and layout from its parameters: DataInitialize registers two calculated
''' fields, FetchData fills them for each record, and ReportStart applies summary mode and group
''' visibility.
''' </summary>
Public Class ARAgingReport

    Private Sub ARAgingReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("GroupName")
        Me.Fields.Add("GroupNameTotal")
    End Sub

    Private Sub ARAgingReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' A value of exactly 1 yields "Specialist"; 0 or any other value yields "Provider".
        Fields("GroupName").Value = IIf(Parameters("@criSortBySpecialist").Value = 1, "Specialist", "Provider")
        Fields("GroupNameTotal").Value = IIf(Parameters("@criSortBySpecialist").Value = 1, "Specialist Total:", "Provider Total:")

    End Sub

    Private Sub ARAgingReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        If Parameters("_Summary").Value Then
            ' Summary mode appends " Summary" to the title and hides the per-record Detail rows.
            lblTitle.Text = lblTitle.Text & " Summary"
            Detail.Visible = False
        End If

        'Show the group sections only when sorting by specialist
        GroupByProviderHeader.Visible = Parameters("@criSortBySpecialist").Value <> 0
        GroupByProviderFooter.Visible = Parameters("@criSortBySpecialist").Value <> 0


    End Sub

End Class
