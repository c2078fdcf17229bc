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

        ' The four "paid by" controls are hidden here when there are no registration materials
        ' and shown again otherwise.
        If (Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0) Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        Else
            lblPaidByAgency.Visible = True
            chkPaidByAgency.Visible = True
            lblPaidByParent.Visible = True
            chkPaidByParent.Visible = True
        End If

    End Sub


    Private Sub ScheduleIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScheduleIDHeader.Format

        ' Only a database null hides the label. Any other value, including an empty one, leaves it
        ' shown.
        lblCreationDate.Visible = (txtCreationDate.Value) IsNot (DBNull.Value)

        ' The fee boxes print in this header, before its detail: the family's fee type chooses them here.
        ' A FamilyFeeType of 0 shows both fees, 1 shows only the full-time fee, and any other
        ' value shows only the part-time fee. A null value leaves both boxes as they were.
        If Fields("FamilyFeeType").Value IsNot System.DBNull.Value Then
            If Fields("FamilyFeeType").Value = 0 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = True
            ElseIf Fields("FamilyFeeType").Value = 1 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = False
            Else
                txtFullTimeFee.Visible = False
                txtPartTimeFee.Visible = True
            End If
        End If

    End Sub

End Class
