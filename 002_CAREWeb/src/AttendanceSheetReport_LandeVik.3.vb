' Builds per-row display values for a monthly attendance signature sheet and shades each row by
' service status. DataInitialize registers the combined fields, and FetchData fills them from each
' record's raw columns. Detail_Format then picks the row shading, while ReportStart reads a
' parameter once to show or hide the provider header.
Imports System.Drawing

Partial Public Class AttendanceSheetReport_LandeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line776 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Each name added here becomes a field that FetchData assigns for every record.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ProviderPhone")
        Me.Fields.Add("ProviderAddresses")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("AgencyPhone")
        Me.Fields.Add("AgencyAddresses")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("Date")
        Me.Fields.Add("ServiceMonth")
    End Sub

    ''' <summary>
    ''' Date joins the weekday text with month/day from CalendarDate, so "Mon" on day 5 of month 3
    ''' gives "Mon 3/5". Other values are joined with one space, so an empty second part leaves a
    ''' trailing space.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("Date").Value = Me.Fields("DayOfWeek").Value & " " & String.Format("{0}/{1}", CDate(Me.Fields("CalendarDate").Value).Month, CDate(Me.Fields("CalendarDate").Value).Day)
        ' Reads and overwrites the same field, replacing the raw phone with its formatted form.
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        Me.Fields("ProviderAddresses").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("AgencyAddresses").Value = Me.Fields("AgencyAddress").Value & " " & Me.Fields("AgencyAddress2").Value
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        Me.Fields("ServiceMonth").Value = Me.Fields("Month").Value & " " & Me.Fields("Year").Value
        Me.Fields("FamilyName").Value = Me.Fields("FamilyFirstName").Value & " " & Me.Fields("FamilyLastName").Value
        Me.Fields("ChildName").Value = Me.Fields("ChildFirstName").Value & " " & Me.Fields("ChildLastName").Value
    End Sub

    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' A parameter value that CBool cannot convert raises an error at report start.
        ProviderNameIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Both branches set the color, so each detail row gets its own shading: gray when the
        ' service value is zero, white otherwise.
        If txtHasService.Value = 0 Then
            shpGray.BackColor = Color.Gray
        Else
            shpGray.BackColor = Color.White
        End If
    End Sub

End Class
