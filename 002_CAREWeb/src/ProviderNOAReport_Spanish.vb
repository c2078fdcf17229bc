' Builds a report whose record data is extended with calculated address and print-date fields, and
' whose layout changes with a format parameter. ActiveReports raises ReportStart first, where
' controls are hidden for the daily-rate (0) and fixed-fee (3) formats. DataInitialize then adds
' the calculated fields, and FetchData fills them for each record. As each detail row is
' formatted, the two weekday fields are compared with the previous row so a repeated day prints
' only once. The page header keeps each rate prompt in step with its rate type field.
Imports GrapeCity.ActiveReports.Document.Section

Public Class ProviderNOAReport_Spanish
    ''' <summary>
    ''' Weekday of the previous detail row, used to suppress repeats; it starts as Nothing, which VB
    ''' string comparison treats as equal to an empty string.
    ''' </summary>
    Dim regularWeekdayValue As String
    Dim vacationWeekdayValue As String

    Private Sub ProviderNOAReport_Spanish_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Fields added here are unbound, so they must exist before FetchData assigns them for each
        ' record.
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("PrintDate")

    End Sub

    Private Sub ProviderNOAReport_Spanish_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' A space is always inserted, so an empty second address line leaves a trailing space.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

        ' Set on every fetch, so all rows carry the date the report was run.
        Me.Fields("PrintDate").Value = DateTime.Today()
    End Sub

    '
    '   Hide or show various fields depending on the report format requested
    '
    Private Sub ProviderNOAReport_Spanish_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim reportFormat As Byte

        ' Convert.ToByte throws if the parameter is not a whole number from 0 to 255; values other
        ' than 0 and 3 match no case and leave every control visible.
        reportFormat = Convert.ToByte(Me.Parameters("_ProviderNOAReportFormat").Value)
        Select Case reportFormat
            Case Is = 0
                '
                '   Daily rates -- hide the rate prompts and rate fields
                '
                Me.lblFT.Visible = False
                Me.lblPT.Visible = False
                Me.lblVFT.Visible = False
                Me.lblVPT.Visible = False
                Me.txtRegRateType.Visible = False
                Me.txtFTRate.Visible = False
                Me.txtPTRate.Visible = False
                Me.txtVacRateType.Visible = False
                Me.lblRegularRates.Visible = False
                Me.lblVacationRates.Visible = False
                Me.txtVacRate.Visible = False
                Me.txtVacPTRate.Visible = False

            Case Is = 3 ' Fixed Rate
                '
                '   Fixed Fee  -- hide schedule and rate prompts, fields and lines,
                '           the schedule detail, and the fee and total hours footers
                '
                Me.lblDayOfWeek.Visible = False
                Me.lblFT.Visible = False
                Me.lblPT.Visible = False
                Me.lblRegularRates.Visible = False
                Me.lblRegularSchedule.Visible = False
                Me.lblStartTime.Visible = False
                Me.lblStopTime.Visible = False
                Me.lblVacationRates.Visible = False
                Me.lblVacationSchedule.Visible = False
                Me.lblVDayOfWeek.Visible = False
                Me.lblVFT.Visible = False
                Me.lblVPT.Visible = False
                Me.lblVStartTime.Visible = False
                Me.lblVStopTime.Visible = False
                Me.lnDayTime.Visible = False
                Me.lnRates.Visible = False
                Me.lnVDayTime.Visible = False
                Me.lnVRates.Visible = False
                Me.txtRegRateType.Visible = False
                Me.txtFTRate.Visible = False
                Me.txtPTRate.Visible = False
                Me.txtVacRateType.Visible = False
                Me.txtVacRate.Visible = False
                Me.txtVacPTRate.Visible = False
                ' Hiding the whole Detail section drops every schedule row, not just its controls.
                Me.Detail.Visible = False
                Me.FixedFeeFooter.Visible = False
                Me.TotalHoursFooter.Visible = False

        End Select
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' For rows Monday, Monday, Tuesday the weekday shows, hides, then shows, giving one day
        ' heading per group.
        If Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            Me.txtRegularWeekDay.Visible = False
        Else
            Me.txtRegularWeekDay.Visible = True
        End If

        ' Updated only after the comparison, so the next row is checked against this row's value
        ' rather than its own.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "")


        ' Vacation weekdays are tracked separately from regular ones, so one column can repeat
        ' while the other is hidden.
        If Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            Me.txtVacationWeekDay.Visible = False
        Else
            Me.txtVacationWeekDay.Visible = True
        End If

        vacationWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "")

    End Sub

    ''' <summary>
    ''' Hide a rate prompt when its rate type is empty. Otherwise it follows its rate type field,
    ''' so a label hidden in ReportStart stays hidden on later pages.
    ''' </summary>
    Private Sub NOAPageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles NOAPageHeader.Format
        If Utilities.DefaultIfEmpty(txtRegRateType.Value, "") = "" Then
            Me.lblRegularRates.Visible = False
        Else
            Me.lblRegularRates.Visible = Me.txtRegRateType.Visible
        End If
        If Utilities.DefaultIfEmpty(txtVacRateType.Value, "") = "" Then
            Me.lblVacationRates.Visible = False
        Else
            Me.lblVacationRates.Visible = Me.txtVacRateType.Visible
        End If
    End Sub
End Class
