' When the report starts, its parameters are sorted by key prefix: the "@" ones run an hours
' stored procedure whose data set feeds a new subreport, and the "_" ones decide whether the notes
' field shows.
Imports System.Data.SqlClient

Public Class MELRATIA9600ReportSpanish_EmploymentSchool1

    ''' <summary>
    ''' Holds the "_"-prefixed parameters, which are never passed to the procedure.
    ''' </summary>
    Private addParams As New List(Of SqlParameter)


    Private Sub MELRATIA9600ReportSpanish_EmploymentSchool1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim parameters = New List(Of SqlParameter)

        For Each item In Me.Parameters
            ' Empty values become DBNull.Value, and keys with any other first character are
            ' dropped.
            If Left(item.Key, 1) = "@" Then
                parameters.Add(New SqlParameter(CStr(item.Key), Utilities.DefaultIfEmpty(Utilities.FixDataType(item.Value, item.Type), DBNull.Value)))
            ElseIf Left(item.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(CStr(item.Key), Utilities.DefaultIfEmpty(Utilities.FixDataType(item.Value, item.Type), DBNull.Value)))
            End If
        Next
        Dim dbUtil As New CAREData.DatabaseUtilities
        ' Only the "@" parameters are passed, in the order they were read.
        Dim dsHours = dbUtil.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchoolHours", parameters.ToArray)
        Dim subHours1 = New MELRATIA9600ReportSpanish_EmploymentSchoolHours1

        subHours1.DataSource = dsHours
        subHours1.DataMember = "TableName"
        Me.rptMELRATIA9600_EmpSchool1Hours.Report = subHours1
        txtNotes.Visible = Utilities.FindParameterValue(addParams, "_ShowEmploymentNotes")
    End Sub

End Class
