' Reads one binary value from a stored procedure when the report starts and keeps it in a field
' that the page footer decodes as an image on each formatting pass. The report footer fills a date
' label from today's date.
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports CAREData

Public Class PaymentInvoice_Voucher_ChildCarePaymentListReport
    Dim imageByte() As Byte

    Private Sub PaymentInvoice_Voucher_ChildCarePaymentListReport_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim db As New DatabaseUtilities

        Document.Printer.PrinterName = ""
        Dim aParameter() As SqlParameter = {}
        Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("srptPaymentInvoice_Voucher_ChildCareInvoice_Signature", aParameter)

        ' With no rows the field stays Nothing, so the page footer skips its image work.
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = DirectCast(ds.Tables(0).Rows(0)(0), Byte())
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        If imageByte IsNot Nothing Then
            ' A byte array of length zero or one is treated as holding no image.
            If imageByte.Length() > 1 Then
                Dim ImageFromDatabase As Image
                Using ms As New MemoryStream(imageByte)
                    ImageFromDatabase = Image.FromStream(ms)
                    ImageFromDatabase.Dispose()
                End Using
            End If
        End If

    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        ' Builds the text as the weekday name, the full month name, the day and the year.
        lbldate.Value = DateTime.Today.DayOfWeek.ToString + ", " + MonthName(DateTime.Today.Month) + " " + DateTime.Today.Day.ToString + ", " + DateTime.Today.Year.ToString
    End Sub

End Class
