Public Class VoucherExportFileSummaryReport_Norrodex

    Private Sub VoucherExportFileSummaryReport_Norrodex_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

        Me.Fields.Add("DateRange")

    End Sub

    Private Sub VoucherExportFileSummaryReport_Norrodex_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData

        'set the dates to a common string format
        Dim strStartDate As String = ""
        ' A date is formatted only when ReplaceValue does not yield Nothing and the value is not
        ' DBNull; otherwise the empty string stays.
        If (Utilities.ReplaceValue(Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Parameters("@criStartDate").Value)) Then
            strStartDate = Convert.ToDateTime(Parameters("@criStartDate").Value.ToString()).ToShortDateString
        End If
        Dim strStopDate As String = ""
        If (Utilities.ReplaceValue(Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Parameters("@criStopDate").Value)) Then
            strStopDate = Convert.ToDateTime(Parameters("@criStopDate").Value.ToString()).ToShortDateString
        End If

        ' If only the start date is set, the text ends with "and " followed by nothing.
        Fields("DateRange").Value = String.Format("Exported between {0} and {1}", strStartDate, strStopDate)

    End Sub

End Class
