' ActiveReports section report; building it runs InitializeComponent, and disposing it is left to
' the base SectionReport.
Imports CAREData
Imports CareUtilities
Imports GrapeCity.ActiveReports.Document
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private regularWeekdayValue As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This class frees nothing itself, so all cleanup happens in SectionReport's Dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
