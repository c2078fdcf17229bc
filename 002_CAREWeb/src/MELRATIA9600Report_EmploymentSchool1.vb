' When the report starts, its parameters are split by key prefix into stored-procedure arguments
' and extra settings. The arguments fill the school-hours subreport through a procedure call, and
' one extra setting decides whether the notes box is shown.
Imports System.Data.SqlClient

Public Class MELRATIA9600Report_EmploymentSchool1
    ''' <summary>
    ''' Filled inside ReportStart with the underscore-prefixed parameters, so the notes lookup below
    ''' can read them.
    ''' </summary>
    Dim addParams As New List(Of SqlParameter)

    Private Sub MELRATIA9600Report_EmploymentSchool1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim cmdParams As New List(Of SqlParameter)

        ' Extract the command info into the parameter lists.
        For Each p In Parameters
            ' Keys starting with any character other than "@" or "_" are skipped.
            If Left(p.Key, 1) = "@" Then
                cmdParams.Add(New SqlParameter(p.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(p.Value, p.Type), DBNull.Value)))
            ElseIf Left(p.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(p.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(p.Value, p.Type), DBNull.Value)))
            End If
        Next

        'Subreport: 9600 School Hours
        Dim DbU As New CAREData.DatabaseUtilities
        Dim dsRpt As DataSet
        dsRpt = DbU.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchoolHours", cmdParams.ToArray)
        Dim rptMELRATIA9600_EmploymentSchoolHours1 As New MELRATIA9600Report_EmploymentSchoolHours1
        rptMELRATIA9600_EmploymentSchoolHours1.DataSource = dsRpt
        ' The subreport binds to the returned DataSet table named "TableName".
        rptMELRATIA9600_EmploymentSchoolHours1.DataMember = "TableName"
        Me.rptMELRATIA9600_EmpSchool1Hours.Report = rptMELRATIA9600_EmploymentSchoolHours1
        ' The value found under "_ShowEmploymentNotes" must convert to Boolean for this assignment
        ' to succeed.
        Me.txtNotes.Visible = Utilities.FindParameterValue(addParams, "_ShowEmploymentNotes")
    End Sub

End Class
