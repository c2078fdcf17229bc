''' <summary>
''' Totals transaction counts and payment amounts per program and for the whole report as its
''' sections are formatted. Each detail row adds its fields into the subtotal variables, and each
''' program header resets them. Each program footer displays the subtotals and adds them into the
''' grand totals, and the report footer displays the grand totals. The figures are correct only if
''' each header formats before its rows and each footer formats after them.
''' </summary>
Public Class ARTransactionReport_TotalByProgram
    Dim counterSubtotal, amountSubtotal, cashSubtotal, checkSubtotal, moneyOrderSubtotal, creditCardSubtotal, achSubtotal As Object
    Dim counterGrandtotal, amountGrandtotal, cashGrandtotal, checkGrandtotal, moneyOrderGrandtotal, creditCardGrandtotal, achGrandtotal As Object


    Private Sub ProgramIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramIDHeader.Format
        ' Zeroing here makes each footer's subtotals cover only the rows of its own program group.
        counterSubtotal = 0
        amountSubtotal = 0
        cashSubtotal = 0
        checkSubtotal = 0
        moneyOrderSubtotal = 0
        creditCardSubtotal = 0
        achSubtotal = 0

    End Sub

    Private Sub ProgramIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramIDFooter.Format
        txtSumCounter.Value = counterSubtotal
        txtSumAmount.Value = amountSubtotal
        txtSumCash.Value = cashSubtotal
        txtSumCheckAmt.Value = checkSubtotal
        txtSumMoneyOrder.Value = moneyOrderSubtotal
        txtSumCreditCard.Value = creditCardSubtotal
        txtSumACH.Value = achSubtotal

        ' The grand totals add the values just shown in this footer, so they equal the sum of all
        ' printed subtotals.
        counterGrandtotal += txtSumCounter.Value
        amountGrandtotal += txtSumAmount.Value
        cashGrandtotal += txtSumCash.Value
        checkGrandtotal += txtSumCheckAmt.Value
        moneyOrderGrandtotal += txtSumMoneyOrder.Value
        creditCardGrandtotal += txtSumCreditCard.Value
        achGrandtotal += txtSumACH.Value

    End Sub
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format


        counterSubtotal += Fields("Counter").Value
        ' The amount is the sum of the five payment fields; for example, Cash 10, CheckAmt 5 and
        ' the rest 0 add 15.
        amountSubtotal += Fields("Cash").Value + Fields("CheckAmt").Value + Fields("MoneyOrder").Value + Fields("CreditCard").Value + Fields("ACH").Value
        cashSubtotal += Fields("Cash").Value
        checkSubtotal += Fields("CheckAmt").Value
        moneyOrderSubtotal += Fields("MoneyOrder").Value
        creditCardSubtotal += Fields("CreditCard").Value
        achSubtotal += Fields("ACH").Value

    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        ' This runs after the program footers, so these variables already hold every group's sums.
        txtCounterGrandTotal.Value = counterGrandtotal
        txtAmountGrandTotal.Value = amountGrandtotal
        txtCashGrandTotal.Value = cashGrandtotal
        txtCheckAmtGrandTotal.Value = checkGrandtotal
        txtMoneyOrderGrandTotal.Value = moneyOrderGrandtotal
        txtCreditCardGrandTotal.Value = creditCardGrandtotal
        txtACHGrandTotal.Value = achGrandtotal

    End Sub

End Class
