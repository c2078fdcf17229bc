' At report start, splits the report's parameters by key prefix and runs a stored procedure with
' the "@" ones. The returned data set is bound to the totals subreport, and the "_"-prefixed flags
' then set whether the totals subreport, report footer and criteria header show.
Imports System.Collections.Generic
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient

Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub EnrollmentAttendanceRegisterReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim sqlParams As New List(Of SqlParameter)

        ' Keys starting with "@" become procedure arguments and "_" keys go to addParams; keys
        ' with any other prefix are ignored.
        For Each p In Parameters
            If Left(p.Key, 1) = "@" Then
                sqlParams.Add(New SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            ElseIf Left(p.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            End If
        Next

        Dim ds As DataSet
        Dim db As New CAREData.DatabaseUtilities("CAREReports")
        ' Only the "@" parameters are passed, so "_" flags never reach the procedure.
        ds = db.ExecuteProcedureReturnDataSet("srptEnrollmentAttendanceRegister_SubReport", sqlParams.ToArray)

        Dim r As New EnrollmentAttendanceRegisterTotalsReport
        r.DataSource = ds
        r.DataMember = "TableName"
        EnrollmentAttendanceRegisterTotalsReport.Report = r
        EnrollmentAttendanceRegisterTotalsReport.Visible = CBool(Parameters.Item("_ShowTotalPaymentsByDivision").Value)
        ' The footer follows the same flag as the totals subreport.
        If CBool(Parameters.Item("_ShowTotalPaymentsByDivision").Value) = True Then
            ReportFooter1.Visible = True
        Else
            ReportFooter1.Visible = False
        End If

        CriteriaHeader.Visible = CBool(Parameters.Item("_ShowCriteria").Value)
    End Sub

End Class
