' Builds an ActiveReports section report that adds two calculated name fields and fills them with
' last-first names for each row. It shows the provider header only when the slip-sheet parameter
' is set, and shades detail rows gray for days without service or for holidays.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceSheetReport_CALNEREL

    ''' <summary>
    ''' The calculated fields must be registered here, before FetchData assigns their values for
    ''' each row.
    ''' </summary>
    Private Sub AttendanceSheetReport_CALNEREL_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
    End Sub

    Private Sub AttendanceSheetReport_CALNEREL_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value,
                                                                                              Utilities.eSortOrder.LastFirst)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value,
                                                                                              Utilities.eSortOrder.LastFirst)
    End Sub

    Private Sub AttendanceSheetReport_CALNEREL_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is assigned straight to Visible, so it must convert to Boolean.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or evaluates both sides, so IsHoliday runs even when txtHasService is 0.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(txtCalendarDate.Value) Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' The same Detail section is formatted for every row, so white is set explicitly;
            ' otherwise gray would carry over to later rows.
            Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub


End Class
