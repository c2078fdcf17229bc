''' <summary>
''' Adds two calculated fields to a section report and fills them for each fetched record, from its
''' beginning enrollment, entries and lefts.
''' </summary>
Public Class EnrollmentActivityReport_Program
    Private Sub EnrollmentActivity_ProgramReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields are registered here so that FetchData can assign them for every record.
        Me.Fields.Add("EndingEnrollment")
        Me.Fields.Add("ProgramTurnover")

    End Sub
    Private Sub EnrollmentActivity_ProgramReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("EndingEnrollment").Value = Me.Fields("BeginningEnrollment").Value + Me.Fields("Entries").Value - Me.Fields("Lefts").Value
        ' Example: beginning 20, entries 5, lefts 3 gives ending 22 and turnover 8/20 = 0.4. A
        ' beginning of zero or less skips the division and leaves turnover as Nothing.
        If Me.Fields("BeginningEnrollment").Value > 0 Then
            Me.Fields("ProgramTurnover").Value = (Me.Fields("Entries").Value + Me.Fields("Lefts").Value) / Me.Fields("BeginningEnrollment").Value
        Else
            Me.Fields("ProgramTurnover").Value = Nothing
        End If

    End Sub

End Class
