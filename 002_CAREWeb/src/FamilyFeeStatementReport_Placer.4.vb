' Formats a family fee statement in an ActiveReports section report whose event handlers share
' state held on the class. When the family ID changes, the page header snapshots the stub totals
' and sets flag, so the next FetchData captures that record's final total and prior charges.
' Detail formatting adds each row balance into txtBalance, and the group footer clears it after
' filling the payment stub. The group footer chooses between the captured and the snapshotted
' totals by comparing prevfam with the stub family ID. It then sets the amount-due label, the
' balance due date and the payment plan lines.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyFeeStatementReport_Placer
    Inherits SectionReport

    Private Sub FamilyFeeStatementReport_Placer_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)
        Fields("Comments").Value = Utilities.DefaultIfEmpty(Parameters("_Comments").Value, "")
        txtBalanceDueDate.Value = Utilities.DefaultIfEmpty(Parameters("_DueDate").Value, "")
        Dim startStmnt = Fields("StatementStart").Value
        Dim endStmnt = Fields("StatementStop").Value
        ' Null or DBNull dates become empty strings before Date.Parse is reached, so
        ' StatementPeriod still renders with blank ends.
        startStmnt = If(startStmnt Is Nothing Or startStmnt Is DBNull.Value, "", Date.Parse(startStmnt).ToShortDateString())
        endStmnt = If(endStmnt Is Nothing Or endStmnt Is DBNull.Value, "", Date.Parse(endStmnt).ToShortDateString())
        Fields("StatementPeriod").Value = "From " & startStmnt & " To " & endStmnt
        Fields("Date").Value = Date.Now.Date
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        ' PageHeader1_Format sets flag, so currFin and currPriorCharges come only from the first
        ' record fetched after a page header; clearing flag keeps later records from overwriting
        ' them.
        If flag Then
            currFin = Utilities.DefaultIfEmpty(Fields("FinalTotalDue").Value, 0)
            currPriorCharges = Utilities.DefaultIfEmpty(Fields("PriorCharges").Value, 0)
        End If
        flag = False
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Running total of detail balances; GroupFooter1_Format resets it to zero at the end of
        ' each group.
        txtBalance.Value += Utilities.DefaultIfEmpty(txtDetailBalance.Value, 0.0)
    End Sub

    Private Sub FamilyFooter1_Format(sender As Object, e As EventArgs) Handles PPLan.Format
        PPLan.Visible = False
        ' The plan section appears only when a payment plan date exists and the statement start
        ' falls before it.
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString() <> "" Then
            Dim startDate As Date = Date.Parse(txtStartDate.Value)
            If startDate.Date < Date.Parse(Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, Date.Now.Date)).Date Then
                PPLan.Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
                ' The quoted amount is prior charges when they are positive and current charges
                ' otherwise; for example, prior 0 and charges 120 give "$120.00".
                lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & Format(IIf(Utilities.DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0) > 0, Utilities.DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0), Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0)), "$#.00") & " to $0 by " & Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
            End If
        End If
    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        ' Copies header and body values into the payment stub's text boxes.
        txtCommentStub.Value = TextBox4.Value
        txtFamIDStub.Value = txt10.Value
        txtFamilyNameStub.Value = txt222.Value
        txtProgramNameStub.Value = TextBox16.Value
        txtDivisionStub.Value = TextBox27.Value
        txtFamilyAddressStub.Value = TextBox23.Value
        txtCityStateZipStub.Value = TextBox24.Value
        txtAgencyNameStub.Value = TextBox7.Value
        txtAgencyAddressStub.Value = TextBox8.Value
        ' A stub family ID that differs from prevfam (a missing ID counts as -1) uses the values
        ' captured in FetchData; otherwise the page-header snapshot is reused, including its
        ' adjustments and payments.
        If prevfam <> Utilities.DefaultIfEmpty(txtStubFamID.Value, -1) Then
            txtAmountDue.Value = currFin
            txtFinalTotalDue.Value = currFin
            txtFinalPriorCharges.Value = currPriorCharges
        Else
            txtAmountDue.Value = prevFin
            txtFinalTotalDue.Value = prevFin
            txtAdjustments.Value = prevAdjustments
            txtPayments.Value = prevPayment
            txtFinalPriorCharges.Value = prevPriorCharges

        End If
        Me.txtBalance.Value = 0
        ' Example: prior 50, current 20, adjustments 5 and payments 10 give 55; when current
        ' charges are not positive, the adjustments are added rather than subtracted.
        If txtFinalCurrentCharges.Value > 0 Then
            Me.txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0) - Utilities.DefaultIfEmpty(Me.txtAdjustments.Value, 0) - Utilities.DefaultIfEmpty(Me.txtPayments.Value, 0)
        Else
            Me.txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(Me.txtAdjustments.Value, 0) - Utilities.DefaultIfEmpty(Me.txtPayments.Value, 0)
        End If
        ' The due date and its label show only when a due-date parameter was given and the amount
        ' due is positive; a negative amount is labelled as a credit balance.
        If Utilities.DefaultIfEmpty(txtBalanceDueDate.Value, "").ToString() <> "" Then
            If Me.txtAmountDue.Value = 0 Then
                Me.lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = False
                Label7.Visible = False
            ElseIf Me.txtAmountDue.Value < 0 Then
                Me.lblAmountDue.Value = "Credit Balance:"
                txtBalanceDueDate.Visible = False
                Label7.Visible = False
            Else
                Me.lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = True
                Label7.Visible = True
            End If
        Else
            txtBalanceDueDate.Visible = False
            Label7.Visible = False
        End If

        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString() = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
        ElseIf Date.Parse(txtStartDate.Value).Date >= Date.Parse(txtPaymentPlanDate.Value).Date Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
        Else
            lblPPAmount.Visible = True
            lblPPAmountLine.Visible = True
            ' The plan due date shows only when final prior charges or txtPrior are positive.
            If Me.txtFinalPriorCharges.Value > 0 Or Me.txtPrior.Value > 0 Then

                txtPPDueDate.Value = txtPaymentPlanDate.Value
                txtPPDueDate.Visible = True
                lblPPDueDate.Visible = True
            Else
                txtPPDueDate.Visible = False
                lblPPDueDate.Visible = False
            End If
        End If
    End Sub

    Private Sub PageHeader1_Format(sender As Object, e As EventArgs) Handles PageHeader1.Format

        ' On a family change, this records the stub family ID and its totals so that a later group
        ' footer for the same family can reuse them.
        If prevfam <> Utilities.DefaultIfEmpty(txtPageHeaderFamilyID.Value, -1) Then
            prevfam = txtStubFamID.Value
            prevFin = Utilities.DefaultIfEmpty(Me.txtFTDV.Value, 0)
            prevCharges = Utilities.DefaultIfEmpty(Me.txtStubCurrentChargesSum.Value, 0)
            prevAdjustments = Utilities.DefaultIfEmpty(Me.txtStubAdjustmentsSum.Value, 0)
            prevPayment = Utilities.DefaultIfEmpty(Me.txtStubPaymentsSum.Value, 0)
            prevPriorCharges = Utilities.DefaultIfEmpty(Me.txtStubPriorCharges.Value, 0)
        End If
        ' Makes the next FetchData capture that record's totals.
        flag = True
    End Sub
End Class
