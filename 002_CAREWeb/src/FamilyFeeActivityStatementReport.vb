' Builds a family fee activity statement as an ActiveReports section report. DataInitialize
' registers three calculated fields. FetchData, run for each record, fills them from the statement
' dates and the family and provider address columns, and it reformats the provider phone in place.
' When the family footer is formatted, the label beside the final total is chosen by the total's
' sign.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyFeeActivityStatementReport

#Region "Private Variables"
#End Region

#Region "Report Events"
    ''' <summary>
    ''' These fields are not bound columns, so they must exist before FetchData assigns their
    ''' values.
    ''' </summary>
    Private Sub FamilyFeeActivityStatementReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("ProviderCityStZipFormatted")
    End Sub
    Private Sub FamilyFeeActivityStatementReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' txtDate shows today's date without a time part.
        txtDate.Value = Now.Date
        txtStatementPeriod.Value = "From " & IIf(IsDBNull(Me.Fields("StatementStart").Value), "[No Date Entered]", Me.Fields("StatementStart").Value) &
        " To " & IIf(IsDBNull(Me.Fields("StatementStop").Value), "[No Date Entered]", Me.Fields("StatementStop").Value)

        Dim strStatementPeriodText As String = "From "

        If Utilities.DefaultIfEmpty(Me.Fields("StatementStart").Value, "").ToString <> "" Then
            ' The value is parsed and .Date drops any time of day before the date is joined into
            ' the text.
            strStatementPeriodText = strStatementPeriodText & Date.Parse(CStr(Me.Fields("StatementStart").Value)).Date & " To "
        Else
            ' A missing start date puts the placeholder in its place, and the text still continues
            ' with " To ".
            strStatementPeriodText = strStatementPeriodText & " [No Date Entered]  To "
        End If

        If Utilities.DefaultIfEmpty(Me.Fields("StatementStop").Value, "").ToString <> "" Then
            strStatementPeriodText = strStatementPeriodText & Date.Parse(CStr(Me.Fields("StatementStop").Value)).Date
        Else
            strStatementPeriodText = strStatementPeriodText & " [No Date Entered] "
        End If

        Me.Fields("StatementPeriod").Value = strStatementPeriodText

        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        Me.Fields("ProviderCityStZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, True)
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
    End Sub
    Private Sub FamilyIDFooter_Format1(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' A zero total is shown as an amount due; only a negative total is labelled as a credit.
        If txtFinalTotalDue.Value >= 0 Then
            lblAmountDue.Value = "Total Amount Due:"
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
        End If
    End Sub

#End Region


End Class
