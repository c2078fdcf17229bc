''' <summary>
''' Fills calculated fields for each provider record and totals provider counts per group and for
''' the whole report. Each group header resets the per-group count, each group footer copies it into
''' its total box and adds it to a running sum, and the report footer shows that sum, so headers,
''' group footers and the report footer must format in that order.
''' </summary>
Public Class ProviderCountReport

    ''' <summary>
    ''' Running sum of group totals, never reset here, so it covers the whole report run.
    ''' </summary>
    Private providerTotal As Integer = 0

    Private Sub ProviderCountReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderZipCode")
        Me.Fields.Add("TotalProviderGroupBy")
        Me.Fields.Add("DateRange")
    End Sub
    Private Sub ProviderCountReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("TotalProviderGroupBy").Value = "Total Number of Providers: " & Me.Fields("GroupBy").Value

        ' A missing start or stop date is shown as placeholder text rather than left blank.
        If Me.Parameters("_StartDate").Value <> Nothing And Me.Parameters("_StopDate").Value <> Nothing Then
            Me.Fields("DateRange").Value = "For " & Me.Parameters("_StartDate").Value & " - " & Me.Parameters("_StopDate").Value
        ElseIf Me.Parameters("_StartDate").Value <> Nothing And Me.Parameters("_StopDate").Value = "" Then
            Me.Fields("DateRange").Value = "For " & Me.Parameters("_StartDate").Value & " - [No Date Entered]"
        ElseIf Me.Parameters("_StartDate").Value = "" And Me.Parameters("_StopDate").Value <> Nothing Then
            Me.Fields("DateRange").Value = "For [No Date Entered] - " & Me.Parameters("_StopDate").Value
        Else
            Me.Fields("DateRange").Value = "For [No Date Entered] - [No Date Entered]"

        End If
    End Sub

    Private Sub GroupByFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupByFooter.Format
        Me.txtProviderTypeTotal.Value = Me.pCount1.Value
        ' Adds after copying, so the report sum uses the same value this footer displays.
        providerTotal += Me.txtProviderTypeTotal.Value
    End Sub

    Private Sub ReportFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter1.Format

        Me.txtReportTotal.Value = providerTotal

    End Sub

    Private Sub GroupByHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupByHeader.Format
        Me.pCount1.Value = 0
    End Sub

End Class
