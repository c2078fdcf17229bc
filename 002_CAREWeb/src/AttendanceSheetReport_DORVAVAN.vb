' Builds an attendance sheet section report in which DataInitialize declares computed fields and
' FetchData fills them for each record from the raw provider, family, child, specialist and agency
' columns. ReportStart shows or hides the provider headers from a parameter before any data is
' read. Detail_Format then shades each detail row by its service flag and calendar date.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_DORVAVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label558 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport

    Private Sub AttendanceSheetReport_DORVAVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' These names are only placeholders here; FetchData assigns every one of them on each
        ' record.
        Fields.Add("ProviderCityStateZipCode")
        Fields.Add("ProviderAddress")
        Fields.Add("ParentName")
        Fields.Add("ParentPhone")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("AgencyCityStateZipCode")
        Fields.Add("AgencyPhone")
        Fields.Add("ReceivedBy")

    End Sub

    Private Sub AttendanceSheetReport_DORVAVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' This event is being used rather than the Binding event which would have been better suited but unfortunately, the Binding event is broken.

        Fields("ProviderCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value & ", ", Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' The two address lines are joined with a single space, and a missing line becomes an
        ' empty string.
        Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "")
        Fields("ParentName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        ' The agency phone value is replaced in place by its formatted form.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        Fields("AgencyCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("ParentPhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Dim strDueDate As String = ""

        ' A due date is formatted only when the parameter is set and non-empty; otherwise
        ' strDueDate stays empty.
        If Parameters("_DueDate").Value IsNot Nothing And Parameters("_DueDate").Value <> "" Then

            strDueDate = Convert.ToDateTime(Parameters("_DueDate").Value.ToString).ToShortDateString

        End If

        ' This label is always assigned, so without a due date it ends right after the colon.
        Fields("ReceivedBy").Value = "Must Be Received by: " & strDueDate

    End Sub

    Private Sub AttendanceSheetReport_DORVAVAN_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Both headers take the same visibility from the slip-sheet parameter, shown only when it
        ' is true.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
        ProviderNameHeader.Visible = Parameters("_PrintSlipSheet").Value

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' A row turns gray when it has no service or its date is a holiday.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(CDate(txtCalendarDate.Value)) Then
            Detail.BackColor = Drawing.Color.LightGray
        Else
            ' White is set explicitly because the one Detail section is reused for every record,
            ' so a gray row would otherwise leave later rows gray.
            Detail.BackColor = Drawing.Color.White
        End If

    End Sub
End Class
