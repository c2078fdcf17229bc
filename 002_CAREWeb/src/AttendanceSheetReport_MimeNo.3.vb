' Builds an attendance sheet with ActiveReports. DataInitialize registers calculated fields, and
' FetchData fills them for each record from the raw source columns. ReportStart shows or hides the
' provider header based on a report parameter, and Detail_Format shades each row according to its
' service flag. The calculated fields must be registered before FetchData can assign them.
Partial Public Class AttendanceSheetReport_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Registers these fields as unbound, so FetchData can write values that no source column
    ''' supplies.
    ''' </summary>
    Private Sub AttendanceSheetReport_MimeNo_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("PaymentSpecialistName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
    End Sub

    Private Sub AttendanceSheetReport_MimeNo_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Both phone values are overwritten in place with their formatted versions.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        ' Builds the day-of-week text, then the month and day without leading zeros; for example,
        ' month 3 and day 7 give "3-7". CalendarDate must convert to a date.
        Fields("DayOfMonth").Value = Fields("DAyOfWeek").Value.ToString() + " " + DatePart(DateInterval.Month, CDate(Fields("CalendarDate").Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString + "-" + DatePart(DateInterval.Day, CDate(Fields("CalendarDate").Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' Parts are joined with single spaces, so an empty part leaves a double space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Fields("ProviderCity").Value & " " & Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

    Private Sub AttendanceSheetReport_MimeNo_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The provider header prints only when the _PrintSlipSheet parameter converts to True.
        ProviderIDHeader.Visible = CBool(Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The colour is set in both branches because the same Detail section formats every record,
        ' so a grey background would otherwise carry over to the following rows.
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

End Class
