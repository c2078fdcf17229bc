' Fills a family fee statement report: computed fields are added once, then each fetched record
' gets its period text, address line and phone formatted and its names upper-cased. Detail rows
' add qualifying charges to CurrentCharges, and the header and footer pick labels from parameters
' and the total due.
Partial Public Class FamilyFeeStatementReport_FENRONOR

    ''' <summary>
    ''' Adds the two computed fields here so they exist before FetchData assigns them on each
    ''' record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_FENRONOR_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("StatementPeriod") ' Add a field to the report.
        Me.Fields.Add("FamilyCityStateZip") ' Add a field to the report.

    End Sub
    Private lngFamilyID As Long
    Private Sub FamilyFeeStatementReport_FENRONOR_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Dim StartDate As Object
        Dim StopDate As Object
        StartDate = Fields.Item("StatementStart").Value
        StopDate = Fields.Item("StatementStop").Value
        ' A null date becomes an empty string, so a missing stop date leaves the period reading
        ' "From x To ".
        StartDate = If(StartDate Is Nothing Or StartDate Is DBNull.Value, "", DateTime.Parse(StartDate).ToShortDateString())
        StopDate = If(StopDate Is Nothing Or StopDate Is DBNull.Value, "", DateTime.Parse(StopDate).ToShortDateString())
        Me.Fields.Item("StatementPeriod").Value = "From " & StartDate & " To " & StopDate


        Me.Fields.Item("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields.Item("FamilyCity").Value, Me.Fields.Item("FamilyState").Value, Me.Fields.Item("FamilyZip").Value, True)
        Me.Fields.Item("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields.Item("AgencyPhone").Value)

        ' Only non-empty names are upper-cased; null values pass through unchanged.
        If Utilities.DefaultIfEmpty(Me.Fields.Item("ChildNames").Value, "").ToString() <> "" Then
            Me.Fields.Item("ChildNames").Value = Me.Fields.Item("ChildNames").Value.ToString().ToUpper()
        End If
        If Utilities.DefaultIfEmpty(Me.Fields.Item("FamilyName").Value, "").ToString() <> "" Then
            Me.Fields.Item("FamilyName").Value = Me.Fields.Item("FamilyName").Value.ToString().ToUpper()
        End If

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        If Me.txtFeeStartDate.Value IsNot DBNull.Value Then
            ' A charge counts only when its fee start date is on or after the report start date
            ' and the charge is not null.
            If (DateTime.Parse(Me.txtFeeStartDate.Value).Date >= DateTime.Parse(Me.txtStartDate.Value).Date And Me.txtCharges.Value IsNot DBNull.Value) Then
                Me.Fields.Item("CurrentCharges").Value += Me.txtCharges.Value
            End If
        End If

    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' Only the value "2" shows the receipt header; any other value shows the parent fees
        ' label.
        If (Me.Parameters.Item("ReportHeader").Value = "2") Then
            Me.lblReceiptHeader.Visible = True
            Me.lblParentFees.Visible = False
        Else
            Me.lblReceiptHeader.Visible = False
            Me.lblParentFees.Visible = True
        End If
    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        Me.txtPaymentDueDateIDF.Value = Me.Parameters.Item("_DueDate").Value
        ' Zero and positive totals both show "Total Amount Due:"; only a negative total shows
        ' "Credit Balance:".
        If txtTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
        ElseIf txtTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
        Else
            lblAmountDue.Value = "Total Amount Due:"
        End If
    End Sub
End Class
