Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format

        ' The RMR case takes precedence. When both parameters are true, only chkAboveRMR decides
        ' and chkNonZeroCoPay is ignored. Every branch leaves exactly one of the two memos
        ' visible.
        If (CBool(Me.Parameters("_RateExceedsRMR").Value) = True) Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf (CBool(Me.Parameters("_NonZeroCoPay").Value) = True) Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' The four "paid by" controls are only ever hidden here. Nothing in this handler makes
        ' them visible again.
        If (Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0) Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        End If

    End Sub


    Private Sub ScheduleIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScheduleIDHeader.Format

        ' Only a database null hides the label. Any other value, including an empty one, leaves it
        ' shown.
        lblCreationDate.Visible = (txtCreationDate.Value) IsNot (DBNull.Value)

    End Sub

End Class
