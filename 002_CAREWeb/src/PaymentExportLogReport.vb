' Builds the "DateRange" caption for the payment export log from its start and stop date
' parameters. DataInitialize registers the field, and FetchData then fills it on each fetch.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class PaymentExportLogReport
    Private Sub PaymentExportLogReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field must exist before FetchData assigns Fields("DateRange").
        Fields.Add("DateRange")
    End Sub

    Private Sub PaymentExportLogReport_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        Dim dtStartDate = ""
        ' The date is formatted only when the parameter is not DBNull and ReplaceValue does not
        ' return Nothing. Otherwise it stays an empty string.
        If Utilities.ReplaceValue(Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Parameters("@criStartDate").Value) Then
            dtStartDate = Convert.ToDateTime(Parameters("@criStartDate").Value.ToString()).ToShortDateString()
        End If

        Dim dtStopDate = ""
        If Utilities.ReplaceValue(Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Parameters("@criStopDate").Value) Then
            dtStopDate = Convert.ToDateTime(Parameters("@criStopDate").Value.ToString()).ToShortDateString()
        End If

        ' A missing date leaves its side of the dash blank. For example, no stop date gives text
        ' ending in " - ".
        Fields("DateRange").Value = String.Format("Payments Exported {0} - {1}", dtStartDate, dtStopDate)

    End Sub
End Class
