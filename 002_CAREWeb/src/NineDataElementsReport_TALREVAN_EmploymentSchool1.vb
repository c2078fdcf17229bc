' Before rendering, every report parameter becomes a SQL parameter for the stored procedure that
' feeds the hours subreport, and each fetched row's ZipCode is reformatted.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports CAREData
Imports System.Data.SqlClient

Partial Public Class NineDataElementsReport_TALREVAN_EmploymentSchool1


    Private Sub NineDataElementsReport_TALREVAN_EmploymentSchool1_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Runs once per fetched record, so every row is formatted before binding.
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
    End Sub

    Private Sub NineDataElementsReport_TALREVAN_EmploymentSchool1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim params As New List(Of SqlParameter)
        For Each param In Me.Parameters
            ' Each value is converted to its declared type, with DBNull.Value given to
            ' DefaultIfEmpty as the fallback.
            params.Add(New SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
        Next
        ' The subreport reads its rows from the returned DataSet's table named "TableName".
        Me.subEmploymentSchoolHours.Report = New NineDataElementsReport_TALREVAN_EmploymentSchoolHours1 With {.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchoolHours", params.ToArray), .DataMember = "TableName"}

    End Sub
End Class
