' Builds a family fee statement from its data rows and report parameters. ReportStart copies each
' underscore-named parameter into a shared SqlParameter list. DataInitialize adds four calculated
' fields, and FetchData fills them on every row from the raw columns, the due-date parameter and
' the comments entry in that list. The section Format handlers then work out the final total due,
' pick the amount label, and show or hide the payment plan footer and the due date.
Imports System.Data.SqlClient
Public Partial Class FamilyFeeStatementReport_MimeNo
	''' <summary>
	''' Filled in ReportStart and read in every FetchData, so the comments lookup depends on
	''' ReportStart running first.
	''' </summary>
	Dim addParams As New List(Of SqlParameter)

	Private Sub FamilyFeeStatementReport_MimeNo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These four fields are not data columns, and FetchData sets them on each row.
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("BalanceDueDate")
        Me.Fields.Add("Comments")

    End Sub

    Private Sub FamilyFeeStatementReport_MimeNo_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        Dim _start As Object = Me.Fields("StatementStart").Value
        Dim _stop As Object = Me.Fields("StatementStop").Value
        ' A missing or DBNull date becomes an empty string, so a row with no stop date reads "From
        ' <start> To " with nothing after it.
        _start = If(IsNothing(_start) Or _start Is DBNull.Value, "", DateTime.Parse(_start).ToShortDateString)
        _stop = If(IsNothing(_stop) Or _stop Is DBNull.Value, "", DateTime.Parse(_stop).ToShortDateString)
        Me.Fields("StatementPeriod").Value = "From " & _start & " To " & _stop

        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, False)
        Me.Fields("BalanceDueDate").Value = Me.Parameters("_DueDate").Value
        Me.Fields("Comments").Value = Utilities.FindParameterValue(addParams, "_Comments")
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
      If Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString <> "" Then
            ' The footer shows only when the statement start falls on or before the plan date.
            If DateTime.Parse(txtStartDate.Value).Date <= DateTime.Parse(txtPaymentPlanDate_Footer.Value).Date Then
                PaymentPlanFooter.Visible = True
            Else
                PaymentPlanFooter.Visible = False
            End If

        Else
            PaymentPlanFooter.Visible = False
        End If

    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' For example, prior 100, payments 40, adjustments 5 and current 60 give a total due of
        ' 125.
        txtFinalTotalDue.Value = txtFinalPriorCharges.Value - txtPayments.Value + txtAdjustments.Value + txtFinalCurrentCharges.Value
        txtFinalTotalDueRemit.Value = txtFinalTotalDue.Value

      If Utilities.DefaultIfEmpty(txtBalanceDueDate.Value, "").ToString <> "" Then
            ' Only a positive total shows the due date. A zero or credit total hides it, and so
            ' does an empty due date.
            If txtFinalTotalDue.Value = 0 Then
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = False
            ElseIf txtFinalTotalDue.Value < 0 Then
                lblAmountDue.Value = "Credit Balance:"
                txtBalanceDueDate.Visible = False
            Else
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = True
            End If
        Else
            txtBalanceDueDate.Visible = False
        End If


    End Sub

    Private Sub FamilyFeeStatementReport_MimeNo_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        For Each param In Me.Parameters

            ' Only parameters whose names start with an underscore are kept, and values that are
            ' empty after type conversion become DBNull.
            If Left(param.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
            End If
        Next
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

        ' A value of "2" gives the receipt title, and any other value gives the statement title.
        If Me.Parameters("ReportHeader").Value = "2" Then
            Me.lblHeader.Text = "Family Fee Receipt"
        Else
            Me.lblHeader.Text = "Family Fee Statement"

        End If
    End Sub

End Class
