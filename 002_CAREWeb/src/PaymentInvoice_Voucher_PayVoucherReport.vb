' Builds a payment-voucher section report that copies the _ReportTitle parameter into a calculated
' ReportTitle field on every record fetch and, in each month-year footer, shows that title with "
' Summary" appended.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class PaymentInvoice_Voucher_PayVoucherReport

    Private Sub PaymentInvoice_Voucher_PayVoucherReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registered here so FetchData can assign it.
        Fields.Add("ReportTitle")
    End Sub
    Private Sub PaymentInvoice_Voucher_PayVoucherReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim ReportTitle As String = Parameters("_ReportTitle").Value
        Fields("ReportTitle").Value = ReportTitle
    End Sub
    Private Sub PaymentInvoice_Voucher_PayVoucherReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Document.Printer.PrinterName = ""
    End Sub

    Private Sub VoucherMonthYearFooter_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearFooter.Format
        ' For example, a title of "Vouchers" yields "Vouchers Summary".
        txtReportTitleSummary.Value = txtReportTitle.Text & " Summary"
    End Sub
End Class
