' Builds an ActiveReports payment statement grouped by voucher month, provider, family and child.
' ReportStart loads the agency logo bytes once, and FetchData formats address and phone fields for
' each record and places the logo. Group header handlers reset or increment running sums and
' counts held in shared class fields, and the provider and month footers write those figures into
' text boxes, so the totals depend on providers nesting inside months and families inside
' providers.
Imports CAREData
Imports System.Drawing

Partial Public Class PaymentInvoice_Voucher_ChildCarePaymentStatementReport
    Private imageByte() As Byte

    ''' <summary>
    ''' Declared without types, so these are late-bound Objects; the Pv fields cover one provider
    ''' group and the Month fields one month group.
    ''' </summary>
    Dim PvSubtotal, PvFees, PvTotal, PvChildCnt, PVFamilyCnt, MonthSubtotal, MonthFees, MonthTotal, MonthPvCnt, MonthChildCnt, MonthFamilyCnt

    Private Sub PaymentInvoice_Voucher_ChildCarePaymentStatementReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("AgencyPhonesFormatted")
    End Sub

    Private Sub PaymentInvoice_Voucher_ChildCarePaymentStatementReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' For City "Reno" and State "NV" this gives "Reno,NV " followed by the formatted zip, with
        ' no space after the comma.
        Me.Fields("ProviderCityStateZip").Value = Me.Fields("City").Value & "," & Me.Fields("State").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("AgencyPhonesFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))
        If imageByte IsNot Nothing Then
            ' Skips empty or single-byte values so only a real image payload is decoded.
            If imageByte.Length > 1 Then
                Dim newImage As Image
                newImage = Image.FromStream(New IO.MemoryStream(imageByte))
                Me.LogoImage.Image = newImage
            End If
        End If
    End Sub

    Private Sub PaymentInvoice_Voucher_ChildCarePaymentStatementReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Me.Document.Printer.PrinterName = ""

        ' Only the first column of the first returned row is used as the logo.
        Dim dsLogoImage As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptAgencyLogo")
        If dsLogoImage.Tables(0).Rows.Count > 0 Then
            imageByte = dsLogoImage.Tables(0).Rows(0)(0)
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        If imageByte IsNot Nothing Then
            If imageByte.Length > 1 Then
                Dim newImage As Image
                newImage = Image.FromStream(New IO.MemoryStream(imageByte))
                newImage.Dispose()
            End If
        End If
    End Sub

    Private Sub VoucherMonthYearHeader_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearHeader.Format
        MonthSubtotal = 0
        MonthFees = 0
        MonthTotal = 0
        MonthChildCnt = 0
        MonthFamilyCnt = 0
        MonthPvCnt = 0
    End Sub

    Private Sub ProviderIDHeader_Format(sender As Object, e As EventArgs) Handles ProviderIDHeader.Format
        PvSubtotal = 0
        PvFees = 0
        PvTotal = 0
        PvChildCnt = 0
        PVFamilyCnt = 0
        ' Counted here, not reset per provider, so the month footer shows how many providers the
        ' month held.
        MonthPvCnt += 1
    End Sub

    Private Sub FamlyIDHeader_Format(sender As Object, e As EventArgs) Handles FamlyIDHeader.Format
        PVFamilyCnt += 1
        ' Runs once per family, so each family's payment source amounts enter the provider sums
        ' once, whatever its child count.
        PvSubtotal += txtSubtotal_PaymentSource.Value
        PvFees += txtFees_PaymentSource.Value
        PvTotal += txtTotal_PaymentSource.Value
    End Sub

    Private Sub ChildIDHeader_Format(sender As Object, e As EventArgs) Handles ChildIDHeader.Format
        PvChildCnt += 1
        txtFees_PaymentSource.Value = txtFees_PaymentSource.Value * -1
    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
        txtPvSubTotal.Value = PvSubtotal
        ' Fees are shown negated but rolled into the month unnegated; the month footer negates
        ' them again.
        txtPVFees.Value = PvFees * -1
        txtPvTotal.Value = PvTotal

        ' Must run before the next provider header zeroes the Pv fields.
        MonthSubtotal += PvSubtotal
        MonthFees += PvFees
        MonthTotal += PvTotal
        MonthChildCnt += PvChildCnt
        MonthFamilyCnt += PVFamilyCnt
    End Sub

    Private Sub VoucherMonthYearFooter_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearFooter.Format
        txtMonthSubtotal.Value = MonthSubtotal
        txtMonthFees.Value = MonthFees * -1
        txtMonthTotal.Value = MonthTotal
        txtMonthChildCnt.Value = MonthChildCnt
        txtMonthFamilyCnt.Value = MonthFamilyCnt
        txtMonthPvCnt.Value = MonthPvCnt
    End Sub

End Class
