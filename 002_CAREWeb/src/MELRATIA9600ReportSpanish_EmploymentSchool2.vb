' When the report starts, its parameters are split by first character: "@" entries feed the
' srptMELRATIA9600_EmploymentSchoolHours procedure, while "_" entries stay in addParams as display
' options. The returned data set drives the hours subreport, and one option toggles the notes box.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class MELRATIA9600ReportSpanish_EmploymentSchool2
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Holds the "_" parameters gathered in ReportStart, and FindParameterValue reads the notes
    ''' option from it.
    ''' </summary>
    Dim addParams As New List(Of System.Data.SqlClient.SqlParameter)

#Region "ActiveReports Designer generated code"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Private Sub MELRATIA9600ReportSpanish_EmploymentSchool2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim Params As New List(Of System.Data.SqlClient.SqlParameter)
        For Each key In Me.Parameters
            ' Keys starting with any other character are skipped, so they reach neither the
            ' procedure nor addParams.
            If Left(key.Key, 1) = "@" Then
                Params.Add(New System.Data.SqlClient.SqlParameter(key.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(key.Value, key.Type), DBNull.Value)))
            ElseIf Left(key.Key, 1) = "_" Then
                addParams.Add(New System.Data.SqlClient.SqlParameter(key.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(key.Value, key.Type), DBNull.Value)))
            End If
        Next
        Dim db As New CAREData.DatabaseUtilities
        Dim ds = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchoolHours", Params.ToArray)

        Dim rptCP9600_EmploymentSchoolHours As New MELRATIA9600ReportSpanish_EmploymentSchoolHours2
        rptCP9600_EmploymentSchoolHours.DataSource = ds
        ' The subreport binds to the member named "TableName" within the returned data set.
        rptCP9600_EmploymentSchoolHours.DataMember = "TableName"
        rptMELRATIA9600_EmpSchool2Hours.Report = rptCP9600_EmploymentSchoolHours
        txtNotes.Visible = Utilities.FindParameterValue(addParams, "_ShowEmploymentNotes")


    End Sub
End Class
