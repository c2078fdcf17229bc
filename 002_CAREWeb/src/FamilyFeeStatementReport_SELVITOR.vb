''' <summary>
''' Builds a family fee statement report. DataInitialize registers calculated fields, and FetchData
''' fills them for each record from the data fields and report parameters. The section Format
''' handlers then show or hide labels based on the header parameter, the detail-type values and the
''' final total.
''' </summary>
Public Class FamilyFeeStatementReport_SELVITOR
    ''' <summary>
    ''' Registers the calculated fields that FetchData assigns on each record; the other field names
    ''' read there come from the data source.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_SELVITOR_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("FinalTotalDue")
        Me.Fields.Add("TotalAmountDueIDF")
        Me.Fields.Add("DueDate")
        Me.Fields.Add("AgencyCityStZip")
    End Sub

    ''' <summary>
    ''' Runs per record: reformats the phone and family name in place, then derives the statement
    ''' period, address lines and totals.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_SELVITOR_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'process formatting to display content. 
        Me.Fields.Item("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Me.Fields.Item("FamilyName").Value = UCase(Me.Fields("FamilyName").Value)

        Dim tmpStartD As Object
        Dim tmpStopD As Object

        tmpStartD = Me.Fields("StatementStart").Value
        tmpStopD = Me.Fields("StatementStop").Value

        ' A null or DBNull date becomes an empty string, so a missing stop date yields "From
        ' <start> To "; any other value goes to DateTime.Parse and must be parseable.
        tmpStartD = If(tmpStartD Is Nothing Or tmpStartD Is DBNull.Value, "", DateTime.Parse(tmpStartD).ToShortDateString)
        tmpStopD = If(tmpStopD Is Nothing Or tmpStopD Is DBNull.Value, "", DateTime.Parse(tmpStopD).ToShortDateString)

        Me.Fields.Item("StatementPeriod").Value = "From " & tmpStartD & " To " & tmpStopD

        Me.Fields.Item("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value,
                                                                               Fields("FamilyState").Value,
                                                                               Fields("FamilyZip").Value,
                                                                               True)

        ' Late-bound sum of the prior and current totals; e.g. prior -50 and current 30 give -20,
        ' which sets TotalAmountDueIDF to 0 below while FinalTotalDue keeps -20.
        Me.Fields.Item("FinalTotalDue").Value = Fields("PriorTotal").Value + Fields("CurrentTotal").Value

        If Me.Fields("FinalTotalDue").Value < 0 Then
            Me.Fields.Item("TotalAmountDueIDF").Value = 0
        Else
            Me.Fields.Item("TotalAmountDueIDF").Value = Me.Fields("FinalTotalDue").Value
        End If

        ' The due date comes from the _DueDate report parameter, so every record gets the same
        ' value.
        Me.Fields.Item("DueDate").Value = Me.Parameters("_DueDate").Value

        Me.Fields.Item("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)

    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format

        If txtFinalTotalDue.Value < 0 Then
            lblCreditBalance.Visible = True
        Else
            lblCreditBalance.Visible = False
        End If

        ' This assignment sets the final state: the credit label is visible only for a negative
        ' final total.
        lblCreditBalance.Visible = (txtFinalTotalDue.Value < 0)

    End Sub

    ''' <summary>
    ''' Detail type 1 shows the prior-total label and box, type 2 shows the current ones, and any
    ''' other value hides all four.
    ''' </summary>
    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format
        lblPriorTotal.Visible() = (txtDetailTypeFooter.Value = 1)
        lblCurrentTotal.Visible() = (txtDetailTypeFooter.Value = 2)

        txtPriorTotal.Visible() = (txtDetailTypeFooter.Value = 1)
        txtCurrentTotal.Visible() = (txtDetailTypeFooter.Value = 2)
    End Sub


    ''' <summary>
    ''' The same type codes select the prior-charges or new-charges heading; any other value hides
    ''' both.
    ''' </summary>
    Private Sub DetailTypeHeader_Format(sender As Object, e As EventArgs) Handles DetailTypeHeader.Format
        lblPriorCharges.Visible() = (txtDetailTypeHeader.Value = 1)
        lblNewCharges.Visible() = (txtDetailTypeHeader.Value = 2)
    End Sub

    ''' <summary>
    ''' A _Header value of 1 shows the parent-fees heading, and any other value shows the
    ''' ineligible-care heading.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_SELVITOR_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        If Me.Parameters("_Header").Value = 1 Then
            lblParentFees.Visible = True
            lblIneligibleCare.Visible = False
        Else
            lblParentFees.Visible = False
            lblIneligibleCare.Visible = True
        End If

    End Sub

End Class
