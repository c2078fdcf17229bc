''' <summary>
''' Adds a ServiceMonthYear field when the report's data initializes, then on each fetched row sets
''' it to ServiceMonth and YearOf joined by a space.
''' </summary>
Public Class AccrualSummaryReport

    Private Sub AccrualSummaryReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("ServiceMonthYear")
    End Sub

    Private Sub AccrualSummaryReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Me.Fields("ServiceMonthYear").Value = Me.Fields("ServiceMonth").Value.ToString + " " + Me.Fields("YearOf").Value.ToString
    End Sub
End Class
