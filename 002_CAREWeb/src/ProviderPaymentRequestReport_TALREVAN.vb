' Defines an ActiveReports section report whose constructor runs InitializeComponent after base
' construction, and whose disposal is left entirely to the base report.
Imports System.Drawing.Printing
Imports CAREData
Imports GrapeCity.ActiveReports.Document.Section
Imports log4net

Partial Public Class ProviderPaymentRequestReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Adds no cleanup of its own and forwards the disposing flag unchanged to the base
        ' SectionReport.
        MyBase.Dispose(disposing)
    End Sub

End Class
