' Formats the family-level header and footer of a fee statement report, one section at a time.
' Both handlers pass the section name and the Spanish flag from txtSpanishIDHeader to ShowSpanish.
' The footer handler then totals prior and current charges, picks the amount-due caption, and
' chooses between the English and Spanish payable labels. It also decides whether the payment plan
' minimum amount and due-date lines appear, based on the plan date, the invoice start date and the
' sign of prior charges.
Partial Public Class FamilyFeeStatementReport_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ShowSpanish("FamilyIDFooter", Utilities.DefaultIfEmpty(Me.txtSpanishIDHeader.Value, Nothing))

        ' Empty values count as zero. For example, prior 40 plus current 60 gives 100, and prior
        ' -25 plus current 10 gives -15.
        Me.txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(Me.txtFinalCurrentCharges.Value, 0)
        Me.txtFinalTotalDueF.Value = Utilities.DefaultIfEmpty(Me.txtFinalTotalDue.Value, 0)

        ' Only a negative total gets the credit-balance caption; zero and positive totals share
        ' the amount-to-pay caption. For example, -15 shows the credit caption and 100 shows the
        ' amount-to-pay caption.
        If Me.txtFinalTotalDue.Value = 0 Then
            Me.lblAmountDue.Value = "Cantidad a Pagar:"
        ElseIf Me.txtFinalTotalDue.Value < 0 Then
            Me.lblAmountDue.Value = "Balance de Crédito:"
        Else
            Me.lblAmountDue.Value = "Cantidad a Pagar:"
        End If

        ' An empty Spanish flag counts as False, so the English payable label is the default.
        If Utilities.DefaultIfEmpty(Me.txtSpanishIDHeader.Value, False) = True Then
            Me.lblMakePayableSpanish.Visible = True
            Me.lblMakePayable.Visible = False
        Else
            Me.lblMakePayableSpanish.Visible = False
            Me.lblMakePayable.Visible = True
        End If

        ' With no payment plan date there is nothing to show for the plan, so every plan label and
        ' the due date are hidden.
        If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString = "" Then
            Me.lblPPAmount.Visible = False
            Me.lblPPAmountSpanish.Visible = False
            Me.lblPPAmountLine.Visible = False
            Me.txtPPDueDate.Visible = False
            Me.lblPPlanDueBy.Visible = False
            Me.lblPPDueBySpanish.Visible = False
            Me.lblPPlanDueBy.Visible = False
        ElseIf Utilities.DefaultIfEmpty(Me.txtStartDate.Value, "").ToString <> "" Then

            'Check if the Start Date of the invoice is later than the due date of the plan, if so then don't print the Payment Plan Minimum Amount Due
            If DateTime.Parse(Me.txtStartDate.Value.ToString).Date > DateTime.Parse(Me.txtPaymentPlanDate.Value.ToString) Then
                Me.lblPPAmount.Visible = False
                Me.lblPPAmountSpanish.Visible = False
                Me.lblPPAmountLine.Visible = False
                Me.txtPPDueDate.Visible = False
                Me.lblPPlanDueBy.Visible = False
                Me.lblPPDueBySpanish.Visible = False
                Me.lblPPAmount.Visible = False
                Me.lblPPlanDueBy.Visible = False
            Else
                ' This branch is reached when the invoice start date is on or before the plan
                ' date. Only the language variant that matches the flag is shown.
                If Utilities.DefaultIfEmpty(Me.txtSpanishIDHeader.Value, False) = True Then
                    Me.lblPPAmountSpanish.Visible = True
                    Me.lblTotalAmountDueSpanish.Visible = True
                    Me.lblPPDueBySpanish.Visible = True
                    Me.lblPPAmount.Visible = False
                    Me.lblPPlanDueBy.Visible = False
                    Me.lblPPAmountLine.Visible = True
                    ' When prior charges are negative, the due date and its due-by label are
                    ' hidden, but the amount label and its line stay visible.
                    If Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) < 0 Then
                        Me.txtPPDueDate.Visible = False
                        Me.lblPPDueBySpanish.Visible = False
                    End If
                Else
                    Me.lblPPAmountSpanish.Visible = False
                    Me.lblTotalAmountDueSpanish.Visible = False
                    Me.lblPPDueBySpanish.Visible = False
                    Me.lblPPAmount.Visible = True
                    Me.lblPPlanDueBy.Visible = True
                    Me.lblPPAmountLine.Visible = True
                    If Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) < 0 Then
                        Me.txtPPDueDate.Visible = False
                        Me.lblPPlanDueBy.Visible = False
                    End If
                End If
            End If
        Else
            ' A plan date exists but there is no start date, so no date comparison is made. The
            ' same language-based visibility applies as when the start date does not pass the plan
            ' date, and DateTime.Parse only runs when both values are present.
            If Utilities.DefaultIfEmpty(Me.txtSpanishIDHeader.Value, False) = True Then
                Me.lblPPAmountSpanish.Visible = True
                Me.lblTotalAmountDueSpanish.Visible = True
                Me.lblPPDueBySpanish.Visible = True
                Me.lblPPAmount.Visible = False
                Me.lblPPlanDueBy.Visible = False
                Me.lblPPAmountLine.Visible = True
                If Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) < 0 Then
                    Me.txtPPDueDate.Visible = False
                    Me.lblPPDueBySpanish.Visible = False
                End If
            Else
                Me.lblPPAmountSpanish.Visible = False
                Me.lblTotalAmountDueSpanish.Visible = False
                Me.lblPPDueBySpanish.Visible = False
                Me.lblPPAmount.Visible = True
                Me.lblPPlanDueBy.Visible = True
                Me.lblPPAmountLine.Visible = True
                If Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) < 0 Then
                    Me.txtPPDueDate.Visible = False
                    Me.lblPPlanDueBy.Visible = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The header applies the same Spanish switch as the footer.
    ''' </summary>
    Private Sub FamilyIDHeader_Format1(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        ShowSpanish("FamilyIDHeader", Utilities.DefaultIfEmpty(Me.txtSpanishIDHeader.Value, Nothing))
    End Sub

End Class
