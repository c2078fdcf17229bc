''' <summary>
''' Adds a calculated ChildName field, fills it for each fetched record from FirstName and LastName
''' through Utilities.FixName, and shows the page header when the report footer is formatted.
''' </summary>
Public Class PaymentValidationReport

    Private Sub PaymentValidationReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' Registered here, before any records are fetched, so that FetchData can assign it.
        Me.Fields.Add("ChildName")

    End Sub

    Private Sub PaymentValidationReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)
    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        Me.PageHeader1.Visible = True

    End Sub
End Class
