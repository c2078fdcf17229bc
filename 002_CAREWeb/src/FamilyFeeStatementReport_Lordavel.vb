' Builds the per-family fee statement on an ActiveReports section report. DataInitialize registers
' five calculated fields, and FetchData fills them for each record from the bound phone, date and
' address columns, the "_DueDate" report parameter and the addParams list. The two footer Format
' handlers then set labels and visibility from the charge totals and the payment plan date.
' Payment plan content appears only when a plan date is present and falls strictly after the
' statement start date.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

Public Class FamilyFeeStatementReport_Lordavel
    ''' <summary>
    ''' Searched by name for "_Comments" in FetchData. Missing entries are handled inside
    ''' Utilities.FindParameterValue.
    ''' </summary>
    Private addParams As New List(Of SqlParameter)
    ''' <summary>
    ''' Calculated fields must be registered here, before FetchData assigns their values.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_Lordavel_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("StatementPeriod")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("DueDate")
        Fields.Add("Comments")
        Fields.Add("AgencyCityStZip")
    End Sub

    Private Sub FamilyFeeStatementReport_Lordavel_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        Dim startDate As Object = Fields("StatementStart").Value
        Dim stopDate As Object = Fields("StatementStop").Value
        ' A missing date becomes an empty string rather than a parse error. The period text then
        ' keeps its "From " and " To " wording with that side left blank.
        startDate = If(startDate Is Nothing Or startDate Is DBNull.Value, "", DateTime.Parse(startDate).ToShortDateString())
        stopDate = If(stopDate Is Nothing Or stopDate Is DBNull.Value, "", DateTime.Parse(stopDate).ToShortDateString())
        Fields("StatementPeriod").Value = "From " & startDate & " To " & stopDate

        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, False)
        Fields("DueDate").Value = Parameters("_DueDate").Value
        Fields("Comments").Value = Utilities.FindParameterValue(addParams, "_Comments")
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)

    End Sub

    ''' <summary>
    ''' The footer starts hidden on every pass and is shown again only when both the plan-date and
    ''' start-date tests succeed.
    ''' </summary>
    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        PaymentPlanFooter.Visible = False
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString() <> "" Then
            Dim stDate As DateTime = DateTime.Parse(txtStartDate.Value).Date
            Dim duedate As DateTime = DateTime.Parse(Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, DateTime.Now.Date))
            ' The comparison is strict, so a plan date equal to the start date keeps the footer
            ' hidden.
            If (stDate < duedate.Date) Then
                PaymentPlanFooter.Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
                ' Uses prior charges when they are positive, otherwise the plan's current charges,
                ' with an empty value treated as 0.
                lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0))) & " to $0 by " & txtPaymentPlanDate_Footer.Value & "."

            End If
        End If
    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' An empty current charge counts as 0. For example, prior 50 plus current -80 gives -30,
        ' which takes the "Credit Balance:" branch and hides the due date.
        txtFinalTotalDue.Value = txtFinalPriorCharges.Value + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0)
        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
            Label162.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate.Visible = False
            Label162.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = True
            Label162.Visible = True
        End If

        ' Repeats the payment plan footer's tests, so plan amount lines appear only when a plan
        ' date exists and falls after the start date.
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString() = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
        Else
            Dim stDate As DateTime = DateTime.Parse(txtStartDate.Value)
            Dim duedate As DateTime = DateTime.Parse(txtPaymentPlanDate_Footer.Value)
            If stDate.Date >= duedate.Date Then
                lblPPAmount.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                lblPPDueDate.Visible = False
            Else
                lblPPAmount.Visible = True
                lblPPAmountLine.Visible = True
                ' The plan due date is shown only when prior charges are positive.
                If txtFinalPriorCharges.Value > 0 Then
                    txtPPDueDate.Value = txtPaymentPlanDate_Footer.Value
                    txtPPDueDate.Visible = True
                    lblPPDueDate.Visible = True

                Else
                    txtPPDueDate.Visible = False
                    lblPPDueDate.Visible = False
                End If
            End If
        End If

    End Sub

    Private Sub FamilyFeeStatementReport_Lordavel_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

    End Sub

End Class
