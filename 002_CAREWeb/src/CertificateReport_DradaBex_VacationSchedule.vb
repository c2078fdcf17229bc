''' <summary>
''' Handles the report's FetchData event with an empty body, so each fetch leaves the fetched data
''' unchanged.
''' </summary>
Public Class CertificateReport_DradaBex_VacationSchedule
    Private Sub CertificateReport_DradaBex_VacationSchedule_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    End Sub

End Class
