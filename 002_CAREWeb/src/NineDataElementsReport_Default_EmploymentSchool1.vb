' Report that, on start, turns its parameters into SQL parameters and binds the hours subreport to
' a stored procedure's results, then reformats the zip code of each fetched record.
Imports System.Data.SqlClient
Imports CAREData
Imports DDCssLib
Imports CAREWeb.Utilities
Imports GrapeCity.ActiveReports.Document.Section

Public Class NineDataElementsReport_Default_EmploymentSchool1

    Private Sub NineDataElementsReport_Default_EmploymentSchool1_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' FetchData fires once per record, so every row's zip code is formatted before it is
        ' bound.
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

    End Sub

    Private Sub NineDataElementsReport_Default_EmploymentSchool1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim params = New List(Of SqlParameter)()
        For Each row In Parameters

            ' Values are converted to their declared type, with DBNull.Value given as the fallback
            ' for empty ones.
            params.Add(New SqlParameter(row.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(row.Value, row.Type), DBNull.Value)))
        Next

        Dim dbUtil As DatabaseUtilities = New DatabaseUtilities()
        Me.subEmploymentSchoolHours.Report = New NineDataElementsReport_Default_EmploymentSchoolHours1() With {.DataSource = dbUtil.ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchoolHours", params.ToArray()), .DataMember = "TableName"}

    End Sub

End Class
