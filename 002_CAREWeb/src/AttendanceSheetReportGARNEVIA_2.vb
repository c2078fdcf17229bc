' Defines an ActiveReports attendance sheet that adds combined name fields, fills them from first
' and last name columns on each fetched record, hides the provider ID header, and shades detail
' rows gray on holidays or when there is no service.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Public Class AttendanceSheetReportGARNEVIA_2

    Private Sub AttendanceSheetReport_GARNEVIA_2_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' These calculated fields must exist before FetchData assigns their values.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SecondaryParentName")

    End Sub

    Private Sub AttendanceSheetReport_GARNEVIA_2_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        ' The third argument, 2, is passed the same way for all three names.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SecondaryParentName").Value = Utilities.FixName(Me.Fields("SecondaryParentFirstName").Value, Me.Fields("SecondaryParentLastName").Value, 2)

    End Sub

    Private Sub AttendanceSheetReport_GARNEVIA_2_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Me.ProviderIDHeader.Visible = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or evaluates both operands, so IsHoliday runs even when txtHasService is 0.
        If (Me.txtHasService.Value = 0 Or Utilities.IsHoliday(txtCalendarDate.Value)) Then
            Me.Detail.BackColor = Color.LightGray
        Else
            ' The section's colour persists between records, so it is reset to white here;
            ' otherwise one gray row would leave every later row gray.
            Me.Detail.BackColor = Color.White
        End If
    End Sub

End Class
