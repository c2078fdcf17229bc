' Fills this report when it starts: parameters are split by key prefix, the "@" ones run a stored
' procedure whose DataSet feeds a nested hours subreport, and the "_" ones set display options.
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Data.SqlClient
Partial Public Class EssentialWorkerReport_EmploymentSchool1
    ''' <summary>
    ''' Holds the "_" parameters gathered in ReportStart; they never reach the procedure and are
    ''' read back by name.
    ''' </summary>
    Dim addParams As List(Of SqlParameter) = New List(Of SqlParameter)()
    Private Sub EssentialWorkerReport_EmploymentSchool1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)()
        For Each p In Me.Parameters
            ' Keys starting with neither "@" nor "_" are skipped.
            If Left(p.Key, 1) = "@" Then
                params.Add(New SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            ElseIf Left(p.Key, 1) = "_" Then
                addParams.Add(New SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            End If
        Next

        'Fetch the Data
        Dim ds As DataSet
        Dim db As New CAREData.DatabaseUtilities
        ds = db.ExecuteProcedureReturnDataSet("srptEssentialWorkerApplication_EmploymentSchoolHours", params.ToArray())
        Dim essentialWorker_EmploymentSchoolHours As EssentialWorkerReport_EmploymentSchoolHours1
        essentialWorker_EmploymentSchoolHours = New EssentialWorkerReport_EmploymentSchoolHours1
        essentialWorker_EmploymentSchoolHours.DataSource = ds
        essentialWorker_EmploymentSchoolHours.DataMember = "TableName"
        Me.rptEssentialWorker_EmpSchool1Hours.Report = essentialWorker_EmploymentSchoolHours
        ' The "_ShowEmploymentNotes" value collected above decides whether the notes box shows.
        Me.txtNotes.Visible = FindParameterValue(addParams, "_ShowEmploymentNotes")

    End Sub

End Class
