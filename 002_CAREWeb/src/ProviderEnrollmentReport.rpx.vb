' Shows actual-over-max enrollment in the footer, or a warning when totals are inconsistent or any
' detail row lacked a maximum.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProviderEnrollmentReport
    Private providerMaxEnrollTotal As Integer = 0
    Private providerActualEnrollTotal As Integer = 0
    Private incorrectData As Integer = 0

    Private Sub ProviderEnrollmentReport_Format(sender As Object, e As EventArgs) Handles ReportFooter1.Format
        providerMaxEnrollTotal = CType(txtmaxEnrollTotal.Value, Integer)
        providerActualEnrollTotal = CType(txtActualEnrollTotal.Value, Integer)
        ' A zero maximum is rejected to avoid dividing by zero; for example, actual 45 and max 60
        ' gives 0.75.
        If (providerMaxEnrollTotal <> 0 And providerMaxEnrollTotal >= providerActualEnrollTotal And incorrectData <> 1) Then
            txtTotalEnrollmentPercent.Value = CDec(providerActualEnrollTotal) / CDec(providerMaxEnrollTotal)
        Else
            txtTotalEnrollmentPercent.Value = "[Enrollment totals are not correct]"
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Detail rows format before the footer and the flag is never cleared, so one flagged row
        ' suppresses the ratio.
        If (EnrollmentCount.Value = "[Need Max Enrollment]") Then
            incorrectData = 1
        End If
    End Sub
End Class
