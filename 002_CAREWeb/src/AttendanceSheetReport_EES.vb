' Produces an attendance sheet section report by building combined name fields for each record and
' shading calendar rows. DataInitialize registers three calculated fields, FetchData fills them
' from first and last name columns, ReportStart hides the provider header, and Detail_Format greys
' out unserviced or holiday rows.
#Region " Imports statements "

Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

#End Region

Public Class AttendanceSheetReport_EES



        ''' <summary>
        ''' These fields must exist before FetchData assigns them for each record.
        ''' </summary>
        Private Sub AttendanceSheetReport_EES_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
            Fields.Add("FamilyName")
            Fields.Add("ChildName")
            Fields.Add("SecondaryParentName")
        End Sub

    Private Sub AttendanceSheetReport_EES_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SecondaryParentName").Value = Utilities.FixName(Me.Fields("SecondaryParentFirstName").Value, Me.Fields("SecondaryParentLastName").Value, 2)

    End Sub

    Private Sub AttendanceSheetReport_EES_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Because Or does not short-circuit, IsHoliday and CDate run even when HasService is 0, so
        ' the calendar date must always convert.
        If Me.txtHasService.Value = 0 Or Utilities.IsHoliday(CDate(Me.txtCalendarDate.Value)) Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' The same Detail section formats every row, so resetting to White keeps one grey row
            ' from colouring the rows after it.
            Me.Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

End Class
