' Fills and formats a family fee statement in an ActiveReports section report. DataInitialize
' registers two calculated fields, which FetchData fills for each record from the statement dates
' and the family's city, state and zip. The format handlers then work on the bound text boxes.
' They show the payment plan wording when it applies, total the family's charges, pick the
' due-date and credit labels, and title the page.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyFeeStatementReport_SelvaVex

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The fields must be added here, before any FetchData call, because FetchData assigns their
    ''' values for each record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_SelvaVex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
    End Sub

    Private Sub FamilyFeeStatementReport_SelvaVex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Make sure phone is formatted correctly
        Fields!ProviderPhone.Value = FixPhoneFormat(Fields!ProviderPhone.Value)
        'Set variables
        Dim varStatementStart As Object = Fields("StatementStart").Value
        Dim varStatementStop As Object = Fields("StatementStop").Value
        ' A null start becomes an empty string rather than a date, so with only a stop date the
        ' period reads "From  To " followed by the stop's short date.
        varStatementStart = If((varStatementStart Is Nothing Or varStatementStart Is DBNull.Value), "", Date.Parse(varStatementStart).ToShortDateString())
        varStatementStop = If((varStatementStop Is Nothing Or varStatementStop _
           Is DBNull.Value), "", Date.Parse(varStatementStop).ToShortDateString())
        Fields("StatementPeriod").Value = "From " & varStatementStart & " To " & varStatementStop
        Fields("FamilyCityStateZip").Value = FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value,
                                              Fields("FamilyZip").Value, False)
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' Hiding is the default on every format, so a plan shown for one family is not carried
        ' into the next unless its own dates qualify.
        PaymentPlanFooter.Visible = False
        If (DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString() <> "") Then
            ' Shown only when the statement starts on or before the plan date. Date.Parse
            ' throws if the start date is empty or unparseable.
            If (Date.Parse(txtStartDate.Value).Date <= Date.Parse(DefaultIfEmpty(txtPaymentPlanDate.Value, Date.Now.Date)).Date _
                AndAlso txtCharges_PPlan.Value IsNot DBNull.Value) Then
                PaymentPlanFooter.Visible = True
                lblPPlan.Visible = True
                txtPPVerbage.Visible = True
                ' Prior plan charges win when positive; for example, a prior amount of 120 shows
                ' as 120 in currency format even if the plan charges differ.
                txtPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " &
                    FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, txtCharges_PPlan.Value)) _
                    & " to $0 by " & txtPaymentPlanDate.Value & "."
            End If

        End If
    End Sub
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' Empty amounts count as 0; for example, prior 50 plus current -80 gives -30, which takes
        ' the credit branch and hides the due date.
        txtFinalTotalDue.Value = (DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + DefaultIfEmpty(txtFinalCurrentCharges.Value, 0))
        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            If txtBalanceDueDate.Value <> "" Then
                ' The stored due date becomes the day after LastDayOfMonth's result for it.
                txtBalanceDueDate.Value = LastDayOfMonth(CDate(txtBalanceDueDate.Value)).AddDays(1)
            End If
            txtBalanceDueDate.Visible = True
        End If
        ' The plan amount lines follow the footer rule above: they are hidden when there is no
        ' plan date or the statement starts after it.
        If (DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString() = "") Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDB.Visible = False
        ElseIf Date.Parse(txtStartDate.Value).Date > Date.Parse(txtPaymentPlanDate_Footer.Value).Date Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDB.Visible = False
        Else
            lblPPAmount.Visible = True
            lblPPAmountLine.Visible = True
            lblPPDB.Visible = True
            ' The plan due date appears only while prior charges are still positive.
            If txtFinalPriorCharges.Value > 0 Then
                txtPPDueDate.Value = txtPaymentPlanDate_Footer.Value
                txtPPDueDate.Visible = True
            Else
                txtPPDueDate.Visible = False
            End If
        End If

        ' Whatever the branches above set, the final due date value always comes from the _DueDate
        ' parameter; only their visibility choice remains.
        txtBalanceDueDate.Value = Parameters!_DueDate.Value
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' Only the value "2" gives the receipt title, and any other value gives the statement
        ' title.
        If Parameters!ReportHeader.Value = "2" Then
            lblHeader.Text = "Family Fee Receipt"
        Else
            lblHeader.Text = "Family Fee Statement"
        End If
    End Sub
End Class
