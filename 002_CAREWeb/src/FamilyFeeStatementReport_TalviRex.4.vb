' Derives display fields for a family fee statement section report as each record is fetched, then
' adjusts visibility and totals as the page header, payment plan footer and page footer are
' formatted. The page header stores one family's stub totals in the prev* fields whenever its
' family ID differs from prevfam. The page footer then compares prevfam with the stub family ID to
' pick either those stored totals or the curr* totals. The stored values only line up when each
' page header is formatted before its page footer.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_TalviRex
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "PaymentPlan Footer"
#End Region

    Private Sub FamilyFeeStatementReport_TalviRex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim startDate As Object = Fields("StatementStart").Value
        Dim stopDate As Object = Fields("StatementStop").Value
        ' Nothing or DBNull becomes empty text, so a missing start date yields "From  To ..."; any
        ' other value goes through Date.Parse and throws if it is not date text.
        startDate = If(startDate Is Nothing Or startDate Is DBNull.Value, "", Date.Parse(startDate).ToShortDateString)
        stopDate = If(stopDate Is Nothing Or stopDate Is DBNull.Value, "", Date.Parse(stopDate).ToShortDateString)

        Fields("StatementPeriod").Value = "From " & startDate & " To " & stopDate
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, False)
        Fields("Comments").Value = Fields("FamilyFeeStatementChildrenString").Value & vbCrLf & Fields("Comments").Value 'might remove if they dont like it #46093

        ' Two agency address fields are built from the same inputs, differing only in the final
        ' FixCityStateZip argument (False here, True two lines down).
        Fields("AgencyCityStZipFormatted").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, False)
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)

        ' Empty charges count as 0. PriorCharges is used when above 0, otherwise CurrentCharges:
        ' PriorCharges 0 with CurrentCharges 125.5 gives "$125.50". A zero amount formats as
        ' "$.00".
        Fields("PaymentPlanText").Value = "You agreed to the following payment plan to bring your delinquent family fee amount of " & Format(IIf(Utilities.DefaultIfEmpty(Fields("PriorCharges").Value, 0) > 0, Utilities.DefaultIfEmpty(Fields("PriorCharges").Value, 0), Utilities.DefaultIfEmpty(Fields("CurrentCharges").Value, 0)), "$#.00") & " to $0 by " & Utilities.DefaultIfEmpty(Fields("PaymentPlanDate").Value, "") & "."
        ' The due date comes from the report parameter and is empty when it is unset.
        txtBalanceDueDate.Value = Utilities.DefaultIfEmpty(Parameters("_DueDate").Value, "")
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PPLan.Format
        ' The footer starts hidden on every format pass. It shows only when a plan date exists and
        ' the statement start date is on or before that date.
        PPLan.Visible = False
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString <> "" Then
            If Date.Parse(txtStartDate.Value).Date <= txtPaymentPlanDate_Footer.Value Then
                PPLan.Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True

            End If
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' Copies each right-hand control's value into its page-footer counterpart before the
        ' totals are chosen.
        TextBox15.Value = TextBox4.Value
        txt4.Value = txt10.Value
        txt12.Value = txt222.Value
        TextBox6.Value = TextBox16.Value
        TextBox19.Value = TextBox27.Value
        TextBox13.Value = TextBox23.Value
        TextBox14.Value = TextBox24.Value
        TextBox1.Value = TextBox7.Value
        TextBox2.Value = TextBox8.Value
        TextBox3.Value = TextBox9.Value

        ' An empty stub family ID becomes -1. If the ID differs from the family stored by the page
        ' header, the curr* totals are used; otherwise the header's prev* totals are used.
        If prevfam <> Utilities.DefaultIfEmpty(txtStubFamID.Value, -1) Then
            txtAmountDue.Value = currFin
            txtFinalTotalDue.Value = currFin
            txtAdjustments.Value = currAdjustments
            txtFinalCurrentCharges.Value = currCharges
            txtPayments.Value = currPayment
            txtFinalPriorCharges.Value = currPriorCharges
        Else
            txtAmountDue.Value = prevFin
            txtFinalTotalDue.Value = prevFin
            txtFinalCurrentCharges.Value = prevCharges
            txtAdjustments.Value = prevAdjustments
            txtPayments.Value = prevPayment
            txtFinalPriorCharges.Value = prevPriorCharges
        End If

        txtBalance.Value = 0.0
        ' Zero shows "Total Amount Due:" with the due date hidden. Negative shows "Credit
        ' Balance:" with the due date hidden. Only a positive total shows the due date.
        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
            Label7.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate.Visible = False
            Label7.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = True
            Label7.Visible = True
        End If

        ' The plan lines are hidden when there is no plan date or the start is later than it; a
        ' start of 3/1 with a plan date of 2/15 hides them.
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            Label3.Visible = False
        ElseIf (Date.Parse(txtStartDate.Value).Date) > (Date.Parse(txtPaymentPlanDate.Value).Date) Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            Label3.Visible = False
        Else

            lblPPAmount.Visible = True
            lblPPAmountLine.Visible = True
            ' The plan due date appears only when prior charges remain above 0.
            If txtFinalPriorCharges.Value > 0 Then
                txtPPDueDate.Value = txtPaymentPlanDate.Value
                txtPPDueDate.Visible = True
                Label3.Visible = True
            Else
                txtPPDueDate.Visible = False
                Label3.Visible = False
            End If
        End If
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' An empty header family ID becomes -1. prevfam is then taken from the stub family ID
        ' rather than the header control, and empty stub totals are stored as 0.
        If prevfam <> Utilities.DefaultIfEmpty(txtPageHeaderFamilyID.Value, -1) Then
            prevfam = txtStubFamID.Value
            prevFin = Utilities.DefaultIfEmpty(txtFTDV.Value, 0)
            prevCharges = Utilities.DefaultIfEmpty(txtStubCurrentChargesSum.Value, 0)
            prevAdjustments = Utilities.DefaultIfEmpty(txtStubAdjustmentsSum.Value, 0)
            prevPayment = Utilities.DefaultIfEmpty(txtStubPaymentsSum.Value, 0)
            prevPriorCharges = Utilities.DefaultIfEmpty(txtStubPriorCharges.Value, 0)

        End If
        ' Set on every header format, whether or not the family changed.
        flag = True
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub
End Class
