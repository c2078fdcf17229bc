' Computes per-row ending enrollment and turnover rate as calculated fields, and at report start
' runs a stored procedure with the report's parameters and binds its data set to the program
' sub-report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class EnrollmentActivityReport

    Private Sub EnrollmentActivityReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registered here so that FetchData can assign them for every row.
        Me.Fields.Add("EndingEnrollment")
        Me.Fields.Add("TurnoverRate")

    End Sub

    Private Sub EnrollmentActivityReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' For example, 20 beginning, 5 entries and 3 lefts give 22, and the turnover below is
        ' (5+3)/20 = 0.4.
        Me.Fields("EndingEnrollment").Value = (Me.Fields("BeginningEnrollment").Value + Me.Fields("Entries").Value) - Me.Fields("Lefts").Value
        ' A zero or negative beginning enrollment leaves the rate empty instead of dividing by it.
        If (Me.Fields("BeginningEnrollment").Value) > 0 Then
            Me.Fields("TurnoverRate").Value = ((Me.Fields("Entries").Value + Me.Fields("Lefts").Value) / Me.Fields("BeginningEnrollment").Value)
        Else
            Me.Fields("TurnoverRate").Value = Nothing
        End If

    End Sub

    Private Sub EnrollmentActivityReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim sqlParameters As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)

        For Each param In Parameters
            ' The sub-report flag is sent as 1 whatever value was supplied, and empty values
            ' become DBNull.
            If param.Key = "@criSubReport" Then
                sqlParameters.Add(New SqlClient.SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(1, param.Type), DBNull.Value)))
            Else
                sqlParameters.Add(New SqlClient.SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
            End If
        Next

        ' Load the sub-report data, then pass the data source to the sub-report
        Dim sourceDataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptEnrollmentActivity", sqlParameters.ToArray)
        ' The sub-report reads the table named by DataMember from that data set.
        Dim subRpt = New EnrollmentActivityReport_Program()
        subRpt.DataSource = sourceDataSet
        subRpt.DataMember = "TableName"
        EnrollmentActivity_ProgramReport.Report = subRpt

    End Sub

End Class
