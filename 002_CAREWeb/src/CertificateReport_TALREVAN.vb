' Partial ActiveReports section report class that declares one private string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private regularWeekdayValue As String

End Class
