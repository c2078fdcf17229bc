' Builds a child care invoice voucher report that shows a signature image and an agency logo, each
' read as bytes from a stored procedure. ReportStart loads both byte arrays. FetchData draws the
' logo and fills a computed phone field for each record. The page footer draws the signature. The
' image fields are set only in ReportStart, so the images appear only when its procedures return a
' row.
Imports System.Drawing

Partial Public Class PaymentInvoice_Voucher_ChildCareInvoiceReport

    Private imageByte As Byte()
    Dim logoByte As Byte()

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PaymentInvoice_Voucher_ChildCareInvoiceReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyPhonesFormatted")
    End Sub

    Private Sub PaymentInvoice_Voucher_ChildCareInvoiceReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("AgencyPhonesFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))

        ' Arrays of zero or one byte are skipped, so no image decode is attempted on them.
        If logoByte IsNot Nothing AndAlso logoByte.Length > 1 Then
            Dim imageLogo As Image = Image.FromStream(New System.IO.MemoryStream(logoByte))
            LogoImage.Image = imageLogo
        End If
    End Sub

    Private Sub PaymentInvoice_Voucher_ChildCareInvoiceReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Document.Printer.PrinterName = ""

        Dim ds As New DataSet
        Dim db As New CAREData.DatabaseUtilities()
        ds = db.ExecuteProcedureReturnDataSet("srptPaymentInvoice_Voucher_ChildCareInvoice_Signature")
        ' Only the first column of the first row is read; with no rows, imageByte stays Nothing
        ' and no signature is drawn.
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = ds.Tables(0).Rows(0).Item(0)
        End If

        Dim dsLogo As New DataSet
        Dim dbLogo As New CAREData.DatabaseUtilities()
        dsLogo = dbLogo.ExecuteProcedureReturnDataSet("srptAgencyLogo")
        If dsLogo.Tables(0).Rows.Count > 0 Then
            logoByte = dsLogo.Tables(0).Rows(0).Item(0)
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        If imageByte IsNot Nothing AndAlso imageByte.Length > 1 Then
            Dim imageCross As Image = Image.FromStream(New System.IO.MemoryStream(imageByte))
            txtAgencySignature.Image = imageCross
        End If


    End Sub

    Private Sub VoucherMonthYearFooter_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearFooter.Format

        ' Runs whenever this footer formats, so the 0.25 top margin applies to the pages that
        ' follow it.
        Me.PageSettings.Margins.Top = 0.25

    End Sub
End Class
