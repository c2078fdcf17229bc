' Shows or hides memo, fee and registration-payment controls as report sections format, reading
' report parameters, checkbox states and field values. The two handlers share nothing but the
' controls they set.
Partial Public Class CertificateReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDFooter.Format

        ' The rate-over-RMR parameter wins over the co-pay one; in either branch exactly one of
        ' the two memos shows, picked by that branch's checkbox.
        If Me.Parameters("_RateExceedsRMR").Value Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf Me.Parameters("_NonZeroCoPay").Value Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' When the registration materials value defaults to zero, all four paid-by controls hide;
        ' any other amount shows them.
        If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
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

    Private Sub ScheduleIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ScheduleIDHeader.Format
        'Hide the creation date line
        lblCreationDate.Visible = Not txtCreationDate.Value Is DBNull.Value

        ' The fee boxes print in this header, before its detail: the family's fee type chooses them here.
        ' new field to show FullTimeFee & PartTimeFees based on FamilyFeeType

        If (Fields("FamilyFeeType").Value IsNot DBNull.Value) Then
            ' Type 0 shows both fees, 1 only full-time, any other value only part-time; a null
            ' type leaves both boxes unchanged.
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
