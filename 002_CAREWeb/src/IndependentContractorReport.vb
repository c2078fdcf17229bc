' Adds a ReportDate field filled from the ReportDate report parameter, and reformats AgencyPhone
' on every fetched row. Each time the detail section formats, it runs a stored procedure with the
' "@"-prefixed report parameters and binds the resulting DataSet to the provider subreport.
Imports System.Data.SqlClient
Imports CAREWeb.utilities
Imports CAREData
Public Class IndependentContractorReport
    Private Sub IndependentContractorReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' ReportDate is not supplied by the data source, so it is registered here before FetchData
        ' assigns it.
        Me.Fields.Add("ReportDate")
    End Sub

    Private Sub IndependentContractorReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("AgencyPhone").Value = FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ReportDate").Value = Me.Parameters("ReportDate").Value
    End Sub
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim Par As Object
        Dim params As New List(Of SqlParameter)
        For Each Par In Me.Parameters
            ' Only "@"-prefixed keys become procedure arguments, so parameters such as ReportDate
            ' stay report-only.
            If Left(Par.Key, 1) = "@" Then
                params.Add(New SqlParameter(CStr(Par.Key), DefaultIfEmpty(FixDataType(Par.Value, Par.Type), DBNull.Value)))
            End If
        Next
        Dim ds As System.Data.DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptIndependentContractors_Prov", params.ToArray)

        ' A fresh subreport and query run on every detail Format, so each detail row costs one
        ' database call.
        Dim rpt As New IndependentContractorReport_Provider()
        rpt.DataSource = ds
        rpt.DataMember = "TableName"

        Me.IndependentContractorReport_Provider.Report = rpt

    End Sub

End Class
