' Adds two calculated fields when the report initializes, then fills them and trims ProviderName
' for each fetched record.
Partial Public Class RateBookAgingReport

    Private Sub RateBookAgingReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ChildName")
        Me.Fields.Add("AsOfDate")
    End Sub

    Private Sub RateBookAgingReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 2)
        Me.Fields("ProviderName").Value = Trim(CStr(Me.Fields("ProviderName").Value))
        ' The date is today shifted by the @criDays parameter, so -30 gives thirty days ago; it is
        ' recomputed for every record.
        Me.Fields("AsOfDate").Value = "As of " & DateAdd(DateInterval.Day, Convert.ToInt32(Me.Parameters("@criDays").Value), Date.Today).ToShortDateString
    End Sub

End Class
