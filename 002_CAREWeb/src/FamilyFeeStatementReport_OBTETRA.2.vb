' Decides, while a family fee statement is being formatted, which payment-plan wording, captions
' and amounts appear, in English or Spanish. The payment-plan header first hides itself and all
' its labels. It then builds both language versions of the plan sentence and shows one of them
' only when a plan date exists and the statement start date falls before it. The family footer
' copies the footer balance into the final total fields and picks the amount-due caption. It then
' applies the same date test before revealing the plan amount and due-by labels in the language
' set by the Spanish checkbox.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyFeeStatementReport_OBTETRA
    Inherits GrapeCity.ActiveReports.SectionReport

    'Payment Plan Header/detail format
    Private Sub hdrPPlan_Format(ByVal sender As Object, ByVal e As EventArgs) Handles hdrPPlan.Format
        Me.Sections("hdrPPlan").Visible = False

        ' The amount quoted is the prior balance when it is above zero, otherwise the current
        ' balance. For example, prior 0 and current 125.5 give "$125.50". The "$#.00" pattern
        ' prints no leading zero, so 0.5 gives "$.50".
        lblPPVerbageSpanish.Text = "Usted aceptó pagar su cuenta familiar según el siguiente plan para que su balance disminuya de los " + Format(IIf(Utilities.DefaultIfEmpty(txtPrior.Value, 0) > 0, Utilities.DefaultIfEmpty(txtPrior.Value, 0), Utilities.DefaultIfEmpty(txtCurrent.Value, 0)), "$#.00") + " a los $0 por el día " & Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
        lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " + Format(IIf(Utilities.DefaultIfEmpty(txtPrior.Value, 0) > 0, Utilities.DefaultIfEmpty(txtPrior.Value, 0), Utilities.DefaultIfEmpty(txtCurrent.Value, 0)), "$#.00") + " to $0 by " & Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
        lblPPlan.Visible = False
        lblPPlanSpanish.Visible = False
        lblPPVerbage.Visible = False
        lblPPVerbageSpanish.Visible = False

        If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString() <> "" Then
            If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString() <> "" Then
                ' The plan shows only when the start date is strictly earlier than the plan date.
                ' Start the 1st and plan the 15th shows it, while equal dates keep everything
                ' hidden. The start date must parse, or an exception is raised.
                If DateTime.Parse(txtStartDate.Value).Date < DateTime.Parse(Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, Date.Now.Date)).Date Then
                    ' A true value picks the Spanish labels; anything else picks the English pair.
                    ' The section becomes visible either way.
                    If txthdrPPlan.Value Then
                        Me.Sections("hdrPPlan").Visible = True
                        lblPPlanSpanish.Visible = True
                        lblPPVerbageSpanish.Visible = True
                    Else
                        Me.Sections("hdrPPlan").Visible = True
                        lblPPlan.Visible = True
                        lblPPVerbage.Visible = True
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub FamilyIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles FamilyIDFooter.Format
        ShowSpanish("FamilyIDFooter", txtSpanishFIH.Value)

        ' Current charges fall back to the text "$0.00" when the source value is Nothing.
        txtFinalCurrentCharges.Value = If(txtCurrentCharges_PPlan.Value IsNot Nothing, txtCurrentCharges_PPlan.Value, "$0.00")
        txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtBalance_Footer.Value, 0)
        txtFinalTotalDueF.Value = Utilities.DefaultIfEmpty(txtBalance_Footer.Value, 0)

        Me.Fields("FinalCurrentCharges").Value = 0

        Label8.Visible = False
        Label9.Visible = True

        ' Zero and positive totals share the Spanish amount-to-pay caption; only a negative total,
        ' meaning a credit, gets the credit-balance caption.
        If txtFinalTotalDue.Value = 0 Then
            Label9.Value = "Cantidad a Pagar:"
        ElseIf txtFinalTotalDue.Value < 0 Then
            Label9.Value = "Balance de Crédito:"
        Else
            Label9.Value = "Cantidad a Pagar:"
        End If

        ' A False value replaces whichever Spanish caption was just chosen with the English one.
        If txtFamilyIDFooter.Value = False Then
            Label9.Value = "Total Amount Due:"
        End If

        'Payment Plan
        If Trim(Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString()) = "" Then
            lblPPAmount.Visible = False
            lblPPAmountSpanish.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPlanDueBy.Visible = False
            lblPPlanSpanish.Visible = False
            lblPPDueBySpanish.Visible = False
            Exit Sub
        ElseIf DateTime.Parse(txtStartDate.Value).Date >= DateTime.Parse(txtPaymentPlanDate.Value).Date Then
            lblPPAmount.Visible = False
            lblPPAmountSpanish.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPlanDueBy.Visible = False
            lblPPlanSpanish.Visible = False
            lblPPDueBySpanish.Visible = False
            Exit Sub
        End If

        ' Language here follows the checkbox rather than the header's txthdrPPlan value.
        If chkSpanish.Checked = True Then
            lblPPAmountSpanish.Visible = True
            lblMakePayableSpanish.Visible = True
            lblTotalAmountDueSpanish.Visible = True
            lblPPlanSpanish.Visible = True
            lblPPAmountLine.Visible = True

            ' A negative prior amount, meaning a credit, hides the due date and its due-by label
            ' but keeps the plan amount visible.
            If txtFinalPriorCharges.Value < 0 Then
                txtPPDueDate.Visible = False
                lblPPDueBySpanish.Visible = False
            End If
        Else
            lblPPAmount.Visible = True
            lblPPlanDueBy.Visible = True
            lblMakePayable.Visible = True
            lblTotalAmoutDue.Visible = True
            lblPPAmountLine.Visible = True

            If txtFinalPriorCharges.Value < 0 Then
                txtPPDueDate.Visible = False
                lblPPlanDueBy.Visible = False
            End If
        End If

    End Sub

End Class
