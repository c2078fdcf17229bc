''' <summary>
''' Builds a family fee statement report. DataInitialize registers calculated fields, and FetchData
''' fills them for each record from raw fields: the statement date range, city/state/zip lines and
''' the agency phone. The two footer Format handlers then decide which total-due and payment-plan
''' controls appear. The FamilyIDFooter handler computes the final total and uses its sign to choose
''' the label and the due-date visibility. PaymentPlanFooter stays hidden unless its plan date
''' passes the same start-date test.
''' </summary>
Public Class FamilyFeeStatementReport_ZENLELIX

    ''' <summary>
    ''' Calculated fields must be registered here before FetchData assigns them; AgencyPhone is not
    ''' added because FetchData overwrites that existing field in place.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_ZENLELIX_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("StatementPeriod")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("AgencyCityStZip")
        Fields.Add("CurrentCharges")
    End Sub

    Private Sub FamilyFeeStatementReport_ZENLELIX_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Dim dStartdate As Object
        Dim dStoptdate As Object

        dStartdate = Me.Fields("StatementStart").Value
        dStoptdate = Me.Fields("StatementStop").Value

        ' A null or DBNull date becomes empty text, which leaves that side of the period text
        ' blank instead of making DateTime.Parse fail.
        dStartdate = If(dStartdate Is Nothing Or dStartdate Is DBNull.Value, "", DateTime.Parse(dStartdate).ToShortDateString())
        dStoptdate = If(dStoptdate Is Nothing Or dStoptdate Is DBNull.Value, "", DateTime.Parse(dStoptdate).ToShortDateString())
        Me.Fields("StatementPeriod").Value = "From " & dStartdate & " To " & dStoptdate
        Me.Fields("FamilyCityStateZip").Value = FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        Me.Fields("AgencyPhone").Value = FixPhoneFormat(Me.Fields("AgencyPhone").Value)
        Me.Fields("AgencyCityStZip").Value = FixCityStateZip(Me.Fields("ACity").Value, Me.Fields("AState").Value, Me.Fields("AZipCode").Value, True)
    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' Missing totals count as zero. For example, prior 40 plus current -55 gives -15, which
        ' shows as "Credit Balance:" with the balance due date hidden.
        txtFinalTotalDue.Value = DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + DefaultIfEmpty(txtFinalCurrentCharges.Value, 0)

        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
            Label8.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate.Visible = False
            Label8.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = True
            Label8.Visible = True
        End If

        If DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString() = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            Label4.Visible = False
        Else
            ' A plan date earlier than the statement start hides all payment-plan controls;
            ' otherwise the plan due date shows only when an amount is owed.
            If txtStartDate.Value > txtPaymentPlanDate.Value Then
                lblPPAmount.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                Label4.Visible = False
            Else
                lblPPAmount.Visible = True
                lblPPAmountLine.Visible = True
                If txtFinalTotalDue.Value > 0 Then
                    txtPPDueDate.Value = txtPaymentPlanDate.Value
                    txtPPDueDate.Visible = True
                    Label4.Visible = True
                Else
                    txtPPDueDate.Visible = False
                    Label4.Visible = False
                End If
            End If
        End If
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format

        ' Hidden on every format, so the footer appears only when the plan-date check below
        ' passes.
        PaymentPlanFooter.Visible = False
        If DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString() <> "" Then
            If txtStartDate.Value <= txtPaymentPlanDate_Footer.Value Then
                ' This is the same txtPPDueDate control that the FamilyIDFooter handler fills.
                txtPPDueDate.Value = txtPaymentPlanDate_Footer.Value
                PaymentPlanFooter.Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
            End If
        End If

    End Sub
End Class
