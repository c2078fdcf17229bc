' At report start, passes the report's "@"-prefixed parameters to a duplicates procedure and binds
' the resulting dataset to a subreport; while detail rows format, the first non-empty duplicate
' marker is prefixed to the legend label, which is then shown.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDCssLib
Imports System.Data.SqlClient
Imports CAREData

Public Class FamilyFeesByClassroomReport
    ''' <summary>
    ''' Set on the first detail row carrying a marker, so the legend is prefixed and shown only once
    ''' per run.
    ''' </summary>
    Dim booDuplicatesPresent As Boolean

    Private Sub FamilyFeesByClassroomReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim colParameters As New List(Of Data.SqlClient.SqlParameter)

        For Each p In Me.Parameters
            ' Only keys starting with "@" become SQL parameters; empty values are sent as DBNull.
            If Left(p.Key, 1) = "@" Then
                colParameters.Add(New Data.SqlClient.SqlParameter(p.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(p.Value, p.Type), DBNull.Value)))
            End If
        Next

        Dim dsDuplicates As DataSet = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyFeesByClassroom_Duplicates", colParameters.ToArray)

        Dim sr As New FamilyFeesByClassroomReport_Duplicates
        sr.DataSource = dsDuplicates
        sr.DataMember = "TableName"
        FamilyFeesByClassroomReport_Duplicates.Report = sr
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Both null and zero-length markers are skipped, so rows without duplicates leave the
        ' legend hidden.
        If Not IsDBNull(txtDuplicateMarker.Value) AndAlso Len(txtDuplicateMarker.Value) > 0 Then
            If booDuplicatesPresent = False Then
                lblDuplicateLegend.Text = txtDuplicateMarker.Value & lblDuplicateLegend.Text
                lblDuplicateLegend.Visible = True
                booDuplicatesPresent = True
            End If
        End If

    End Sub
End Class
