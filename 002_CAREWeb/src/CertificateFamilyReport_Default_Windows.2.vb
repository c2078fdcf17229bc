' Shows or hides report controls based on the report's parameters. At report start it chooses the
' schedule, barcode, stop-date and title controls for the whole run. Each time a first-name footer
' is formatted, it chooses between the memo box and TextBox1 from that group's checkboxes.
Partial Public Class CertificateFamilyReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CertificateFamilyReport_Default_Windows_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Only a format value of exactly 1 counts as simplified; any other value hides the
        ' schedule fields.
        Dim IsSimplified As Boolean = Convert.ToByte(Me.Parameters("_CertificateFormat").Value) = 1

        txtSchedule.Visible = IsSimplified
        lblScheduleID.Visible = IsSimplified
        lnScheduleID.Visible = IsSimplified

        If IsSimplified Then
            ' Outside the simplified format the barcode keeps its designed visibility.
            txtBarcode.Visible = CBool(Me.Parameters("_CertificateBarcode").Value)
        End If

        If CBool(Me.Parameters("_CertificateHideScheduleStop").Value) = True Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' Value 1 shows the three certificate labels; any other value shows the three agreement
        ' labels instead.
        If Convert.ToByte(Me.Parameters("_ReportTitle").Value) = 1 Then
            lblCertificate.Visible = True
            lblCertificateNontransferrable.Visible = True
            lblCertificateRedeemable.Visible = True
            lblAgreement.Visible = False
            lblAgreementNontransferrable.Visible = False
            lblAgreementRedeemable.Visible = False
        Else
            lblCertificate.Visible = False
            lblCertificateNontransferrable.Visible = False
            lblCertificateRedeemable.Visible = False
            lblAgreement.Visible = True
            lblAgreementNontransferrable.Visible = True
            lblAgreementRedeemable.Visible = True
        End If
    End Sub

    Private Sub FirstNameFooter_Format(sender As Object, e As EventArgs) Handles FirstNameFooter.Format
        ' The RMR parameter takes precedence, so when it is set the co-pay checkbox is ignored; a
        ' checked box swaps the memo for TextBox1.
        If CType(Me.Parameters("_RateExceedsRMR").Value, Boolean) = True Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            TextBox1.Visible = chkAboveRMR.Checked
        ElseIf CType(Me.Parameters("_NonZeroCoPay").Value, Boolean) = True Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            TextBox1.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            TextBox1.Visible = False
        End If

    End Sub

    Private Sub FirstNameHeader_Format(sender As Object, e As EventArgs) Handles FirstNameHeader.Format


    End Sub

End Class
