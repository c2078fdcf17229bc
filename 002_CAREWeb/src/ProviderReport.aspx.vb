' Copies pCount1 into each group footer total, adds it to pCount2, and shows pCount2 as the
' report's grand total.
Option Explicit On

Partial Public Class ProviderReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub SortValueFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles SortValueFooter.Format
        Me.txtTotalByProviderType.Value = Me.pCount1.Value
        'Add each group total of unique providers to Grand total
        pCount2 += txtTotalByProviderType.Value
    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportFooter.Format
        ' Group footers format before this footer, so pCount2 already holds their sum.
        Me.txtReportTotal.Value = pCount2
    End Sub

End Class
