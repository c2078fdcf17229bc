''' <summary>
''' Builds a family fee statement report. At data initialization it registers three computed fields,
''' and for each fetched record it fills them from the raw statement dates and the city, state and
''' zip parts, reformatting the agency phone in place. Group format handlers then set label
''' visibility for each family. The header hides the prior-charges and plan-date boxes. The
''' payment-plan footer shows plan wording only when the report start date falls before the plan
''' date. The family footer sums prior and current charges to choose the amount-due wording and the
''' plan rows.
''' </summary>
Public Class FamilyFeeStatementReport_IxroTo

#Region "EVENTS"


    ''' <summary>
    ''' These names are not source columns; adding them here lets FetchData assign them and lets
    ''' controls bind to them.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_IxroTo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencyCityStZip")
    End Sub


    Private Sub FamilyFeeStatementReport_IxroTo_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Dim startDate As Object
        Dim stopDate As Object

        startDate = Me.Fields.Item("StatementStart").Value
        stopDate = Me.Fields.Item("StatementStop").Value

        'fix dates
        startDate = If(startDate Is Nothing Or startDate Is DBNull.Value, "", Date.Parse(startDate).ToShortDateString())
        ' A missing or DBNull date becomes an empty string, so a null stop date leaves the period
        ' ending in "To " with nothing after it; any other value must parse as a date or
        ' Date.Parse throws.
        stopDate = If(stopDate Is Nothing Or stopDate Is DBNull.Value, "", Date.Parse(stopDate).ToShortDateString())

        Me.Fields.Item("StatementPeriod").Value = "From " & startDate & " To " & stopDate

        'fix address formatting
        Me.Fields.Item("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields.Item("FamilyCity").Value, Me.Fields.Item("FamilyState").Value, Me.Fields.Item("FamilyZip").Value, True)

        ' The formatted phone overwrites the same field, so controls bound to AgencyPhone show the
        ' formatted value.
        Me.Fields.Item("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields.Item("AgencyPhone").Value)

        Me.Fields.Item("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields.Item("AgencyCity").Value, Me.Fields.Item("AgencyState").Value, Me.Fields.Item("AgencyZip").Value, True)

    End Sub


#End Region

#Region "REPORT GROUPS"

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' Both labels are reset to hidden on every format pass, so a footer only shows plan text
        ' when its own dates qualify.
        lblPPlan.Visible = False
        lblPPVerbage.Visible = False

        'Only Show Payment plan label 
        If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString <> "" Then
            ' Once a plan date exists, txtStartDate must also hold a parseable date.
            If Date.Parse(Me.txtStartDate.Value).Date < Date.Parse(Me.txtPaymentPlanDate.Value).Date Then
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
                ' The delinquent amount is the prior plan charges when above 0, otherwise the plan
                ' charges with empty treated as 0; for example, prior 0 and charges 120 gives 120
                ' formatted as currency.
                lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & FormatCurrency(IIf(Me.txtPriorCharges_PPlan.Value > 0, Me.txtPriorCharges_PPlan.Value, Utilities.DefaultIfEmpty(Me.txtCharges_PPlan.Value, 0))) & " to $0 by " & Me.txtPaymentPlanDate.Value & "."
            End If
        End If

    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        Me.txtPriorCharges.Visible = False
        Me.txtPaymentPlanDate.Visible = False
    End Sub

    ''' <summary>
    ''' Empty totals count as 0; for example, prior 50 plus current -80 gives -30, which takes the
    ''' credit-balance branch and hides the due date.
    ''' </summary>
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format

        'Add up prior and current charges
        Me.txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(Me.txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(Me.txtFinalCurrentCharges.Value, 0)

        'Show/Hide text or assign total due var
        If Me.txtFinalTotalDue.Value = 0 Then
            ' A zero total keeps the amount-due wording but hides the due date, since nothing is
            ' owed.
            Me.lblAmountDue.Value = "Total Amount Due:"
            Me.txtBalanceDueDate.Visible = False
            Me.Label162.Visible = False
        ElseIf Me.txtFinalTotalDue.Value < 0 Then
            Me.lblAmountDue.Value = "Credit Balance:"
            Me.txtBalanceDueDate.Visible = False
            Me.Label162.Visible = False
        Else
            Me.lblAmountDue.Value = "Total Amount Due:"
            Me.txtBalanceDueDate.Visible = True
            Me.Label162.Visible = True
        End If

        'Only Show Payment plan label and its amount if the Start date of the report is before the Payment Plan Date
        If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate.Value, "").ToString = "" Then
            Me.lblPPAmount.Visible = False
            Me.lblPPAmountLine.Visible = False
            Me.txtPPDueDate.Visible = False
            Me.lblPaymentPlayDue.Visible = False
        Else
            ' This is the same strict start-before-plan-date test as the payment-plan footer, so
            ' both show plan content together.
            If Date.Parse(Me.txtStartDate.Value).Date >= Date.Parse(Me.txtPaymentPlanDate.Value).Date Then
                Me.lblPPAmount.Visible = False
                Me.lblPPAmountLine.Visible = False
                Me.txtPPDueDate.Visible = False
                Me.lblPaymentPlayDue.Visible = False
            Else
                Me.lblPPAmount.Visible = True
                Me.lblPPAmountLine.Visible = True

                ' The plan due date is copied from the plan date only while prior charges remain
                ' positive.
                If txtFinalPriorCharges.Value > 0 Then 'Display PPlan due date if Prior Amount due > 0
                    Me.txtPPDueDate.Value = Me.txtPaymentPlanDate.Value
                    Me.txtPPDueDate.Visible = True
                    Me.lblPaymentPlayDue.Visible = True
                Else
                    Me.txtPPDueDate.Visible = False
                    Me.lblPaymentPlayDue.Visible = False
                End If
            End If
        End If
    End Sub

#End Region

End Class
