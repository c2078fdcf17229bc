''' <summary>
''' Registers two report fields at initialization, then on each fetch fills them from the start-date
''' and stage parameters.
''' </summary>
Public Class CalWORKsExpirationReport
    Private Sub CalWORKsExpirationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields must be added here, before FetchData assigns their values.
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("CalWORKsStage")
    End Sub

    Private Sub CalWORKsExpirationReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The month has no leading zero, so a March start date gives "3/" followed by the
        ' four-digit year.
        Me.Fields("ReportMonth").Value = DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStartDate").Value)).ToString() + "/" + DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStartDate").Value)).ToString()
        Me.Fields("CalWORKsStage").Value = Me.Parameters("_CalWORKsStage").Value
    End Sub
End Class
