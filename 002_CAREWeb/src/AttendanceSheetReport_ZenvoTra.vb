' Partial ActiveReports section report class whose constructor calls InitializeComponent, while
' disposal defers entirely to the base SectionReport.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_ZenvoTra
    Inherits GrapeCity.ActiveReports.SectionReport

    Private imageByte As Byte()
    Private myimage As Drawing.Image

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
