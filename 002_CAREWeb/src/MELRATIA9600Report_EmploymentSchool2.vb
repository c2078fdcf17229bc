' Runs when the report starts: it sorts the report's parameters by the first character of each
' key, passes the "@" ones to a stored procedure, binds the returned DataSet to a subreport, and
' uses the "_" ones to decide whether the notes field is shown.
Imports System.Data.SqlClient
Public Class MELRATIA9600Report_EmploymentSchool2
    ''' <summary>
    ''' Keeps the "_"-prefixed parameters, which are never sent to the procedure.
    ''' </summary>
    Private addParams As New List(Of SqlParameter)

    Private Sub MELRATIA9600Report_EmploymentSchool2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim param As New List(Of SqlParameter)
        'Add parameters
        For Each item In Parameters
            ' Keys beginning with "@" become procedure arguments, and keys with neither prefix are
            ' ignored.
            If Left(item.Key, 1) = "@" Then
                param.Add(New SqlParameter(item.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(item.Value, item.Type), DBNull.Value)))
            ElseIf Left(item.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(item.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(item.Value, item.Type), DBNull.Value)))
            End If
        Next

        'Load
        Dim hoursData As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchoolHours", param.ToArray)

        Dim EmpSchoolHours2 As New MELRATIA9600Report_EmploymentSchoolHours2
        EmpSchoolHours2.DataSource = hoursData
        EmpSchoolHours2.DataMember = "TableName"
        rptMELRATIA9600_EmpSchool2Hours.Report = EmpSchoolHours2

        ' This reads the "_ShowEmploymentNotes" value gathered by the loop, so it has to run after
        ' the loop.
        txtNotes.Visible = Utilities.FindParameterValue(addParams, "_ShowEmploymentNotes")

    End Sub

End Class
