' Shapes each attendance sheet row: three calculated name fields are registered at data
' initialization, filled per record from first and last name pairs, and each detail row is shaded
' gray for no-service or holiday dates.
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_SOLRORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These fields must exist before FetchData assigns them for each record.
    ''' </summary>
    Private Sub AttendanceSheetReport_SOLRORIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SecondaryParentName")
    End Sub

    Private Sub AttendanceSheetReport_SOLRORIA_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SecondaryParentName").Value = Utilities.FixName(Me.Fields("SecondaryParentFirstName").Value, Me.Fields("SecondaryParentLastName").Value, 2)
    End Sub

    Private Sub AttendanceSheetReport_SOLRORIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Or does not short-circuit, so the calendar date is converted even when txtHasService is
        ' 0.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(CDate(txtCalendarDate.Value)) Then
            Detail.BackColor = Color.LightGray
        Else
            ' The Detail section is reused for every record, so white must be restored explicitly
            ' after a gray row.
            Detail.BackColor = Color.White
        End If
    End Sub
End Class
