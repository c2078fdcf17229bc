' Builds an ADA compliance section report that shows attendance percentages at the detail,
' classroom, provider, program and report-total levels, and fills a program-totals subreport. At
' report start, report parameters are split by key prefix into SQL parameter lists, and the "@"
' list feeds the stored procedure behind the subreport. DataInitialize registers a DateRange
' field, and FetchData fills it for each row from StartDate and StopDate. Each Format handler
' divides a present count by an enrolled-days count for its section and shows the ratio as a
' percentage, or 0 when there are no enrolled days.
Imports GrapeCity.ActiveReports

Partial Public Class ADAComplianceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotalProgramADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalProviderADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalClassroomADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtGrandTotalProviderADA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The subreport is given its report object and its own data in ReportStart, not through this
    ''' report's data source.
    ''' </summary>
    Private WithEvents ADAComplianceReport_TotalByProgram As GrapeCity.ActiveReports.SectionReportModel.SubReport


    Private Sub ADAComplianceReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field has to exist before any row is fetched, because FetchData writes to it for
        ' each row.
        Fields.Add("DateRange")
    End Sub

    Private Sub ADAComplianceReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Both dates are cast with CDate and formatted with the current culture's short date
        ' pattern, then joined with " to ".
        Me.Fields("DateRange").Value = CDate(Me.Fields("StartDate").Value).ToShortDateString & " to " & CDate(Me.Fields("StopDate").Value).ToShortDateString
    End Sub

    Private Sub ADAComplianceReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Me.Document.Printer.PrinterName = ""

        Dim classroomParams As New List(Of SqlClient.SqlParameter)

        ' Keys starting with "@" become procedure parameters and keys starting with "_" go to
        ' addParams. Other keys are skipped. Each value is converted by FixDataType to its
        ' declared type and becomes DBNull when empty.
        For Each p In Me.Parameters
            If Left(p.Key, 1) = "@" Then
                classroomParams.Add(New SqlClient.SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            ElseIf Left(p.Key, 1) = "_" Then
                addParams.Add(New SqlClient.SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
            End If
        Next


        ' The subreport runs the procedure with the integer _UserID value and the "@" parameters,
        ' and DataMember picks the table from the returned DataSet.
        Me.ADAComplianceReport_TotalByProgram.Report = New ADAComplianceReport_TotalByProgram With {
            .DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptADACompliance_ProgramTotals", CInt(Parameters("_UserID").Value), classroomParams.ToArray),
            .DataMember = "TableName"
        }


    End Sub

    Private Sub ProgramIDFooter_Format(sender As Object, e As EventArgs) Handles ProgramIDFooter.Format

        txtGrandTotalCount.Value = txtGrandTotal.Value

        If txtTotalProgramEnrolledDays.Value IsNot Nothing And txtTotalProgramEnrolledDays.Value > 0 Then
            ' For example, 35 present over 40 enrolled days gives 0.875, shown as "87.5%". A
            ' missing or zero denominator shows 0 and avoids the division.
            txtTotalProgramADA.Value = CDec(txtTotalProgramPresent.Value / txtTotalProgramEnrolledDays.Value).ToString("#0.##%")
        Else
            txtTotalProgramADA.Value = 0
        End If

    End Sub

    Private Sub ClassroomIDFooter_Format(sender As Object, e As EventArgs) Handles ClassroomIDFooter.Format

        If txtTotalClassroomEnrolledDays.Value IsNot Nothing And txtTotalClassroomEnrolledDays.Value > 0 Then
            ' Uses the same ratio rule as the program footer, here with the classroom totals.
            txtTotalClassroomADA.Value = CDec(txtTotalClassroomPresent.Value / txtTotalClassroomEnrolledDays.Value).ToString("#0.##%")
        Else
            txtTotalClassroomADA.Value = 0
        End If

    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

        If txtTotalProviderEnrolledDays.Value IsNot Nothing And txtTotalProviderEnrolledDays.Value > 0 Then
            ' Uses the same ratio rule, here with the provider totals.
            txtTotalProviderADA.Value = CDec(txtTotalProviderPresent.Value / txtTotalProviderEnrolledDays.Value).ToString("#0.##%")
        Else
            txtTotalProviderADA.Value = 0
        End If


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If txtEnrolledDays.Value IsNot Nothing And txtEnrolledDays.Value > 0 Then
            ' This is the per-row rate, so a row with no enrolled days shows 0 rather than a
            ' percentage.
            txtADA.Value = CDec(txtPresent.Value / txtEnrolledDays.Value).ToString("#0.##%")
        Else
            txtADA.Value = 0
        End If


    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format

        If txtGrandTotalProviderEnrolledDays.Value IsNot Nothing And txtGrandTotalProviderEnrolledDays.Value > 0 Then
            ' Uses the same ratio rule for the whole report's grand totals.
            txtGrandTotalProviderADA.Value = CDec(txtGrandTotalProviderPresent.Value / txtGrandTotalProviderEnrolledDays.Value).ToString("#0.##%")
        Else
            txtGrandTotalProviderADA.Value = 0
        End If

    End Sub

End Class
