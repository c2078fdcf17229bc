' Builds a family fee statement as an ActiveReports section report. DataInitialize registers two
' calculated fields, and FetchData fills them for each record while tidying the address, phone and
' names. Each Detail1 format adds qualifying charges to CurrentCharges. The Stub format then
' totals prior and current amounts and picks the amount label.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyFeeStatementReport_TaldaNix

    Dim lngFamilyID As Long

    Private Sub FamilyFeeStatementReport_TaldaNix_DataInitialize(sender As Object, eArgs As EventArgs) Handles Me.DataInitialize
        ' These fields are empty until FetchData assigns them for each record.
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
    End Sub

    Private Sub FamilyFeeStatementReport_TaldaNix_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Dim StatementStartDate As Object, StatementStopDate As Object
        StatementStartDate = Me.Fields.Item("StatementStart").Value
        StatementStopDate = Me.Fields.Item("StatementStop").Value
        ' A null or DBNull date becomes empty text, so the period reads with a blank instead of
        ' failing in DateTime.Parse.
        StatementStartDate = If(StatementStartDate Is Nothing Or StatementStartDate Is DBNull.Value, "", DateTime.Parse(StatementStartDate).ToShortDateString)
        StatementStopDate = If(StatementStopDate Is Nothing Or StatementStopDate Is DBNull.Value, "", DateTime.Parse(StatementStopDate).ToShortDateString)
        Me.Fields.Item("StatementPeriod").Value = "From " & StatementStartDate & " To " & StatementStopDate

        Me.Fields.Item("FamilyCityStateZip").Value = FixCityStateZip(Me.Fields.Item("FamilyCity").Value, Me.Fields.Item("FamilyState").Value, Me.Fields.Item("FamilyZip").Value, True)


        Me.Fields.Item("AgencyPhone").Value = FixPhoneFormat(Me.Fields.Item("AgencyPhone").Value)

        ' Uppercasing happens only when the value is non-empty, so ToString is never called on a
        ' null value.
        If DefaultIfEmpty(Me.Fields.Item("ChildNames").Value, "").ToString <> "" Then Me.Fields.Item("ChildNames").Value = Me.Fields.Item("ChildNames").Value.ToString.ToUpper()
        If DefaultIfEmpty(Me.Fields.Item("FamilyName").Value, "").ToString <> "" Then Me.Fields.Item("FamilyName").Value = Me.Fields.Item("FamilyName").Value.ToString.ToUpper()


    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        'only want to add up charges if they occur after the start of the latest fee statement.

        If Date.Parse(txtFeeStartDate.Value).Date >= Date.Parse(txtStartDate.Value).Date And Not txtCharges.Value Is DBNull.Value Then
            ' The field grows with every qualifying detail row, keeping a running sum of charges.
            Fields("CurrentCharges").Value += txtCharges.Value
        End If
    End Sub

    Private Sub Stub_Format(sender As Object, e As EventArgs) Handles Stub.Format

        'Accumulate the total due by adding prior balance to current balance.

        txtTotalDue.Value = DefaultIfEmpty(txtPriorCharges.Value, 0) + DefaultIfEmpty(txtCurrentDue.Value, 0)
        txtTotalAmountDueIDF.Value = txtTotalDue.Value
        ' The due date comes from the report parameter rather than the data row.
        txtPaymentDueDateIDF.Value = Me.Parameters.Item("_DueDate").Value

        ' Zero and positive totals both show "Total Amount Due:". Only a negative total, for
        ' example -25, shows "Credit Balance:".
        If txtTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
        ElseIf txtTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
        Else : lblAmountDue.Value = "Total Amount Due:"
        End If

    End Sub

End Class
