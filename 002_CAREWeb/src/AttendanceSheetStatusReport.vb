' Builds an attendance-sheet status report with a totals-by-status subreport. At report start,
' report parameters are split by their first character: "@" parameters feed the stored procedure
' that supplies the subreport's data, and "_" parameters go into an instance list. For each
' fetched row, first and last names are joined into display fields and the start and stop dates
' into one range string.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceSheetStatusReport
    Private addParams As New List(Of SqlClient.SqlParameter)

    ''' <summary>
    ''' Calculated fields are registered here so FetchData can assign them for each row.
    ''' </summary>
    Private Sub AttendanceSheetStatusReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PrimaryName")
        Me.Fields.Add("UserName")
        Me.Fields.Add("StatusUserName")
        Me.Fields.Add("AttendanceSheetDateRange")
    End Sub

    Private Sub AttendanceSheetStatusReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 2)
        Me.Fields("PrimaryName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 2)
        Me.Fields("UserName").Value = Utilities.FixName(Me.Fields("UserFirstName").Value, Me.Fields("UserLastName").Value, 2)
        Me.Fields("StatusUserName").Value = Utilities.FixName(Me.Fields("StatusUserFirstName").Value, Me.Fields("StatusUserLastName").Value, 2)
        ' Both dates use the current culture's short format and are joined as "start - stop".
        Me.Fields("AttendanceSheetDateRange").Value = Convert.ToDateTime(Me.Fields("StartDate").Value).ToShortDateString & " - " & Convert.ToDateTime(Me.Fields("StopDate").Value).ToShortDateString
    End Sub
    Private Sub AttendanceSheetStatusReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The sort-by header is shown only when @criSortBy equals 2.
        If CDbl(Me.Parameters("@criSortBy").Value) <> 2 Then
            Me.SortByHeader.Visible = False
        End If
        Dim categoryParams As New List(Of SqlClient.SqlParameter)
        For Each para In Me.Parameters
            If Left(para.Key, 1) = "@" Then
                ' Each value is converted to its declared type, and an empty value is sent as
                ' DBNull.
                categoryParams.Add(New SqlClient.SqlParameter(para.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(para.Value, para.Type), DBNull.Value)))
            ElseIf Left(para.Key, 1) = "_" Then
                addParams.Add(New SqlClient.SqlParameter(para.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(para.Value, para.Type), DBNull.Value)))
            End If
        Next
        ' The subreport binds to the returned table "TableName".
        Me.AttendanceSheetStatusReport_TotalByStatus.Report = New AttendanceSheetStatusReport_TotalByStatus With {.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptTimeSheetStatus_TotalByStatus_CAREnet", CInt(Me.Parameters("_UserID").Value), categoryParams.ToArray), .DataMember = "TableName"}
    End Sub
End Class
