' Fills a section report of family fee statements. FetchData formats each record's address, phone,
' print date and statement period, the detail section keeps a running balance, and the footers
' build the payment stub and the payment-plan notice. PageHeader1_Format and FetchData share
' state. The page header saves a new family's stub totals into the prev values and raises flag, so
' the next FetchData copies that record's final total and prior charges into currFin and
' currPriorCharges. GroupFooter1_Format then picks between the curr and prev values by comparing
' prevfam with the stub family ID.
Imports System.Web.Mvc
Imports log4net
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document

Partial Public Class FamilyFeeStatementReport_ValnoTia_RenroRio
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyFeeStatementReport_ValnoTia_RenroRio_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields.Item("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields.Item("FamilyCity").Value, Fields.Item("FamilyState").Value, Fields.Item("FamilyZip").Value, True) ' format family's city state zip
        Fields.Item("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields.Item("AgencyCity").Value, Fields.Item("AgencyState").Value, Fields.Item("AgencyZip").Value, True) ' format agency's city state zip
        ' The comments and due date come from report parameters, so every record gets the same
        ' value.
        Fields.Item("Comments").Value = Utilities.DefaultIfEmpty(Parameters.Item("_Comments").Value, "") ' if comments were not entered by the user, they will be set to an empty string
        txtBalanceDueDate.Value = Utilities.DefaultIfEmpty(Parameters.Item("_DueDate").Value, "") ' if due date not entered by the user, it will be set to an empty string

        ' Fix dates
        Dim StatementFrom As Object = Fields.Item("StatementStart").Value
        Dim StatementTo As Object = Fields.Item("StatementStop").Value

        ' A Nothing or DBNull date becomes an empty string, so a missing stop date leaves the
        ' period ending in "To " with nothing after it.
        StatementFrom = If((StatementFrom Is Nothing Or StatementFrom Is DBNull.Value), "", Date.Parse(StatementFrom).ToShortDateString())
        StatementTo = If((StatementTo Is Nothing Or StatementTo Is DBNull.Value), "", Date.Parse(StatementTo).ToShortDateString())

        Fields.Item("StatementPeriod").Value = "From " & StatementFrom & " To " & StatementTo ' final statement period format


        'print date
        Fields.Item("Date").Value = DateTime.Now.Date

        ' Fix Phone format
        Fields.Item("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields.Item("AgencyPhone").Value)

        ' flag is set only by PageHeader1_Format and cleared just below, so only the first record
        ' fetched after a page header formats updates currFin and currPriorCharges.
        If flag = True Then
            currFin = Utilities.DefaultIfEmpty(Fields.Item("FinalTotalDue").Value, 0)
            currPriorCharges = Utilities.DefaultIfEmpty(Fields.Item("PriorCharges").Value, 0)
        End If

        flag = False

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Empty detail balances count as 0.0. The total runs across detail rows until
        ' GroupFooter1_Format resets txtBalance to 0.
        txtBalance.Value = txtBalance.Value + Utilities.DefaultIfEmpty(txtDetailBalance.Value, 0.0)
    End Sub

    Private Sub FamilyFooter1_Format(sender As Object, e As EventArgs) Handles PPLan.Format

        ' The section starts hidden and is shown only when a payment plan date exists and the
        ' statement start is earlier than that date.
        PPLan.Visible = False
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then
        Else
            If Date.Parse(txtStartDate.Value).Date < Date.Parse(Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, Date.Now.Date)).Date Then
                PPLan.Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
                ' Quotes the plan's prior charges when they are positive, and otherwise the plan's
                ' current charges; for example, prior 0 and charges 75 give "$75.00".
                lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & Format(IIf(Utilities.DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0) > 0, Utilities.DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0), Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0)), "$#.00") & " to $0 by " & Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
            End If
        End If
    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        ' Copies values already shown in other sections onto the stub so the detachable part
        ' repeats the family, program and agency data.
        txtFamIDStub.Value = txt10.Value
        txtFamilyNameStub.Value = txt222.Value
        txtProgramNameStub.Value = TextBox16.Value
        txtDivisionStub.Value = TextBox27.Value

        txtFamilyAddressStub.Value = TextBox23.Value
        txtCityStateZipStub.Value = TextBox24.Value

        txtAgencyNameStub.Value = TextBox7.Value
        txtAgencyAddressStub.Value = TextBox8.Value

        ' A missing stub family ID becomes -1. A family that differs from prevfam takes the totals
        ' captured in FetchData; the same family reuses the sums saved by the page header.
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
        ' Clears the running total from Detail1_Format so the next group starts from zero.
        txtBalance.Value = 0


        ' Current charges count only when positive; for example, prior 50, current 100,
        ' adjustments 10 and payments 30 give 130, while current 0 gives 30.
        If txtFinalCurrentCharges.Value > 0 Then
            txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0) + Utilities.DefaultIfEmpty(txtAdjustments.Value, 0) - Utilities.DefaultIfEmpty(txtPayments.Value, 0)
        Else
            txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtAdjustments.Value, 0) - Utilities.DefaultIfEmpty(txtPayments.Value, 0)
        End If

        If Utilities.DefaultIfEmpty(txtBalanceDueDate.Value, "").ToString = "" Then
            txtBalanceDueDate.Visible = False
            Label7.Visible = False

        Else
            ' The label and due-date visibility follow the sign of txtAmountDue as assigned above,
            ' not the total just recomputed: zero or positive reads "Total Amount Due:", negative
            ' reads "Credit Balance:", and only positive shows the due date.
            If txtAmountDue.Value = 0 Then
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = False
                Label7.Visible = False
            ElseIf txtAmountDue.Value < 0 Then
                lblAmountDue.Value = "Credit Balance:"
                txtBalanceDueDate.Visible = False
                Label7.Visible = False
            Else
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = True
                Label7.Visible = True
            End If
        End If

        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
        Else
            ' Uses the same start-before-plan-date test as the payment-plan section, so the stub's
            ' plan lines appear only when that notice does.
            If Date.Parse(txtStartDate.Value).Date >= Date.Parse(txtPaymentPlanDate.Value).Date Then
                lblPPAmount.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                lblPPDueDate.Visible = False
            Else
                lblPPAmount.Visible = True
                lblPPAmountLine.Visible = True

                ' The plan due date is shown only when some prior balance is positive.
                If txtFinalPriorCharges.Value > 0 Or txtPrior.Value > 0 Then
                    txtPPDueDate.Value = txtPaymentPlanDate.Value
                    txtPPDueDate.Visible = True
                    lblPPDueDate.Visible = True
                Else
                    txtPPDueDate.Visible = False
                    lblPPDueDate.Visible = False
                End If
            End If
        End If


    End Sub

    Private Sub PageHeader1_Format(sender As Object, e As EventArgs) Handles PageHeader1.Format
        ' Saves stub sums only when the page header shows a different family. prevfam is taken
        ' from the stub ID, which GroupFooter1_Format compares against.
        If prevfam <> Utilities.DefaultIfEmpty(txtPageHeaderFamilyID.Value, -1) Then

            prevfam = txtStubFamID.Value
            prevFin = Utilities.DefaultIfEmpty(txtFTDV.Value, 0)
            prevCharges = Utilities.DefaultIfEmpty(txtStubCurrentChargesSum.Value, 0)
            prevAdjustments = Utilities.DefaultIfEmpty(txtStubAdjustmentsSum.Value, 0)
            prevPayment = Utilities.DefaultIfEmpty(txtStubPaymentsSum.Value, 0)
            prevPriorCharges = Utilities.DefaultIfEmpty(txtStubPriorCharges.Value, 0)

        End If
        ' Makes the next FetchData capture the current record's final total and prior charges.
        flag = True
    End Sub
End Class
