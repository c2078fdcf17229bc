' Fills a one-month daily signature grid each time the detail section formats. Only the month and
' year of txtStartDate drive it: up to 31 day slots get weekday and month/day text, and slots past
' the month's end are blanked. Slot controls are looked up by name plus day number. Saturdays and
' the month's last day show the weekly labels. Two helpers test txtTSCount against a cycle of
' eight.
Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim TimesheetStartDate As Date
        Dim TimesheetStopDate As Date
        Dim NumOfDays, iDay, jDay As Integer
        Dim udtTimesheet(31) As udtTimesheet
        Dim sDay(7) As String
        Dim FirstDay, LastDay As Integer

        TimesheetStartDate = CDate(Me.txtStartDate.Value)
        TimesheetStopDate = CDate(Me.txtStopDate.Value)
        FirstDay = 1
        LastDay = 31
        ' Indexes 1 to 7 match the Sunday-first values DatePart returns for DateInterval.Weekday
        ' by default, so index 0 stays unused.
        sDay(1) = " Sun" ' sunday
        sDay(2) = " Mon" ' monday
        sDay(3) = " Tue" ' tuesday
        sDay(4) = " Wed" ' wednesday
        sDay(5) = " Thu" ' thursday
        sDay(6) = " Fri" ' friday
        sDay(7) = " Sat" ' saturday
        ' Day count of the start date's month, e.g. 30 for April.
        NumOfDays = DatePart("d", Utilities.LastDayOfMonth(TimesheetStartDate))

        For iDay = 1 To NumOfDays
            udtTimesheet(iDay) = New udtTimesheet
            udtTimesheet(iDay).TimesheetDay = sDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, TimesheetStartDate), DatePart(DateInterval.Month, TimesheetStartDate), iDay)))
        Next

        For iDay = FirstDay To LastDay
            Dim txtDay As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtDay" & iDay)
            Dim txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("txtDate" & iDay)
            Dim Week As GrapeCity.ActiveReports.SectionReportModel.TextBox = Me.Detail.Controls("Week_" & iDay)
            Dim lblWeek As GrapeCity.ActiveReports.SectionReportModel.Label = Me.Detail.Controls("lblWeek_" & iDay)

            ' Every slot is reset first so slots beyond the month end up blank. Only Line1 to
            ' Line30 are looked up, so that step is guarded at 30.
            txtDay.Value = ""
            txtDate.Value = ""
            Week.Visible = False
            lblWeek.Visible = False
            Me.Detail.Controls("Line_" & iDay).Visible = False
            If iDay <= 30 Then Me.Detail.Controls("Line" & iDay).Visible = False

            ' For example, a February 2024 start date gives 29, so days 30 and 31 get no label.
            If iDay <= DatePart(DateInterval.Day, Utilities.LastDayOfMonth(TimesheetStartDate)) Then
                txtDay.Value = sDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, TimesheetStartDate), DatePart(DateInterval.Month, TimesheetStartDate), iDay)))
                txtDate.Value = DatePart(DateInterval.Month, TimesheetStartDate).ToString & "/" & iDay.ToString
                Dim sdate As String
                sdate = DatePart(DateInterval.Month, TimesheetStartDate).ToString & "/" & iDay.ToString & "/" & DatePart(DateInterval.Year, TimesheetStartDate).ToString
                ' The string is built month/day/year and parsed with the invariant culture, which
                ' reads it in that order whatever the machine's locale.
                Week.Visible = (Date.Parse(sdate, System.Globalization.CultureInfo.InvariantCulture).DayOfWeek = DayOfWeek.Saturday)
                lblWeek.Visible = (Date.Parse(sdate, System.Globalization.CultureInfo.InvariantCulture).DayOfWeek = DayOfWeek.Saturday)

                If iDay <= 30 Then

                    ' A Saturday closes a week with the Line separator, and other days get Line_.
                    ' For example, if the 6th is a Saturday, slot 6 shows Line6, Week_6 and
                    ' lblWeek_6.
                    If txtDay.Value = sDay(7) Then
                        Me.Detail.Controls("Line" & iDay).Visible = True
                        Me.Detail.Controls("Line_" & iDay).Visible = False
                    Else
                        Me.Detail.Controls("Line" & iDay).Visible = False

                        Me.Detail.Controls("Line_" & iDay).Visible = True
                    End If
                End If
            End If
            ' The last day always shows the weekly labels, so a partial final week still gets
            ' them, and its Line_ is hidden even if it was set above. For example, February 2024
            ' ends on Thursday the 29th.
            If iDay = DatePart(DateInterval.Day, Utilities.LastDayOfMonth(TimesheetStartDate)) Then
                Week.Visible = True
                lblWeek.Visible = True
                Me.Detail.Controls("Line_" & iDay).Visible = False
            End If

        Next

    End Sub
    ''' <summary>
    ''' True for a count of 1 or one more than a multiple of eight, e.g. 1, 9 or 17. Zero or
    ''' negative counts give False.
    ''' </summary>
    Private Function IsFirstPage() As Boolean
        Dim bReturn As Boolean = False

        Select Case Me.txtTSCount.Value
            Case = 1
                bReturn = True
            Case > 1
                If (Me.txtTSCount.Value - 1) Mod 8 = 0 Then
                    bReturn = True
                End If
        End Select

        Return bReturn

    End Function

    ''' <summary>
    ''' True when txtLastPage is set or the count is a multiple of eight, e.g. 8 or 16.
    ''' </summary>
    Private Function IsLastPage() As Boolean
        Dim bReturn As Boolean = False

        If Me.txtLastPage.Value = True Or Me.txtTSCount.Value Mod 8 = 0 Then
            bReturn = True
        End If
        Return bReturn
    End Function

    ''' <summary>
    ''' Holds the weekday label Detail_Format stores per day of the month, indexed from 1.
    ''' </summary>
    Public Class udtTimesheet
        Public TimesheetDay As String
    End Class
End Class
