Partial Public Class CertificateReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDFooter.Format

        ' The market-rate check is tested first, so when both parameters are true only chkAboveRMR
        ' decides which memo shows.
        If Me.Parameters("_RateExceedsRMR").Value Then
            ' Each branch shows exactly one of the two memo boxes, never both or neither.
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf Me.Parameters("_NonZeroCoPay").Value Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' A missing registration value counts as zero, so both payer labels and both checkboxes
        ' are hidden.
        If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only DBNull hides the creation-date label; any other value keeps it visible.
    ''' </summary>
    Private Sub ScheduleIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ScheduleIDHeader.Format
        'Hide the creation date line
        lblCreationDate.Visible = Not txtCreationDate.Value Is DBNull.Value
    End Sub


End Class
