' Produces a family fee statement in English or Spanish from the report's data fields and
' date-range parameters. DataInitialize registers calculated fields, and FetchData fills them for
' each record with formatted address lines. FetchData also formats the agency phone and writes the
' statement period into both language text boxes. Each section's Format handler calls ShowSpanish,
' which shows or hides controls by their "Spanish" tag according to the record's Spanish flag. The
' payment plan section and family footer add their own rules: they compare the statement start
' date with the payment plan date to decide whether plan text and amounts appear, and they compute
' the total due and its label.
Partial Public Class FamilyFeeStatementReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport


    ''' <summary>
    ''' Calculated fields must be registered here, before any FetchData runs, so that FetchData can
    ''' assign their values.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_NorreZa_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyCityStateZip")
        Fields.Add("PaymentPlanText")
        Fields.Add("AgencyCityStZip")
    End Sub

    Private Sub FamilyFeeStatementReport_NorreZa_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)
        ' A missing Spanish flag becomes False, so the Format handlers that read this field get a
        ' Boolean.
        Fields("Spanish").Value = Utilities.DefaultIfEmpty(Fields("Spanish").Value, False)
        ' A missing start or stop parameter becomes an empty string, leaving that date blank in
        ' the period text.
        txtStatementPeriodSpanish.Value = "De " & Utilities.DefaultIfEmpty(Parameters("@criStartDate").Value, "") & " A " & Utilities.DefaultIfEmpty(Parameters("@criStopDate").Value, "")
        txtStatementPeriodEnglish.Value = "From " & Utilities.DefaultIfEmpty(Parameters("@criStartDate").Value, "") & " To " & Utilities.DefaultIfEmpty(Parameters("@criStopDate").Value, "")

        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        ShowSpanish("FamilyIDHeader", Utilities.DefaultIfEmpty(Fields("Spanish").Value, False))
    End Sub


    ''' <summary>
    ''' Only tag values 1 to 4 change visibility; controls with any other tag value keep the
    ''' visibility they already had.
    ''' </summary>
    Private Sub ShowSpanish(strSection As String, booSpanish As Boolean)
        'args: strSection as String and boosepanish as Boolean
        'returns: no values but hides Spanish controls tagged "Spanish=true"
        For Each c In Sections(strSection).Controls
            Select Case Utilities.GetTag(c.Tag, "Spanish")
                Case "1" 'Spanish 
                    c.Visible = booSpanish
                Case "2" 'English
                    c.Visible = Not booSpanish
                Case "3" 'Always visible (Translation labels)
                    c.Visible = True
                Case "4" 'Always Suppressed
                    c.Visible = Not True
            End Select
        Next

    End Sub

    Private Sub hdrPageHeader_Format(sender As Object, e As EventArgs) Handles hdrPageHeader.Format
        ShowSpanish("hdrPageHeader", Utilities.DefaultIfEmpty(Fields("Spanish").Value, False))
    End Sub

    Private Sub PPlan_Format(sender As Object, e As EventArgs) Handles PPlan.Format

        ' Everything is hidden first, so the section stays hidden when there is no plan date or
        ' when the statement starts on or after that date.
        Sections("PPlan").Visible = False
        lblPPlan.Visible = False
        lblPPlanSpanish.Visible = False
        lblPPVerbage.Visible = False

        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then
            'Do nothing
        Else
            ' Plan text appears only when the statement start date is strictly earlier than the
            ' payment plan date.
            If Date.Parse(txtStartDate.Value).Date < Date.Parse(Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, Date.Now.Date)).Date Then
                If Utilities.DefaultIfEmpty(txtSpanish_PPlan.Value, False) = True Then
                    Sections("PPlan").Visible = True
                    lblPPlanSpanish.Visible = True
                    lblPPVerbage.Visible = True
                    ' The quoted amount is the prior charges when they are above zero and
                    ' otherwise the current charges; for example, prior 0 and charges 150 quote
                    ' 150 formatted as currency.
                    lblPPVerbage.Text = "Usted aceptó pagar su cuenta familiar según el siguiente plan para que su balance disminuya de los " & FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, txtCharges_PPlan.Value)) & " a los $0 por el día " & txtPaymentPlanDate.Value & "."
                Else
                    Sections("PPlan").Visible = True
                    lblPPlan.Visible = True
                    lblPPVerbage.Visible = True
                    lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0))) & " to $0 by " & txtPaymentPlanDate.Value & "."
                End If

            End If
        End If

    End Sub

    Private Sub GroupFooterFamilyID_Format(sender As Object, e As EventArgs) Handles groupFooterFamilyID.Format

        ' Missing prior or current charges count as zero; for example, prior 120 and current -200
        ' give -80, which selects the credit label below.
        txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0)
        txtBalanceDueDate_DorreRix.Value = Utilities.DefaultIfEmpty(txtBalanceDueDate.Value, 0)

        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Cantidad a Pagar:"
            txtBalanceDueDate_DorreRix.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Balance de Crédito:"
            txtBalanceDueDate_DorreRix.Visible = False
        Else
            lblAmountDue.Value = "Cantidad a Pagar:"
            ' A positive balance is due on the day after the date Utilities.LastDayOfMonth returns
            ' for the statement start date.
            txtBalanceDueDate_DorreRix.Value = Utilities.LastDayOfMonth(Date.Parse(txtStartDate.Value).Date).AddDays(1)
            txtBalanceDueDate_DorreRix.Visible = True
        End If


        ' This runs before the payment plan block, so the visibility set below for the plan
        ' controls overrides whatever their tags set.
        ShowSpanish("groupFooterFamilyID", Utilities.DefaultIfEmpty(txtSpanish.Value, False))


        ' With no plan date, or with a start date on or after it, every payment plan amount and
        ' due-by control is hidden.
        If Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then
            lblPPAmount.Visible = False
            lblPPAmountSpanish.Visible = False
            lblPPDueBySpanish.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPlanDueBy.Visible = False

        Else
            If Date.Parse(txtStartDate.Value).Date >= Date.Parse(txtPaymentPlanDate.Value).Date Then
                lblPPAmount.Visible = False
                lblPPAmountSpanish.Visible = False
                lblPPDueBySpanish.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                lblPPlanDueBy.Visible = False

            Else

                ' When prior charges are zero or less, these controls keep the visibility they
                ' already had from ShowSpanish or from an earlier group.
                If txtFinalPriorCharges.Value > 0 Then
                    lblPPAmountLine.Visible = True
                    txtPPDueDate.Visible = True

                    If Utilities.DefaultIfEmpty(txtSpanish.Value, False) = True Then
                        lblPPAmountSpanish.Visible = True
                        lblPPDueBySpanish.Visible = True
                        lblPPAmount.Visible = False
                        lblPPlanDueBy.Visible = False
                    Else
                        lblPPAmount.Visible = True
                        lblPPlanDueBy.Visible = True
                        lblPPAmountSpanish.Visible = False
                        lblPPDueBySpanish.Visible = False
                    End If
                End If
            End If
        End If

    End Sub

End Class
