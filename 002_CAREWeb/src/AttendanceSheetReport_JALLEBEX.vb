Imports System.Drawing
Imports GrapeCity.ActiveReports

Public Class AttendanceSheetReport_JALLEBEX

    Private Sub AttendanceSheetReport_JALLEBEX_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        'This event will be fired before initializing report. This will give a chance to update report structure and modify values of the report components.
        Me.Fields.Add("FamilyName")
        ' These fields must be added here, before FetchData assigns them.
        Me.Fields.Add("ChildName")
    End Sub

    Private Sub AttendanceSheetReport_JALLEBEX_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        'This event will be fired for each record when a record is fetched from data source i.e. the report is being bound to data rows. The field values can be changed during this event.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, Utilities.NameFormat.LastFirst)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, Utilities.NameFormat.LastFirst)
    End Sub

    Private Sub AttendanceSheetReport_JALLEBEX_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The provider cover page is printed only when _PrintSlipSheet is set.
        ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Both tests always run, since Or does not short-circuit; grey marks days without service
        ' and holidays.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(txtCalendarDate.Value) Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
    End Sub
End Class
