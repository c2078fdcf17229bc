' Section report whose constructor calls InitializeComponent; it declares a detail section and two
' SQL parameter lists, both starting empty.
Partial Public Class EssentialWorkerReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Dim params As New List(Of System.Data.SqlClient.SqlParameter)
    Dim addParams As New List(Of System.Data.SqlClient.SqlParameter)

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposal is passed entirely to the base SectionReport.
        MyBase.Dispose(disposing)
    End Sub

End Class
