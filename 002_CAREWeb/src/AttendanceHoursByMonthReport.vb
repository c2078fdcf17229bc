' Shows or hides SortGroup1 for each fetched record, depending on whether that record's SortGroup1
' field holds a database null.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceHoursByMonthReport

    ''' <summary>
    ''' Both branches set visibility on every record, so a hidden state never carries over to the
    ''' next row.
    ''' </summary>
    Private Sub AttendanceHoursByMonthReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        If (Fields("SortGroup1").Value IsNot DBNull.Value) Then
            'This decides if the GroupHeader Sort Group1 shows or not 
            SortGroup1.Visible = True
        Else
            SortGroup1.Visible = False
        End If

    End Sub

End Class
