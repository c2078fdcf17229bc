' Turns raw name, date and address columns into display fields for an attendance sheet report.
' Calculated fields are registered once before binding, then filled for every record, and detail
' rows are shaded by service status. A report parameter decides whether the provider ID header is
' shown.
Imports System.Drawing
Imports CAREData.General

Partial Public Class AttendanceSheetReport_SyneTor
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Calculated fields must exist before data is fetched so FetchData can assign them on each
    ''' record.
    ''' </summary>
    Private Sub AttendanceSheetReport_SyneTor_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("AttendanceSheetMonth")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub AttendanceSheetReport_SyneTor_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        ' The year comes from CalendarDate, so a March record shows the month name followed by its
        ' own four-digit year.
        Fields("AttendanceSheetMonth").Value = String.Format("{0} {1}", Fields("FullMonthName").Value, (DatePart(DateInterval.Year, Convert.ToDateTime(Fields("CalendarDate").Value.ToString()))).ToString())
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = Fields("ProviderCity").Value & "," & Fields("ProviderState").Value & " " & Fields("ProviderZipCode").Value
    End Sub

    Private Sub AttendanceSheetReport_SyneTor_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Converts the parameter to Boolean and hides the header when it is false.
        ProviderIDHeader.Visible = CBool(Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        ' Both branches set the color because the same Detail section formats every record, so a
        ' gray row would otherwise carry over.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If
    End Sub

End Class
