' Fills the display fields of an attendance sheet report from its data rows and a start-date
' parameter. DataInitialize runs first and registers six calculated field names. FetchData then
' runs once for each record and writes display strings into them: a month-and-year heading, a
' city/state/ZIP line, formatted phone numbers, a provider label, and the day number and short
' weekday name. Each calculated field is written only by FetchData, so controls bound to these
' names show what that handler last assigned.
Imports System.Web
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_GARBEMEX_DORROVO
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each WithEvents field is a control or section of the report layout. WithEvents lets methods
    ''' of this class attach to its events through Handles clauses.
    ''' </summary>
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Specialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TimeSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1_29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1_30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1_31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line629 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line630 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line631 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line632 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDayOfMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text697 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' DataInitialize fires before any record is fetched. Adding these names creates unbound
    ''' calculated fields that controls can bind to, and that FetchData fills on every row. A name
    ''' missing here would leave FetchData writing to a field that was never registered.
    ''' </summary>
    Private Sub AttendanceSheetReport_GARBEMEX_DORROVO_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ReportMonthYear")
        Fields.Add("ProviderNameFormatted")
        Fields.Add("AgencyPhoneFormatted")
        Fields.Add("DayOfMonth")
        Fields.Add("DayOfMonthName")
    End Sub

    ''' <summary>
    ''' The handler reads raw columns and the report parameter, then writes the derived values. It
    ''' never touches eArgs, so the data source alone decides when the rows end.
    ''' </summary>
    Private Sub AttendanceSheetReport_GARBEMEX_DORROVO_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' When the parameter has no value, ReportMonthYear is not assigned on this row.
        If Parameters("@criStartDate").Value IsNot Nothing Then
            Dim ServiceDate1 As Date
            ' The value goes to a string and is parsed back with the current culture. A string
            ' that does not parse as a date makes Convert.ToDateTime throw and stops the fetch.
            ServiceDate1 = Convert.ToDateTime(Parameters("@criStartDate").Value.ToString)

            ' MonthName uses the current culture. For example, month 3 with year 2024 gives "March
            ' 2024". Right(..., 4) keeps the last four digits of the year, so a four-digit year
            ' passes through unchanged.
            Me.Fields("ReportMonthYear").Value = MonthName(DatePart(DateInterval.Month, ServiceDate1)) & " " & Right(DatePart(DateInterval.Year, ServiceDate1).ToString, 4)
        End If

        ' Joins the agency's city, state and ZIP columns into one line through
        ' Utilities.FixCityStateZip.
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        ' This writes back into the Phone field, replacing it with the formatted FamilyPhone value
        ' on every row.
        Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("FamilyPhone").Value, "PhoneNumber")

        ' Both ProviderName and ProviderID must be non-null; otherwise this handler clears
        ' ProviderNameFormatted for the row. There is no space before the bracket, so a name
        ' "Smith" with ID 12 shows as "Smith(12)".
        If Me.Fields("ProviderName").Value IsNot DBNull.Value And Me.Fields("ProviderID").Value IsNot DBNull.Value Then
            Me.Fields("ProviderNameFormatted").Value = Me.Fields("ProviderName").Value & "(" & Me.Fields("ProviderID").Value & ")"
        Else
            ' An empty string is assigned instead of leaving the field alone. That way a provider
            ' label from an earlier row cannot carry over to this one.
            Me.Fields("ProviderNameFormatted").Value = String.Empty
        End If
        ' This uses the same "PhoneNumber" formatting as the family phone, applied to the agency's
        ' own number.
        Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        ' When CalendarDate is null, DayOfMonth and DayOfMonthName are not assigned on this row.
        If Me.Fields("CalendarDate").Value IsNot DBNull.Value Then
            ' DatePart with DateInterval.Day returns the day within the month, from 1 to 31. A
            ' calendar date on the 7th therefore gives 7.
            Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Me.Fields("CalendarDate").Value)
            ' DayOfWeek.ToString returns the English enum name whatever the culture, for example
            ' "Wednesday". Left(..., 3) then cuts it to "Wed". The date is turned into a string
            ' and parsed back here as well, so it depends on ToString and Convert.ToDateTime
            ' agreeing on the current culture's format.
            Me.Fields("DayOfMonthName").Value = Left(Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString).DayOfWeek.ToString, 3)
        End If

    End Sub

End Class
