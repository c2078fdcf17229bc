' At report start, splits the report's parameters by first character: "@" entries become stored
' procedure arguments and "_" entries are kept as display options. The procedure's DataSet feeds a
' new hours subreport placed in the subreport control, and one option decides whether the notes
' box shows.
Imports GrapeCity.ActiveReports
Imports CAREWeb.Framework.Report
Imports GrapeCity.ActiveReports.Document.Section

Public Class EssentialWorkerReport_EmploymentSchool2
    ''' <summary>
    ''' Holds the "_"-prefixed options gathered in ReportStart; they are read after the loop to set
    ''' the notes visibility.
    ''' </summary>
    Private addParams As New List(Of SqlClient.SqlParameter)

    Private Sub EssentialWorkerReport_EmploymentSchool2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim _SPParams As New List(Of SqlClient.SqlParameter)

        ''Set Incoming parameters to the other params for the other report.
        For Each sp In Me.Parameters
            ' Keys with neither prefix are skipped, so they reach neither the procedure nor the
            ' options.
            If Microsoft.VisualBasic.Left(sp.Key, 1) = "@" Then
                _SPParams.Add(New SqlClient.SqlParameter(sp.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(sp.Value, sp.Type), DBNull.Value)))
            ElseIf Microsoft.VisualBasic.Left(sp.Key, 1) = "_" Then
                addParams.Add(New SqlClient.SqlParameter(sp.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(sp.Value, sp.Type), DBNull.Value)))
            End If
        Next

        Dim ds = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptEssentialWorkerApplication_EmploymentSchoolHours", _SPParams.ToArray)
        Dim r As New EssentialWorkerReport_EmploymentSchoolHours2
        r.DataSource = ds
        r.DataMember = "TableName"
        Me.rptEssentialWorker_EmpSchool2Hours.Report = r
        Me.txtNotes.Visible = Utilities.FindParameterValue(addParams, "_ShowEmploymentNotes")
    End Sub

End Class
