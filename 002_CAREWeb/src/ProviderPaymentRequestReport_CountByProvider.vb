' Hooks the report's start event in this partial section report class to clear the document's
' printer name before the report is generated.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Aggregates
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel


''' <summary>
''' Summary description for ProviderPaymentRequestReport_CountByProvider.
''' </summary>
Partial Public Class ProviderPaymentRequestReport_CountByProvider

    ''' <summary>
    ''' ReportStart fires before report processing begins, so the printer name is set first.
    ''' </summary>
    Private Sub ProviderPaymentRequestReport_CountByProvider_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
    End Sub

End Class
