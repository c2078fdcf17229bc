' Builds one attendance-sheet page per record whose day columns stop at the last day of the month.
' DataInitialize registers the derived field names first, so FetchData can fill them for each
' record from the raw name, address, phone and zip fields. ReportStart shows or hides the provider
' ID header once, from the _PrintSlipSheet parameter. Detail_Format then reads the day of
' AttStopDate and shows only the columns for days 29 to 31 that fit that day.
Partial Public Class AttendanceSheetReport_ValneLix
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These day-29 lines are switched on and off with the other controls of the day-29 column in
    ''' Detail_Format.
    ''' </summary>
    Private WithEvents line6_29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents line7_29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents line1_29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak

    ''' <summary>
    ''' FetchData assigns each of these names. It also reads other names that are not added here,
    ''' such as AgencyPhone, AgencyCity and City.
    ''' </summary>
    Private Sub AttendanceSheetReport_ValneLix_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("DayOfMonthName")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("AgencyPhoneFormatted")
        Me.Fields.Add("AgencyUse")
        Me.Fields.Add("FamilyAddress")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("ProviderCityStateZip")
    End Sub

    ''' <summary>
    ''' Runs once per record before the detail is formatted, and overwrites several raw fields in
    ''' place with their formatted form.
    ''' </summary>
    Private Sub AttendanceSheetReport_ValneLix_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = Me.Fields("ChildName").Value
        Me.Fields("SpecialistName").Value = Me.Fields("SpecialistName").Value
        ' AgencyPhone now holds the formatted value, so the next line formats the output of this
        ' line rather than the raw phone.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        ' AgencyUse is filled when an agency name is present and cleared otherwise. For example, "Example" becomes
        ' "FOR EXAMPLE USE ONLY".
        If Me.Fields("AgencyName").Value IsNot DBNull.Value Then
            ' UCase upper-cases the whole name, so "Example" gives "FOR EXAMPLE USE ONLY" whatever
            ' its original case.
            Me.Fields("AgencyUse").Value = "FOR " & UCase(Me.Fields("AgencyName").Value) & " USE ONLY"
        Else
            Me.Fields("AgencyUse").Value = ""
        End If
        ' The zip is formatted before it is passed on, so ProviderCityStateZip gets the formatted
        ' zip, not the raw one.
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        ' The provider's city and state come from the fields City and State, not from fields with
        ' a Provider prefix.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ProviderZipCode").Value, False)

        Me.Fields("FamilyName").Value = Me.Fields("FamilyName").Value
        Me.Fields("FamilyPhone").Value = Utilities.FormatField(Me.Fields("FamilyPhone").Value, "PhoneNumber")
        ' Address lines are joined by a single space, so an empty FamilyAddress2 leaves a trailing
        ' space.
        Me.Fields("FamilyAddress").Value = Me.Fields("FamilyAddress1").Value & " " & Me.Fields("FamilyAddress2").Value
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZipCode").Value, False)
    End Sub

    ''' <summary>
    ''' Runs once before any record is read, so the header stays shown or hidden for the whole
    ''' report.
    ''' </summary>
    Private Sub AttendanceSheetReport_ValneLix_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is converted to Boolean: the header shows only when _PrintSlipSheet
        ' is true.
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Detail controls keep their visibility from one record to the next, so every branch sets
        ' the visibility of all three columns, hiding or showing each one. CDate fails if
        ' AttStopDate is DBNull or not a date. The week arguments have no
        ' effect when reading the day of the month.
        Dim TheDay As Integer = DatePart(DateInterval.Day, CDate(Me.Fields("AttStopDate").Value), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        ' Day 28 hides all three extra columns. For example, a stop date of 28 February shows
        ' columns up to day 28 only.
        If (TheDay = 28) Then
            Me.Box_29.Visible = False
            Me.txtDay29.Visible = False
            Me.line1_29.Visible = False
            Me.line2_29.Visible = False
            Me.line3_29.Visible = False
            Me.line4_29.Visible = False
            Me.line5_29.Visible = False
            Me.line6_29.Visible = False
            Me.line7_29.Visible = False
            Me.Box_30.Visible = False
            Me.txtDay30.Visible = False
            Me.line1_30.Visible = False
            Me.line2_30.Visible = False
            Me.line3_30.Visible = False
            Me.line4_30.Visible = False
            Me.line5_30.Visible = False
            Me.line6_30.Visible = False
            Me.line7_30.Visible = False
            Me.Box_31.Visible = False
            Me.txtDay31.Visible = False
            Me.line1_31.Visible = False
            Me.Line2_31.Visible = False
            Me.line3_31.Visible = False
            Me.line4_31.Visible = False
            Me.line5_31.Visible = False
            Me.line6_31.Visible = False
            Me.line7_31.Visible = False
        ElseIf (TheDay = 29) Then
            Me.Box_29.Visible = True
            Me.txtDay29.Visible = True
            Me.line1_29.Visible = True
            Me.line2_29.Visible = True
            Me.line3_29.Visible = True
            Me.line4_29.Visible = True
            Me.line5_29.Visible = True
            Me.line6_29.Visible = True
            Me.line7_29.Visible = True
            Me.Box_30.Visible = False
            Me.txtDay30.Visible = False
            Me.line1_30.Visible = False
            Me.line2_30.Visible = False
            Me.line3_30.Visible = False
            Me.line4_30.Visible = False
            Me.line5_30.Visible = False
            Me.line6_30.Visible = False
            Me.line7_30.Visible = False
            Me.Box_31.Visible = False
            Me.txtDay31.Visible = False
            Me.line1_31.Visible = False
            Me.Line2_31.Visible = False
            Me.line3_31.Visible = False
            Me.line4_31.Visible = False
            Me.line5_31.Visible = False
            Me.line6_31.Visible = False
            Me.line7_31.Visible = False
        ElseIf (TheDay = 30) Then
            Me.Box_29.Visible = True
            Me.txtDay29.Visible = True
            Me.line1_29.Visible = True
            Me.line2_29.Visible = True
            Me.line3_29.Visible = True
            Me.line4_29.Visible = True
            Me.line5_29.Visible = True
            Me.line6_29.Visible = True
            Me.line7_29.Visible = True
            Me.Box_30.Visible = True
            Me.txtDay30.Visible = True
            Me.line1_30.Visible = True
            Me.line2_30.Visible = True
            Me.line3_30.Visible = True
            Me.line4_30.Visible = True
            Me.line5_30.Visible = True
            Me.line6_30.Visible = True
            Me.line7_30.Visible = True
            Me.Box_31.Visible = False
            Me.txtDay31.Visible = False
            Me.line1_31.Visible = False
            Me.Line2_31.Visible = False
            Me.line3_31.Visible = False
            Me.line4_31.Visible = False
            Me.line5_31.Visible = False
            Me.line6_31.Visible = False
            Me.line7_31.Visible = False
        Else
            Me.Box_31.Visible = True
            Me.txtDay31.Visible = True
            Me.line1_31.Visible = True
            Me.Line2_31.Visible = True
            Me.line3_31.Visible = True
            Me.line4_31.Visible = True
            Me.line5_31.Visible = True
            Me.line6_31.Visible = True
            Me.line7_31.Visible = True
            Me.Box_30.Visible = True
            Me.txtDay30.Visible = True
            Me.line1_30.Visible = True
            Me.line2_30.Visible = True
            Me.line3_30.Visible = True
            Me.line4_30.Visible = True
            Me.line5_30.Visible = True
            Me.line6_30.Visible = True
            Me.line7_30.Visible = True
            Me.Box_29.Visible = True
            Me.txtDay29.Visible = True
            Me.line1_29.Visible = True
            Me.line2_29.Visible = True
            Me.line3_29.Visible = True
            Me.line4_29.Visible = True
            Me.line5_29.Visible = True
            Me.line6_29.Visible = True
            Me.line7_29.Visible = True
        End If

    End Sub
End Class
