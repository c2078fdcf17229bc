Public Class CheckReport_JalreLia

    Private Sub CheckReport_JalreLia_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registered here so FetchData can overwrite CheckTotal on each row.
        Me.Fields.Add("CheckTotal")
    End Sub

    Private Sub CheckReport_JalreLia_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Replaces the value with two-decimal text, e.g. 12.5 becomes "12.50"; a null total
        ' is left blank.
        If Me.Fields("CheckTotal").Value Is Nothing OrElse IsDBNull(Me.Fields("CheckTotal").Value) Then
            Me.Fields("CheckTotal").Value = ""
        Else
            Me.Fields("CheckTotal").Value = FormatNumber(CDbl(Me.Fields("CheckTotal").Value), 2)
        End If
    End Sub

End Class
