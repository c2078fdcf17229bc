' Handles Format events for this ActiveReports section report's detail and first group header; the
' detail handler tests each row's InvoiceDate field for Nothing.
Imports CAREWeb
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Global.DrataDor
Public Class FamilyPaymentPlanReport_Detail

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Fields holds the current record's values, so this test runs once for each detail row as
        ' ActiveReports lays it out.
        If Fields("InvoiceDate").Value Is Nothing Then

        Else

        End If


    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

    End Sub

End Class
End Namespace
