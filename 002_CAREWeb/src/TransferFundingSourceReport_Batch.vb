' Totals parent fees and vouchers per group and for the whole report while ActiveReports formats
' its sections. The group header clears the subtotals, each detail row adds to them, and the group
' footer shows them and adds them to the grand totals, so the code relies on that
' header-detail-footer order.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Summary description for TransferFundingSourceReport_Batch.
''' </summary>
Partial Public Class TransferFundingSourceReport_Batch

    ''' <summary>
    ''' Grand totals are never reset, so they span every group.
    ''' </summary>
    Dim FamilyFeeTotal As Decimal = 0D
    Dim VoucherTotal As Decimal = 0D
    Dim FamilyFeeSubTotal As Decimal = 0D
    Dim VoucherSubTotal As Decimal = 0D


    Private Sub TransferFundingSourceReport_Batch_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Runs per fetched record, so the header shows the latest record's month, year and fiscal
        ' year.
        txtMonthYearHeader.Value = Me.Fields("ReportMonth").Value & ", " & Me.Fields("ReportYear").Value & " for FY " & Me.Fields("FiscalYear").Value

    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

        FamilyFeeSubTotal = 0D
        VoucherSubTotal = 0D

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        FamilyFeeSubTotal += txtParentFee.Value
        VoucherSubTotal += txtVoucherTotal.Value

    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format

        txtParentFeeSubTotal.Value = FamilyFeeSubTotal
        txtVoucherSubTotal.Value = VoucherSubTotal

        FamilyFeeTotal += FamilyFeeSubTotal
        VoucherTotal += VoucherSubTotal

    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format

        ' Shows totals accumulated by every group footer.
        txtFamilyFeeReportTotal.Value = FamilyFeeTotal
        txtVoucherReportTotal.Value = VoucherTotal

    End Sub

End Class
