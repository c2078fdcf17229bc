' At report start, the first cell returned by a stored procedure is kept as bytes in a shared
' field, which the page footer's format handler reads each time the footer is formatted.
Imports System.IO
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class PaymentInvoice_Voucher_MonthlyProgramSummaryReport
    ''' <summary>
    ''' Stays Nothing when the procedure returns no rows.
    ''' </summary>
    Dim imageByte As Byte()

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PaymentInvoice_Voucher_MonthlyProgramSummaryReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
        Dim ds As DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptPaymentInvoice_Voucher_ChildCareInvoice_Signature")

        ' Only the first row's first column is used; an empty table leaves the field unset.
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = CType(ds.Tables(0).Rows(0).Item(0), Byte())
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' Skips footer work when there are no bytes or only one byte.
        If Not imageByte Is Nothing AndAlso imageByte.Length > 1 Then
            Using stream As New MemoryStream(imageByte), image As System.Drawing.Image = System.Drawing.Image.FromStream(stream)
            End Using
        End If
    End Sub

End Class
