' Fills a family fee statement report. DataInitialize adds three computed fields, and FetchData
' builds them for each record from the raw statement, family and provider fields, and copies the
' due date and remittance parameters into text boxes. The footer Format handlers then use those
' values: the payment-plan footer shows only when its plan date is on or after the due date, and
' the family footer picks its label and due-date visibility from the sign of the recomputed total.
Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_DrateFen
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The three fields must be added here so that FetchData can assign them; AgencyPhone is not
    ''' added but overwritten in place.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_DrateFen_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("StatementPeriod")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub FamilyFeeStatementReport_DrateFen_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim ds, de As Object
        ds = Fields("StatementStart").Value
        de = Fields("StatementStop").Value

        ' A Nothing or DBNull value becomes empty text, so a missing start and stop give "From  To
        ' ". Any other value is parsed as a date.
        ds = If(ds Is Nothing Or ds Is DBNull.Value, "", Date.Parse(CStr(ds)).ToShortDateString)
        de = If(de Is Nothing Or de Is DBNull.Value, "", Date.Parse(CStr(de)).ToShortDateString)

        Fields("StatementPeriod").Value = "From " & ds & " To " & de

        ' Only the family line is upper-cased; the provider line below keeps its case.
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True).ToUpper

        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        ' An empty due date is stored as DBNull, which the payment-plan footer check turns back
        ' into "" and treats as no date.
        txtBalanceDueDate.Value = Utilities.DefaultIfEmpty(Parameters("_DueDate").Value, DBNull.Value)
        txtComments.Value = Parameters("RemittanceInstructions").Value

        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZip").Value, True)

        Dim family As String = Fields("FamilyName").Value.ToString.ToUpper
        Dim address As String = Fields("FamilyAddress").Value.ToString.ToUpper

        '- Set the final total due
        txtFinalTotalDue.Value = txtFinalPriorCharges.Value - txtPayments.Value + txtAdjustments.Value + txtFinalCurrentCharges.Value

    End Sub
    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        Me.PaymentPlanFooter.Visible = False
        ' Both dates must be present, or the footer stays hidden from the line above.
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString <> "" And Utilities.DefaultIfEmpty(txtBalanceDueDate.Value, "").ToString <> "" Then
            If txtBalanceDueDate.Value <= txtPaymentPlanDate_Footer.Value Then
                Me.PaymentPlanFooter.Visible = True
                Me.txtPPVerbage.Visible = True
                ' Uses the prior-charges plan amount when it is positive, otherwise the charges
                ' amount, with an empty one as 0. For example, prior 0 and charges 120 give 120 in
                ' currency format.
                Me.txtPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0))) & " to $0 by " & txtPaymentPlanDate.Value & "."
            End If
        End If
    End Sub
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' The total of the footer's own figures, as its designer text has it: FetchData, before the footer is bound, saw none.
        Me.txtFinalTotalDue.Value = Me.txtFinalPriorCharges.Value - Me.txtPayments.Value + Me.txtAdjustments.Value + Me.txtFinalCurrentCharges.Value
        ' Example: prior 50, payments 80, adjustments 0 and current 20 give -10, which shows
        ' "Credit Balance:" and hides the due date and its label.
        If Me.txtFinalTotalDue.Value = 0 Then
            Me.lblAmountDue.Value = "Total Amount Due:"
            Me.txtBalanceDueDate.Visible = False
            Me.Label162.Visible = False
        ElseIf Me.txtFinalTotalDue.Value < 0 Then
            Me.lblAmountDue.Value = "Credit Balance:"
            Me.txtBalanceDueDate.Visible = False
            Me.Label162.Visible = False
        Else
            Me.lblAmountDue.Value = "Total Amount Due:"
            ' Only a positive total reloads the due date from the raw parameter and shows it.
            Me.txtBalanceDueDate.Value = Parameters("_DueDate").Value
            Me.txtBalanceDueDate.Visible = True
            Me.Label162.Visible = True
        End If
    End Sub
End Class
