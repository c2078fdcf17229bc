' Fills the computed fields of an attendance sheet report as each record is fetched, and shows or
' hides a header from a report parameter before rendering begins. Each detail row is then shaded
' according to its day of the week.
Partial Public Class AttendanceSheetReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub AttendanceSheetReport_Beanstalk_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("Phone").Value = Utilities.FormatField(Fields("Phone").Value, "PhoneNumber")
        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' The city, state and zip fields are combined by a shared helper, once for the child and
        ' once for the agency.
        Fields("CityStateZipFormatted").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        Dim strDueDate As String = ""

        ' When the parameter is empty, the label still prints, ending after "by: ".
        If (Parameters("_DueDate").Value IsNot Nothing And Parameters("_DueDate").Value <> "") Then
            strDueDate = Convert.ToDateTime(Parameters("_DueDate").Value.ToString()).ToShortDateString()
        End If
        Fields("ReceivedBy").Value = "Must Be Received by: " & strDueDate

        ' Attendance sheet heading
        Dim sAttendanceSheetMonth As String = ""
        If Not Utilities.DefaultIfEmpty(Parameters("@criStartDate").Value, Nothing) Is Nothing Then
            ' A start date in March gives "March", using the current culture's month names.
            sAttendanceSheetMonth = MonthName(DatePart(DateInterval.Month, Convert.ToDateTime(Parameters("@criStartDate").Value.ToString())))
        End If
        ' When there is no start date, the heading reads " Attendance Sheet" with a leading space.
        Fields("AttendanceSheetMonth").Value = String.Format("{0} Attendance Sheet", sAttendanceSheetMonth)
    End Sub


    Private Sub AttendanceSheetReport_Beanstalk_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' CBool throws if the parameter value cannot convert to a Boolean.
        ProviderIDHeader.Visible = CBool(Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The check ignores case but matches only the abbreviations, so a value like "Sunday"
        ' leaves the row white.
        If (txtDayOfWeek.Value.ToString().ToLower() = "sun" Or txtDayOfWeek.Value.ToString().ToLower() = "sat") Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub

End Class
