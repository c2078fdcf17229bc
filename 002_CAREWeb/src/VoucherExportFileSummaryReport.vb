' Builds a report field called "DateRange" from the report's start and stop date parameters. The
' field is registered when data initializes and filled on each fetch.
Imports GrapeCity.ActiveReports

Public Class VoucherExportFileSummaryReport

    Private Sub VoucherExportFileSummaryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' FetchData assigns this field's value, so the field has to be added here first.
        Me.Fields.Add("DateRange")

    End Sub

    Private Sub VoucherExportFileSummaryReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim strStartDate As String = ""
        ' VB's And evaluates both operands. If either test fails, the start date stays an empty
        ' string.
        If (Utilities.ReplaceValue(Me.Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing) And (Not IsDBNull(Me.Parameters("@criStartDate").Value)) Then
            strStartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString).ToShortDateString
        End If
        Dim strStopDate As String = ""
        If (Utilities.ReplaceValue(Me.Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing) And (Not IsDBNull(Me.Parameters("@criStopDate").Value)) Then
            ' ToShortDateString formats the date in the current culture.
            strStopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value.ToString).ToShortDateString
        End If
        ' A missing date leaves its place in the sentence blank.
        Me.Fields("DateRange").Value = String.Format("Exported between {0} and {1}", strStartDate, strStopDate)

    End Sub

End Class
