Public Class FamilyFeeStatementReport
    ''' <summary>
    ''' These fields must exist before FetchData assigns to them.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        'Statement period = "From " & statement start & " To " & statement end
        Fields.Add("StatementPeriod")

        'City state zip = city, state zip
        Fields.Add("FamilyCityStateZip")

        ' Payment plan prior charges
        Fields.Add("PriorCharges")
    End Sub

    ''' <summary>
    ''' The plan text quotes prior charges when they are positive, otherwise current charges.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Format the agency phone
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        Dim StatementStart As Object = Fields("StatementStart").Value
        Dim StatementStop As Object = Fields("StatementStop").Value
        ' Nothing or DBNull becomes an empty string, so the period reads "From  To " instead of
        ' failing. Text that is not a date makes DateTime.Parse throw.
        StatementStart = If((StatementStart Is Nothing Or StatementStart Is System.DBNull.Value), "", DateTime.Parse(StatementStart).ToShortDateString)
        StatementStop = If((StatementStop Is Nothing Or StatementStop Is System.DBNull.Value), "", DateTime.Parse(StatementStop).ToShortDateString)
        Fields("StatementPeriod").Value = "From " & StatementStart & " To " & StatementStop

        'City state zip
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)

        'Payment plan text populate the start of the text payment plan verbiage
        txtPPVerbage.Value = "You agreed to the following payment plan to bring your delinquent family fee amount of " & _
                            Format(IIf(txtPrior.Value > 0, txtPrior.Value, txtCurrent.Value) _
                                  , "$#.00") & _
                            " to $0 by " _
                            & txtPaymentPlanDate_Footer.Value & "."
    End Sub

    ''' <summary>
    ''' txtFinalTotalDue is the Balance subtotal for the current family. Zero and positive both read
    ''' "Total Amount Due", but only a positive amount shows a due-by date. A negative amount reads
    ''' "Credit Balance".
    ''' </summary>
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        'apply format to prior & current decode balance due as "Total Amount Due" or "Credit Balance" accordingly
        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
            Label162.Visible = False   'Balance due by verbiage
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"     'total amount due 
            txtBalanceDueDate.Visible = False
            Label162.Visible = False   'Balance due by verbiage
        Else
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = True
            Label162.Visible = True   'Balance due by verbiage
        End If

        'apply format to payment plan date due date if payment plan exists
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString = "" Then
            'payment plan due date  does not exists
            lblPPAmount.Visible = False 'label for payment plan amount
            lblPPAmountLine.Visible = False 'entry line for payment plan amount
            txtPPDueDate.Visible = False        'payment plan due by date
            lblPPDueDate.Visible = False        'payment plan due by label
        Else
            ' A plan whose date falls before the statement start counts as past due, so its amount
            ' line and due date stay hidden. PaymentPlanFooter_Format uses the same test with <=,
            ' so the two sections agree.
            If txtBalanceDueDate.Value > txtPaymentPlanDate_Footer.Value Then
                'payment plan exists but is past due
                lblPPAmount.Visible = False 'label for payment plan amount
                lblPPAmountLine.Visible = False 'entry line for payment plan amount
                txtPPDueDate.Visible = False    'payment plan due by date
                lblPPDueDate.Visible = False    'payment plan due by label
            Else
                'current payment plan exists so display it
                lblPPDueDate.Visible = True     'payment plan due by label
                lblPPAmount.Visible = True      'label for payment plan amount
                lblPPAmountLine.Visible = True 'entry line for payment plan amount
                'if prior charges owed, print payment plan due date
                If txtFinalPriorCharges.Value > 0 Then
                    ' The due date is shown only when prior charges are owed. With none, the plan
                    ' labels appear without a date.
                    txtPPDueDate.Value = txtPaymentPlanDate_Footer.Value    'set the value of the payment due date
                    txtPPDueDate.Visible = True                             'display  the payment plan due date
                Else
                    txtPPDueDate.Visible = False                            'don't display payment plan due date
                End If
            End If
        End If
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' Starts hidden on every format so a plan shown for one family does not carry over to the
        ' next.
        PaymentPlanFooter.Visible = False
        'hides the payment plan verbiage if past due date
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString = "" Then
            'current payment plan does not exist or is paid off don't display the payment plan 
        ElseIf txtBalanceDueDate.Value <= txtPaymentPlanDate_Footer.Value Then
            'current payment plan exists so display the payment plan
            PaymentPlanFooter.Visible = True
            PaymentPlan.Visible = True              'payment plan verbiage header 
            txtPPVerbage.Visible = True            'payment plan verbiage first sentence
        End If 'If payment due date is past or not
    End Sub

End Class
