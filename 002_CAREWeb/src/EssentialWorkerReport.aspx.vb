' Builds the essential worker application report as it starts. It sorts the report's parameters
' into SQL criteria and underscore-prefixed options, runs stored procedures through
' DatabaseUtilities, and binds each result set to a subreport. Each procedure call gets its own
' copy of the criteria list plus any extra parameter, so a parameter added for one call does not
' reach the next. The employment/school query runs twice, once per parent type, and the matching
' header is hidden when a query returns no rows.
Imports CAREWeb.EssentialWorkerReportDataSetTableAdapters
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Excel
Imports System.Web
Partial Public Class EssentialWorkerReport

    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Global Variables"
#End Region

#Region "Report Events"

    ''' <summary>
    ''' Runs once before rendering, so every subreport assignment and header visibility is settled
    ''' before any section prints.
    ''' </summary>
    Private Sub EssentialWorkerReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        For Each sp In Parameters
            ' Only these three keys become procedure criteria. A value that is empty after type
            ' conversion falls back to DBNull.Value.
            If sp.Key = "@criFamilyID" Or sp.Key = "@criEffectiveDate" Or sp.Key = "@criPrintBlank" Then
                params.Add(New SqlClient.SqlParameter(sp.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(sp.Value, sp.Type), DBNull.Value)))
            Else
                If sp.Key = "@criPrintBlank" Then
                    params.Add(New SqlClient.SqlParameter("@criPrintBlank", Parameters("_PrintBasicInfoOnly").Value))
                ElseIf Left(sp.Key, 1) = "_" Then
                    ' Keys beginning with an underscore are report options rather than procedure
                    ' criteria. For example, _PrintBasicInfoOnly ends up in addParams and is later
                    ' handed only to the employment/school subreports.
                    addParams.Add(New SqlClient.SqlParameter(sp.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(sp.Value, sp.Type), DBNull.Value)))
                End If
            End If
        Next

        Dim db As New DatabaseUtilities
        Dim childParams As New List(Of SqlClient.SqlParameter)
        childParams.AddRange(params)
        ' Only the child procedure takes the private-schedule flag, which is read from the
        ' _ExcludePrivateScheduleHours report parameter.
        childParams.Add(New SqlClient.SqlParameter("@criExcludePrivateScheduleHours", Parameters("_ExcludePrivateScheduleHours").Value))
        Dim dsChild = db.ExecuteProcedureReturnDataSet("srptEssentialWorkerApplication_Child", childParams.ToArray)
        Dim cr = New EssentialWorkerReport_Child
        cr.DataSource = dsChild
        cr.DataMember = "TableName"
        Me.subChild.Report = cr

        Dim dsEligibility = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_Eligibility", params.ToArray)
        Dim er = New EssentialWorkerReport_Eligibility
        er.DataSource = dsEligibility
        er.DataMember = "TableName"

        Dim p1params As New List(Of SqlClient.SqlParameter)
        p1params.AddRange(params)
        ' Parent type 1 selects the primary parent's employment and school rows. The second query
        ' below uses 0 for the secondary parent.
        p1params.Add(New SqlClient.SqlParameter("@criParentTypeID", 1))
        Dim ds = db.ExecuteProcedureReturnDataSet("srptEssentialWorkerApplication_EmploymentSchool", p1params.ToArray)
        ' The header is shown and the subreport is attached only when rows come back. With no
        ' rows, subEmploymentSchool1 is left unassigned.
        If ds.Tables(0).Rows.Count > 0 Then
            PrimaryParentEmploymentSchoolHeader.Visible = True
            Dim r = New EssentialWorkerReport_EmploymentSchool1
            ' Passes the SQL criteria down as non-prompting report parameters. Empty values become
            ' an empty string here, not DBNull.
            For Each sp In p1params
                r.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {
                                    .Key = sp.ParameterName,
                                    .Type = sp.SqlDbType,
                                    .Value = Utilities.DefaultIfEmpty(sp.Value, ""),
                                    .PromptUser = False})
            Next
            ' The underscore options are appended after the criteria, so this subreport sees the
            ' same report options as the parent.
            For Each sp In addParams
                r.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {
                                    .Key = sp.ParameterName,
                                    .Type = sp.SqlDbType,
                                    .Value = Utilities.DefaultIfEmpty(sp.Value, ""),
                                    .PromptUser = False})
            Next
            r.DataSource = ds
            r.DataMember = "TableName"
            Me.subEmploymentSchool1.Report = r
        Else
            PrimaryParentEmploymentSchoolHeader.Visible = False
        End If

        Dim p2params As New List(Of SqlClient.SqlParameter)
        p2params.AddRange(params)
        p2params.Add(New SqlClient.SqlParameter("@criParentTypeID", 0))
        Dim ds2 = db.ExecuteProcedureReturnDataSet("srptEssentialWorkerApplication_EmploymentSchool", p2params.ToArray)
        ' Works like the primary-parent block, using the parent type 0 results, the second
        ' subreport class and the secondary header.
        If ds2.Tables(0).Rows.Count > 0 Then
            SecondaryParentEmploymentSchoolHeader.Visible = True
            Dim r = New EssentialWorkerReport_EmploymentSchool2
            For Each sp In p2params
                r.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {
                                    .Key = sp.ParameterName,
                                    .Type = sp.SqlDbType,
                                    .Value = Utilities.DefaultIfEmpty(sp.Value, ""),
                                    .PromptUser = False})
            Next
            For Each sp In addParams
                r.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {
                                    .Key = sp.ParameterName,
                                    .Type = sp.SqlDbType,
                                    .Value = Utilities.DefaultIfEmpty(sp.Value, ""),
                                    .PromptUser = False})
            Next
            r.DataSource = ds2
            r.DataMember = "TableName"
            Me.subEmploymentSchool2.Report = r
        Else
            SecondaryParentEmploymentSchoolHeader.Visible = False
        End If

    End Sub

#End Region

End Class
