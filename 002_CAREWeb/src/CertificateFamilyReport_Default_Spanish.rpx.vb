' In the group footer, decides which of two memo text boxes shows and whether the paid-by-agency
' and paid-by-parent labels and checkboxes appear, based on report parameters and the group's
' values.
Imports GrapeCity.ActiveReports

Partial Public Class CertificateFamilyReport_Default_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Set Parameters"

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        ' The _RateExceedsRMR flag takes precedence, and _NonZeroCoPay is checked only when it is
        ' false, so with both set only chkAboveRMR decides the memo.
        If Me.Parameters.Item("_RateExceedsRMR").Value Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf Me.Parameters.Item("_NonZeroCoPay").Value Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' All four paid-by controls show or hide together; a registration materials value
        ' resolving to 0 hides them all.
        If Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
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

#End Region
End Class
