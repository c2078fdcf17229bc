' Builds the header text for a GrapeCity section report on Trustline application receipts, which
' comes in two formats. DataInitialize registers four text fields, and FetchData fills them for
' each record from the effective-date and past-due-days parameters. ReportStart uses the format
' parameter to show exactly one header and info pair.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class TrustlineReceiptReport

    Private Sub TrustlineReceiptReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Calculated fields must be added here before FetchData can assign them by name.
        Me.Fields.Add("NotReceivedHeader")
        Me.Fields.Add("NotReceivedSubtitle")
        Me.Fields.Add("ReceivedBeyondHeader")
        Me.Fields.Add("ReceivedBeyondSubtitle")

    End Sub

    Private Sub TrustlineReceiptReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Dim effectiveDate As String = ""
        If Utilities.ReplaceValue(Me.Parameters("@criEffectiveDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Me.Parameters("@criEffectiveDate").Value) Then
            ' Only the short date part is kept. When the check fails, the string stays empty and
            ' the sentences show a gap.
            effectiveDate = Convert.ToDateTime(Me.Parameters("@criEffectiveDate").Value.ToString).ToShortDateString
        End If

        Dim pastDueDays As String = ""
        If Utilities.ReplaceValue(Me.Parameters("@criPastDueDays").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Me.Parameters("@criPastDueDays").Value) Then
            pastDueDays = Me.Parameters("@criPastDueDays").Value.ToString
        End If

        ' With pastDueDays "30", this reads "Applications Not Received Within 30 Days of Due
        ' Date".
        Me.Fields("NotReceivedHeader").Value = $"Applications Not Received Within {pastDueDays} Days of Due Date"
        Me.Fields("NotReceivedSubtitle").Value = $"As of {effectiveDate}, the following providers failed to return their Trustline applications within {pastDueDays} days of the Trustline Packet Due Date."
        Me.Fields("ReceivedBeyondHeader").Value = $"Applications Received More Than {pastDueDays} Days After Due Date"
        Me.Fields("ReceivedBeyondSubtitle").Value = $"As of {effectiveDate}, the following providers returned their Trustline applications more than {pastDueDays} days after the Trustline Packet Due Date."

        ' Concatenates the name with the ID text, giving for example "Name - 42".
        Me.txtPvInfo.Value = Me.Fields("ProviderName").Value + " - " + Me.Fields("ProviderID").Value.ToString

    End Sub

    Private Sub TrustlineReceiptReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' A format ID of 1 selects the not-received pair. Any other value shows the
        ' received-beyond pair.
        Dim NotReceivedFormat As Boolean = (Me.Parameters("@criReportFormatID").Value = 1)
        Me.txtHeader1.Visible = NotReceivedFormat
        Me.txtInfo1.Visible = NotReceivedFormat

        Me.txtHeader2.Visible = Not NotReceivedFormat
        Me.txtInfo2.Visible = Not NotReceivedFormat

    End Sub


End Class
