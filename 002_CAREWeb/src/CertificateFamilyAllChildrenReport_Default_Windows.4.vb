' Sets up a certificate or agreement report from its parameters and decides, per group, which
' controls print. ReportStart runs once to build the text subreport, hide the stop-date controls
' on request, and choose between the certificate and agreement label sets. Each group footer's
' Format event then picks one of two memo boxes and shows or hides the paid-by controls.
Imports CDS
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section


Partial Public Class CertificateFamilyAllChildrenReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CertificateFamilyAllChildrenReport_Default_Windows_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The subreport is created on each run; its ReportEnd is bound through rpt_ReportEnd's
        ' Handles clause.
        certificateTextSubreport = New CertificateReport_Text()

        ' ReportTitle = 1 'Generate a Certificate 
        ' ReportTitle = 2 'Generate an Agreement 

        If CBool(Me.Parameters("_CertificateHideScheduleStop").Value) Then
            ' The stop-date label, value and line are hidden together so no empty slot is left.
            Me.lblStopDate.Visible = False
            Me.txtStopDate.Visible = False
            Me.lnStopDate.Visible = False
        End If

        ' A value of 1 shows the certificate labels; any other value, such as 2, shows the
        ' agreement labels.
        If Convert.ToByte(Me.Parameters("_ReportTitle").Value) = 1 Then
            Me.lblCertificate.Visible = True
            Me.lblCertificateNontransferrable.Visible = True
            Me.lblCertificateRedeemable.Visible = True

            Me.lblAgreement.Visible = False
            Me.lblAgreementNontransferrable.Visible = False
            Me.lblAgreementRedeemable.Visible = False
        Else

            Me.lblCertificate.Visible = False
            Me.lblCertificateNontransferrable.Visible = False
            Me.lblCertificateRedeemable.Visible = False

            Me.lblAgreement.Visible = True
            Me.lblAgreementNontransferrable.Visible = True
            Me.lblAgreementRedeemable.Visible = True

        End If

    End Sub

    Private Sub GroupIDFooter_Format(sender As Object, e As EventArgs) Handles GroupIDFooter.Format

        ' The RMR check outranks the co-pay check, and every branch leaves exactly one memo box
        ' visible. For example, with _RateExceedsRMR true and chkAboveRMR checked, txtMemoOverRMR
        ' shows and co-pay is never tested.
        If CBool(Me.Parameters("_RateExceedsRMR").Value) Then
            Me.txtMemo.Visible = Not chkAboveRMR.Checked
            Me.txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf CBool(Me.Parameters("_NonZeroCoPay").Value) Then
            Me.txtMemo.Visible = Not chkNonZeroCoPay.Checked
            Me.txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            Me.txtMemo.Visible = True
            Me.txtMemoOverRMR.Visible = False
        End If

        ' Visibility is set in both branches because these controls persist from one group's
        ' footer to the next.
        If Utilities.DefaultIfEmpty(Me.txtRegistrationMaterials.Value, 0) = 0 Then
            Me.lblPaidByAgency.Visible = False
            Me.chkPaidByAgency.Visible = False
            Me.lblPaidByParent.Visible = False
            Me.chkPaidByParent.Visible = False
        Else
            Me.lblPaidByAgency.Visible = True
            Me.chkPaidByAgency.Visible = True
            Me.lblPaidByParent.Visible = True
            Me.chkPaidByParent.Visible = True
        End If

    End Sub

    Private Sub rpt_ReportEnd(sender As Object, e As EventArgs) Handles certificateTextSubreport.ReportEnd

    End Sub

End Class
