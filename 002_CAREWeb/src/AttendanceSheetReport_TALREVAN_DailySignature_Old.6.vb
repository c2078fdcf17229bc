' Lays out a monthly attendance sheet with a daily-signature grid as an ActiveReports section
' report. DataInitialize declares calculated fields, FetchData fills them for each record, and
' ReportStart shows or hides the provider header from a report parameter. Detail_Format then fills
' up to 31 day columns with a weekday abbreviation and a month/day label, blanking days past the
' month end and showing a divider line after each Saturday. The collation start and end markers
' are shown from a running timesheet count, which groups sheets in blocks of eight.
#Region "Parent Class"

Imports System.Drawing
Imports System.Net.Mail
Imports System.Web
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

#End Region

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents lblHoliday8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHoliday31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDiv2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Group header whose visibility is set once in ReportStart from the _PrintSlipSheet parameter.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress1Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txttxtProviderCityStateZipHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPremiumRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture

#Region "Local Variables"

    ''' <summary>
    ''' Holds the weekday label for one day of the month; Detail_Format fills a 1-based array of
    ''' these.
    ''' </summary>
    Public Class udtTimesheet

        Public TimesheetDay As String

    End Class

#End Region

#Region "Events"

    ''' <summary>
    ''' Calculated fields must be added here, before any record is fetched, so that FetchData can
    ''' assign to them.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("Age")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("MonthYear")
        Me.Fields.Add("Date")

    End Sub

    ''' <summary>
    ''' Runs once per record and reads Phone, City, State, ZipCode, BirthDate, Month and Year, so
    ''' the data source must supply those columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")

        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)

        ' The DBNull check keeps CDate from failing on a missing birth date; Age is then left
        ' blank.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("Age").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("Age").Value = ""

        Me.Fields("MonthYear").Value = Me.Fields("Month").Value & " " & Me.Fields("Year").Value

        ' The date the report runs, not a date taken from the record.
        Me.Fields("Date").Value = Date.Now.ToShortDateString

    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' CBool on the parameter value, so the header prints only when the parameter converts to
        ' True.
        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim StartDate As Date
        Dim StopDate As Date
        ' Arrays are indexed from 1, so element 0 of each is never used; TimesheetDay indexes 1 to
        ' 7 match the Sunday-based Weekday numbers.
        Dim Timesheet(31) As udtTimesheet
        Dim TimesheetDay(7) As String

        txtEndOfCollation.Visible = IsLastPage()
        txtBeginningOfCollation.Visible = IsFirstPage()

        'Loop through each day assigning a weekday for every day in the month.
        StartDate = CDate(txtStartDate.Value)
        ' CDate is applied to the control values, so both must hold values convertible to dates.
        StopDate = CDate(txtStopDate.Value)
        Dim intCtr As Integer

        Dim intStartDate As Integer = 1
        ' Every detail pass walks all 31 day columns, whatever the month length.
        Dim intStopDate As Integer = 31

        '/*** Fill Days of Week Array ***/
        TimesheetDay(1) = " Sun"
        TimesheetDay(2) = " Mon"
        TimesheetDay(3) = " Tue"
        TimesheetDay(4) = " Wed"
        TimesheetDay(5) = " Thu"
        TimesheetDay(6) = " Fri"
        TimesheetDay(7) = " Sat"

        Dim lngNumDaysInMonth, i As Integer

        ' The day number of the month's last day gives the day count, e.g. 30 for a 30-day month,
        ' and the count comes from StopDate's month.
        lngNumDaysInMonth = DatePart("d", Utilities.LastDayOfMonth(StopDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

        '/*** Fill the Timesheet Days for a Month ***/
        For i = 1 To lngNumDaysInMonth
            Timesheet(i) = New udtTimesheet
            ' Weekday numbers use Sunday as 1, so a day falling on Saturday maps to
            ' TimesheetDay(7), " Sat"; year and month come from StartDate.
            Timesheet(i).TimesheetDay = TimesheetDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, StartDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), DatePart(DateInterval.Month, StartDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), i), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
        Next

        For intCtr = intStartDate To intStopDate

            Dim txtDay As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtDay" & intCtr)
            Dim txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtDate" & intCtr)

            ' Clearing first means that in a 30-day month column 31 stays empty.
            txtDay.Value = ""
            txtDate.Value = ""
            ' Only columns 1 to 29 have a divider line handled here; each is hidden until the
            ' Saturday check below turns it on.
            If intCtr < 30 Then Me.Detail.Controls("Line" & intCtr).Visible = False

            If intCtr <= DatePart(DateInterval.Day, Utilities.LastDayOfMonth(StopDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) Then
                txtDay.Value = TimesheetDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, StartDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), DatePart(DateInterval.Month, StartDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), intCtr), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
                ' No zero padding: month 3, day 7 gives "3/7".
                txtDate.Value = DatePart(DateInterval.Month, StartDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString & "/" & intCtr.ToString

                If intCtr < 30 Then
                    ' The divider is shown only after a Saturday, so it marks the end of each week
                    ' in the grid.
                    If (txtDay.Value = TimesheetDay(7)) Then
                        Me.Detail.Controls("Line" & intCtr).Visible = True
                    Else
                        Me.Detail.Controls("Line" & intCtr).Visible = False
                    End If
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Decides whether this sheet opens a collation block of eight, based on the running count in
    ''' txtTSCount.
    ''' </summary>
    Private Function IsFirstPage() As Boolean

        IsFirstPage = False

        If txtTSCount.Value = 1 Then 'First Timesheet Collation Group Header
            IsFirstPage = True
        End If

        ' Counts 9, 17, 25 and so on give (count - 1) Mod 8 = 0, so each later block of eight also
        ' starts a collation.
        If txtTSCount.Value > 1 AndAlso (txtTSCount.Value - 1) Mod 8 = 0 Then
            IsFirstPage = True
        End If

    End Function

    ''' <summary>
    ''' Marks the sheet that closes a collation block, either the final sheet or every eighth one.
    ''' </summary>
    Private Function IsLastPage() As Boolean

        IsLastPage = False

        ' Counts 8, 16, 24 end a block; txtLastPage also ends a shorter final block, e.g. after
        ' sheet 11.
        If txtLastPage.Value = True Or txtTSCount.Value Mod 8 = 0 Then
            IsLastPage = True
        End If

    End Function

#End Region

End Class
