' A section report that reformats each row's ZipCode and fills an embedded hours subreport from a
' stored procedure, passing it the main report's parameters.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Data.SqlClient
Imports CAREData

Public Class NineDataElementsReport_TALREVAN_EmploymentSchool2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fires once per fetched row, so ZipCode is replaced by FormatField's result before the row is
    ''' bound.
    ''' </summary>
    Private Sub NineDataElementsReport_TALREVAN_EmploymentSchool2_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("ZipCode").Value = FormatField(Fields("ZipCode").Value, "ZipCode")
    End Sub

    Private Sub NineDataElementsReport_TALREVAN_EmploymentSchool2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        'use report parameters to set sub report parameters
        Dim sqlParameters As New List(Of SqlParameter)
        For Each rptParam In Parameters
            ' Each value is converted by FixDataType using the parameter's declared type, and
            ' DBNull.Value is given to DefaultIfEmpty as the fallback.
            sqlParameters.Add(New SqlParameter(rptParam.Key, DefaultIfEmpty(FixDataType(rptParam.Value, rptParam.Type), DBNull.Value)))
        Next
        ' Done in ReportStart so the subreport has its data before rendering; DataMember picks the
        ' "TableName" table.
        subEmploymentSchoolHours.Report = New NineDataElementsReport_TALREVAN_EmploymentSchoolHours1 With {.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchoolHours", sqlParameters.ToArray()), .DataMember = "TableName"}

    End Sub
End Class
