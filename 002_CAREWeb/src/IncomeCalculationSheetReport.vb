' Report code that decides, as each section is laid out, which labels, text boxes, shapes and
' check boxes print, based on values bound to the current record and group. GroupHeader2 turns the
' detail band on or off, Detail1 shows hours only for hourly pay, and GroupHeader1 and
' GroupFooter1 choose between the family fee panel and the food program panel. A Visible setting
' stays in force until a handler changes it again, so the handlers must set each control
' explicitly for every case or the previous group's choice carries over. Inside GroupFooter1 the
' order of the three blocks matters.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports

Public Class IncomeCalculationSheetReport


    Private Sub IncomeCalculationSheetReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

    End Sub

    ''' <summary>
    ''' Runs before each GroupHeader2 instance prints; Detail1.Visible persists across groups, so
    ''' both branches set it.
    ''' </summary>
    Private Sub GroupHeader2_Format(sender As Object, e As EventArgs) Handles GroupHeader2.Format
        ' Example: a value of 3 shows the detail rows for this group, while 0 or any negative
        ' number hides them.
        If txtMaxRowID.Value > 0 Then
            Detail1.Visible = True
        Else
            Detail1.Visible = False
        End If
    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        ' Fee type picks the fee lines. 0 shows full-time and part-time fees, 1 only full-time, 2
        ' only part-time, and any other code (for example 5) hides both.
        Select Case txtFamilyFeeTypeID.Value
            Case 0
                lblFullTimeFee.Visible = True
                txtFullTimeFee.Visible = True
                lblPartTimeFee.Visible = True
                txtPartTimeFee.Visible = True
            Case 1
                lblFullTimeFee.Visible = True
                txtFullTimeFee.Visible = True
                lblPartTimeFee.Visible = False
                txtPartTimeFee.Visible = False
            Case 2
                lblPartTimeFee.Visible = True
                txtPartTimeFee.Visible = True
                lblFullTimeFee.Visible = False
                txtFullTimeFee.Visible = False
            Case Else
                lblFullTimeFee.Visible = False
                txtFullTimeFee.Visible = False
                lblPartTimeFee.Visible = False
                txtPartTimeFee.Visible = False
        End Select

        ' Any non-null state median, zero included, shows the SMI pair. Only a database null hides
        ' it.
        If txtStateMedian.Value IsNot DBNull.Value Then
            txtSMI.Visible = True
            lblSMI.Visible = True
        Else
            txtSMI.Visible = False
            lblSMI.Visible = False
        End If

        ' This block must stay after the fee-type and state-median blocks, because code 2 hides
        ' what they show. IncomeAssessment 1 shows the family fee panel (its fees as the fee type
        ' sets them), 2 shows the food program panel, and any other value shows both.
        Select Case txtIncomeAssessment.Value
            ' Code 1 does not touch the full-time, part-time or SMI controls, so they keep what
            ' the fee-type and state-median blocks chose above.
            Case 1
                lblFamilyFees.Visible = True
                shpFamilyFees.Visible = True
                lblSize.Visible = True
                txtSize.Visible = True
                lblRank.Visible = True
                txtRank.Visible = True
                lblPercentile.Visible = True
                txtPercentile.Visible = True
                chkWaiveFee.Visible = True
                lblIncomeTotal.Visible = True
                txtIncomeTotal.Visible = True
                lblFamilyFeeEffectiveDate.Visible = True
                txtFamilyFeeEffectiveDate.Visible = True
                lblFamilyFeeSchedule.Visible = True
                txtFamilyFeeSchedule.Visible = True
                lblFamilyFeeType.Visible = True
                txtFamilyFeeType.Visible = True
                ' Each food program control is hidden here, so nothing shown by an earlier group's
                ' code 2 or default case stays on the page.
                lblFoodProgram.Visible = False
                shpFoodProgram.Visible = False
                lblFoodProgramSize.Visible = False
                txtFoodProgramSize.Visible = False
                lblFoodProgramEligibility.Visible = False
                txtFoodProgramEligibility.Visible = False
                chkWaiveFoodProgramEligibility.Visible = False
                lblFoodProgramIncomeTotal.Visible = False
                txtFoodProgramIncomeTotal.Visible = False
                lblFoodProgramEffectiveDate.Visible = False
                txtFoodProgramEffectiveDate.Visible = False
            ' Code 2 sets every family fee control to hidden, including the fee and SMI lines, so
            ' earlier choices cannot show through.
            Case 2
                lblFoodProgram.Visible = True
                shpFoodProgram.Visible = True
                lblFoodProgramSize.Visible = True
                txtFoodProgramSize.Visible = True
                lblFoodProgramEligibility.Visible = True
                txtFoodProgramEligibility.Visible = True
                chkWaiveFoodProgramEligibility.Visible = True
                lblFoodProgramIncomeTotal.Visible = True
                txtFoodProgramIncomeTotal.Visible = True
                lblFoodProgramEffectiveDate.Visible = True
                txtFoodProgramEffectiveDate.Visible = True
                lblFamilyFees.Visible = False
                shpFamilyFees.Visible = False
                lblSize.Visible = False
                txtSize.Visible = False
                lblRank.Visible = False
                txtRank.Visible = False
                lblPercentile.Visible = False
                txtPercentile.Visible = False
                lblFullTimeFee.Visible = False
                txtFullTimeFee.Visible = False
                lblPartTimeFee.Visible = False
                txtPartTimeFee.Visible = False
                chkWaiveFee.Visible = False
                lblIncomeTotal.Visible = False
                txtIncomeTotal.Visible = False
                lblFamilyFeeEffectiveDate.Visible = False
                txtFamilyFeeEffectiveDate.Visible = False
                txtSMI.Visible = False
                lblSMI.Visible = False
                lblFamilyFeeSchedule.Visible = False
                txtFamilyFeeSchedule.Visible = False
                lblFamilyFeeType.Visible = False
                txtFamilyFeeType.Visible = False
            ' Any other code shows both panels. As in code 1, the fee and SMI lines keep the state
            ' the earlier blocks gave them. Example: code 0 with fee type 2 shows both panels with
            ' only the part-time fee.
            Case Else
                lblFamilyFees.Visible = True
                shpFamilyFees.Visible = True
                lblSize.Visible = True
                txtSize.Visible = True
                lblRank.Visible = True
                txtRank.Visible = True
                lblPercentile.Visible = True
                txtPercentile.Visible = True
                chkWaiveFee.Visible = True
                lblIncomeTotal.Visible = True
                txtIncomeTotal.Visible = True
                lblFamilyFeeEffectiveDate.Visible = True
                txtFamilyFeeEffectiveDate.Visible = True
                lblFoodProgram.Visible = True
                shpFoodProgram.Visible = True
                lblFoodProgramSize.Visible = True
                txtFoodProgramSize.Visible = True
                lblFoodProgramEligibility.Visible = True
                txtFoodProgramEligibility.Visible = True
                chkWaiveFoodProgramEligibility.Visible = True
                lblFoodProgramIncomeTotal.Visible = True
                txtFoodProgramIncomeTotal.Visible = True
                lblFoodProgramEffectiveDate.Visible = True
                txtFoodProgramEffectiveDate.Visible = True
                lblFamilyFeeSchedule.Visible = True
                txtFamilyFeeSchedule.Visible = True
                lblFamilyFeeType.Visible = True
                txtFamilyFeeType.Visible = True
        End Select
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

        ' This handler only turns effective dates on and never hides one. Example: code 2 shows
        ' the food program date and leaves the family fee date as it was last set. Hiding is left
        ' to GroupFooter1's assessment block.
        Select Case txtIncomeAssessment.Value
            Case 1
                lblFamilyFeeEffectiveDate.Visible = True
                txtFamilyFeeEffectiveDate.Visible = True
            Case 2
                lblFoodProgramEffectiveDate.Visible = True
                txtFoodProgramEffectiveDate.Visible = True
            Case Else
                lblFamilyFeeEffectiveDate.Visible = True
                txtFamilyFeeEffectiveDate.Visible = True
                lblFoodProgramEffectiveDate.Visible = True
                txtFoodProgramEffectiveDate.Visible = True
        End Select
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Reads the pay period from the bound field itself rather than from a text box on the
        ' report.
        Dim payPeriod As Object = Fields("IncomePayPeriod").Value
        ' A null pay period is handled apart from the Select so that it never reaches the string
        ' comparison, and it hides the hours box.
        If payPeriod IsNot DBNull.Value Then
            ' Only the exact text "Hourly" shows the calculated total hours. Any other pay period
            ' hides it.
            Select Case payPeriod
                Case "Hourly"
                    txtCalcTotalHours.Visible = True
                Case Else
                    txtCalcTotalHours.Visible = False
            End Select
        Else
            txtCalcTotalHours.Visible = False
        End If
    End Sub

End Class
