''' <summary>
''' Builds a report that shows either the re-opened or the returned Trustline applications for a
''' date range. The four header and subtitle fields are added when data is initialized, so they must
''' exist before each fetch writes the date-range text into them. The report format parameter picks
''' which set of header controls is shown.
''' </summary>
Public Class TrustlineReopenedReturnedReport


    Private Sub TrustlineReopenedReturnedReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("ReopenedHeader")
        Me.Fields.Add("ReopenedSubtitle")
        Me.Fields.Add("ReturnedHeader")
        Me.Fields.Add("ReturnedSubtitle")

    End Sub

    Private Sub TrustlineReopenedReturnedReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Dim StartDate As String = ""
        ' A date is formatted only when the parameter passes both checks; otherwise it stays empty
        ' and the text reads "Between  and ".
        If (Utilities.ReplaceValue(Me.Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing) And IsDBNull(Me.Parameters("@criStartDate").Value) = False Then
            StartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString()).ToShortDateString()
        End If

        Dim StopDate As String = ""
        If (Utilities.ReplaceValue(Me.Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing) And IsDBNull(Me.Parameters("@criStopDate").Value) = False Then
            StopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value.ToString()).ToShortDateString()
        End If

        Me.Fields("ReopenedHeader").Value = $"Applications Re-opened Between {StartDate} and {StopDate}"
        Me.Fields("ReopenedSubtitle").Value = $"The following providers have Trustline ReApplication dates falling between {StartDate} and {StopDate}."
        Me.Fields("ReturnedHeader").Value = $"Applications Returned Between {StartDate} and {StopDate}"
        Me.Fields("ReturnedSubtitle").Value = $"The following providers returned their Trustline applications between {StartDate} and {StopDate}."
        ' Shows the provider name and ID, for example "Name - 123".
        txtPvInfo.Value = Me.Fields("ProviderName").Value + " - " + Me.Fields("ProviderID").Value.ToString()
    End Sub

    Private Sub TrustlineReopenedReturnedReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' A format of 1 shows only the re-opened controls; any other value, such as 2, shows only
        ' the returned ones.
        Dim IsReopenedReport As Boolean = (CDbl(Me.Parameters("@criReportFormatID").Value) = 1)
        txtHeader1.Visible = IsReopenedReport
        txtInfo1.Visible = IsReopenedReport
        lblLabel1.Visible = IsReopenedReport

        txtHeader2.Visible = Not IsReopenedReport
        txtInfo2.Visible = Not IsReopenedReport
        lblLabel2.Visible = Not IsReopenedReport
    End Sub
End Class
