Partial Public Class CertificateFamilyReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

  Private Sub CertificateFamilyReport_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    ' Only a format value of 1 counts as a template; Convert.ToByte throws for values outside 0 to
    ' 255.
    Dim isTemplate As Boolean = Convert.ToByte(Parameters("_CertificateFormat").Value) = 1
    txtSchedule.Visible = isTemplate
    lblScheduleID.Visible = isTemplate
    lnScheduleID.Visible = isTemplate

    ' Set visibility of the certificate barcode and schedule stop date fields based on the
    ' Parameters available to all reports

    If isTemplate Then
      ' Outside template mode the barcode keeps its designed visibility.
      txtBarcode.Visible = CBool(Parameters("_CertificateBarcode").Value)
    End If

    ' This only hides the fields; when false, the stop date fields keep their designed visibility.
    If CBool(Parameters("_CertificateHideScheduleStop").Value) Then
      lblStopDate.Visible = False
      txtStopDate.Visible = False
      lnStopDate.Visible = False
    End If

    ' Select which version of the heading to print. Because this is printed at the very top of the certficiate
    ' and all other fields of the certificate report are positioned relatively to the title, ForceNewPage cannot
    ' be toggled on and off.
    If Convert.ToByte(Parameters("_ReportTitle").Value) = 1 Then ' Certficate
      lblCertificate.Visible = True
      lblCertificateNontransferrable.Visible = True
      lblCertificateRedeemable.Visible = True
      lblAgreement.Visible = False
      lblAgreementNontransferrable.Visible = False
      lblAgreementRedeemable.Visible = False
    Else                                  ' Agreement
      ' Any title value other than 1 gets the agreement wording.
      lblCertificate.Visible = False
      lblCertificateNontransferrable.Visible = False
      lblCertificateRedeemable.Visible = False
      lblAgreement.Visible = True
      lblAgreementNontransferrable.Visible = True
      lblAgreementRedeemable.Visible = True
    End If
  End Sub

  Private Sub FirstNameFooter_Format(sender As Object, e As EventArgs) Handles FirstNameFooter.Format
      ' A rate above the standard maximum takes precedence, so when that parameter is set the
      ' co-payment flag is never consulted. In every branch exactly one of txtMemo and TextBox1
      ' shows, chosen by this footer's checkbox.
      If CBool(Parameters("_RateExceedsRMR").Value) Then
        txtMemo.Visible = Not chkAboveRMR.Checked
        Me.TextBox1.Visible = chkAboveRMR.Checked
      Else
        If CBool(Parameters("_NonZeroCoPay").Value) Then
          txtMemo.Visible = Not chkNonZeroCoPay.Checked
          Me.TextBox1.Visible = chkNonZeroCoPay.Checked
        Else
          ' With neither flag set, the memo always prints and TextBox1 stays hidden.
          txtMemo.Visible = True
          Me.TextBox1.Visible = False
        End If
      End If
    End Sub

End Class
