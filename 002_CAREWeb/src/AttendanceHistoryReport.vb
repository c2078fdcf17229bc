''' <summary>
''' Adds a calculated DateRange field when the report initializes, then fills it for each fetched
''' record from that record's StartDate and StopDate as short dates joined by "to".
''' </summary>
Public Class AttendanceHistoryReport

    Private Sub AttendanceHistoryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' FetchData writes this field, so it must be registered here first.
        Me.Fields.Add("DateRange")
    End Sub

    Private Sub AttendanceHistoryReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim startDate As String = ""
        ' A missing start leaves the text empty, giving " to " plus the stop date.
        If Utilities.DefaultIfEmpty(Me.Fields("StartDate").Value, Nothing) IsNot Nothing Then
            ' The value goes through ToString, so it must be parseable date text.
            startDate = Convert.ToDateTime(Me.Fields("StartDate").Value.ToString).ToShortDateString
        End If
        Dim stopDate As String = ""
        If Utilities.DefaultIfEmpty(Me.Fields("StopDate").Value, Nothing) IsNot Nothing Then
            stopDate = Convert.ToDateTime(Me.Fields("StopDate").Value.ToString).ToShortDateString
        End If
        Me.Fields("DateRange").Value = $"{startDate} to {stopDate}"
    End Sub
End Class
