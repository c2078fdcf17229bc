''' <summary>
''' ActiveReports section report: the constructor runs InitializeComponent, and the FetchData
''' handler is empty.
''' </summary>
Public Class CertificateReport_DradaBex_RegularSchedule

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CertificateReport_DradaBex_RegularSchedule_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

    End Sub
End Class
