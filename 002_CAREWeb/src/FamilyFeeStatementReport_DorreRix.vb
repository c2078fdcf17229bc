' Builds a per-family fee statement as an ActiveReports section report. DataInitialize registers
' three calculated fields, and FetchData fills them for each record from the bound statement,
' family and agency columns. Detail1 adds a row's Charges into CurrentCharges when its invoice
' date is on or after the statement start. At each family footer, the prior and current totals are
' summed to pick the amount-due label, the balance due date and the payment-plan lines. The
' _FamilyFeeStatement and _DueDate parameters can override the due date, and PageHeader picks the
' receipt or statement heading from the ReportHeader parameter.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports GrapeCity.ActiveReports.Extensibility.Rendering.Components

Public Class FamilyFeeStatementReport_DorreRix

    ''' <summary>
    ''' These fields have no source column, so they must be added here before FetchData writes to
    ''' them for each record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_DorreRix_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencyCityStZip")

    End Sub

    Private Sub FamilyFeeStatementReport_DorreRix_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim StartDate = Me.Fields("StatementStart").Value
        Dim StopDate = Me.Fields("StatementStop").Value

        ' A missing date becomes an empty string instead of reaching DateTime.Parse, so a
        ' statement with no stop date reads "From 1/1/2020 To ".
        StartDate = If(StartDate Is Nothing Or StartDate Is System.DBNull.Value, "", DateTime.Parse(StartDate).ToShortDateString)
        StopDate = If(StopDate Is Nothing Or StopDate Is System.DBNull.Value, "", DateTime.Parse(StopDate).ToShortDateString)

        Me.Fields("StatementPeriod").Value = "From " & StartDate & " To " & StopDate

        ' The family address passes False and the agency address passes True to the same
        ' formatter, so the two lines may come out formatted differently.
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, False)

        Me.Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)
        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)

    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format

        ' Empty totals count as zero, so prior charges of 40 with no current charges gives 40 due.
        txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0)

        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate_DorreRix.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate_DorreRix.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            ' A positive balance is due on the day after the date that LastDayOfMonth returns for
            ' the statement start.
            txtBalanceDueDate_DorreRix.Value = Utilities.LastDayOfMonth(DateTime.Parse(txtStartDate.Value.ToString).Date).AddDays(1)
            txtBalanceDueDate_DorreRix.Visible = True
        End If

        If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            Label7.Visible = False
        Else
            Dim StartDate = DateTime.Parse(txtStartDate.Value.ToString).Date
            Dim PPDate = DateTime.Parse(txtPaymentPlanDate_Footer.Value.ToString).Date

            ' A payment plan dated before the statement start is hidden along with its labels.
            If StartDate > PPDate Then

                lblPPAmount.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                Label7.Visible = False

            Else

                lblPPAmount.Visible = True
                lblPPAmountLine.Visible = True

                ' Label7 is shown only when money is owed; a zero or credit balance leaves it as
                ' set earlier.
                If txtFinalTotalDue.Value > 0 Then
                    txtPPDueDate.Value = txtPaymentPlanDate_Footer.Value
                    txtPPDueDate.Visible = True
                    Label7.Visible = True
                Else
                    txtPPDueDate.Visible = True
                End If

            End If

        End If

        ' When this parameter is 2, a supplied _DueDate replaces the computed due date. Without a
        ' _DueDate, both the due date and its label are hidden, even when a balance is owed.
        If Me.Parameters("_FamilyFeeStatement").Value = 2 Then

            If Utilities.DefaultIfEmpty(Me.Parameters("_DueDate").Value, "").ToString = "" Then
                txtBalanceDueDate_DorreRix.Visible = False
                lblBalanceDueBy.Visible = False
            Else
                txtBalanceDueDate_DorreRix.Value = Me.Parameters("_DueDate").Value
                txtBalanceDueDate.Visible = False
                txtBalanceDueDate_DorreRix.Visible = True
                lblBalanceDueBy.Visible = True
            End If

        Else
            txtBalanceDueDate_DorreRix = txtBalanceDueDate
        End If

    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

        ' The parameter is compared with the string "2". Any other value, including an empty one,
        ' shows the statement heading.
        If Me.Parameters("ReportHeader").Value = "2" Then
            lblReceiptHeader.Visible = True
            lblStatementHeader.Visible = False
        Else
            lblReceiptHeader.Visible = False
            lblStatementHeader.Visible = True
        End If

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' Rows with no invoice date or no Charges are skipped. Earlier invoices are left out of
        ' CurrentCharges, and the comparison relies on late-bound field values.
        If Me.Fields("InvoiceDate").Value IsNot System.DBNull.Value AndAlso ((Me.Fields("InvoiceDate").Value >= Me.Fields("StatementStart").Value) And Not Me.Fields("Charges").Value Is System.DBNull.Value) Then
            Me.Fields("CurrentCharges").Value = Me.Fields("CurrentCharges").Value + Me.Fields("Charges").Value
        End If

    End Sub


End Class
