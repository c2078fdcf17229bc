''' <summary>
''' Builds a provider notice report by adding three computed fields, filling them for each fetched
''' record, and hiding controls when the report starts according to the format parameter. Fields are
''' added in DataInitialize, so they exist before FetchData assigns them record by record.
''' ReportStart's hiding is settled before any section formats, and the page header then reads those
''' visibility settings. Detail formatting keeps the previous row's weekday values in two fields, so
''' repeated days print only once.
''' </summary>
Public Class ProviderNOAReport
    ''' <summary>
    ''' Carried between Detail_Format calls, each holds the weekday text of the row formatted just
    ''' before.
    ''' </summary>
    Private regularWeekdayValue, vacationWeekdayValue As String
    Private Sub ProviderNOAReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' Unbound fields get no data source column, so FetchData must set all three for every
        ' record.
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("PrintDate")
    End Sub
    Private Sub ProviderNOAReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The two parts are always joined by a space, so an empty second line leaves a trailing
        ' space, as in "12 Main St ".
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' Only the current date, without a time, is stored.
        Me.Fields("PrintDate").Value = Date.Today
    End Sub
    Private Sub ProviderNOAReport_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' Convert.ToByte throws when the parameter is not a whole number from 0 to 255.
        Dim ReportFormat As Byte = Convert.ToByte(Me.Parameters("_ProviderNOAReportFormat").Value)
        ' Format 0 hides only the rate controls, and format 3 also hides the detail section and
        ' both footers. Any other value keeps the designed layout.
        If ReportFormat = 0 Then
            Me.lblFT.Visible = False
            Me.lblPT.Visible = False
            Me.lblVFT.Visible = False
            Me.lblVPT.Visible = False
            Me.txtRegRateType.Visible = False
            Me.txtFTRate.Visible = False
            Me.txtPTRate.Visible = False
            Me.txtVacRateType.Visible = False
            Me.txtVacPTRate.Visible = False
            Me.txtVacRate.Visible = False
            Me.lblRegularRates.Visible = False
            Me.lblVacationRates.Visible = False
        ElseIf ReportFormat = 3 Then 'hide Regular and Vacation Information and all lines and labels associated with those sections for Total Hours Only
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
            Me.Detail.Visible = False 'hide Regular and Vacation Information
            Me.FixedFeeFooter.Visible = False 'hide footer for Fixed Fee Information
            Me.TotalHoursFooter.Visible = False 'hide footer for Total Hours Information
        End If
    End Sub

    ''' <summary>
    ''' For rows Mon, Mon, Tue, the day box is shown, hidden, then shown, so each day prints once
    ''' per run of rows.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            Me.txtRegularWeekDay.Visible = False
        Else
            Me.txtRegularWeekDay.Visible = True
        End If
        ' This is stored after the comparison, so the next row is checked against this one rather
        ' than itself.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "")
        If Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            Me.txtVacationWeekDay.Visible = False
        Else
            Me.txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "")

    End Sub

    ''' <summary>
    ''' This runs for each page header, and an empty rate type hides its label even when the format
    ''' would show it.
    ''' </summary>
    Private Sub NOAPageHeader_Format(sender As Object, e As EventArgs) Handles NOAPageHeader.Format
        ' A label follows its rate type box otherwise, so one hidden in ReportStart stays hidden.
        If Utilities.DefaultIfEmpty(Me.txtRegRateType.Value, "") = "" Then
            Me.lblRegularRates.Visible = False
        Else
            Me.lblRegularRates.Visible = Me.txtRegRateType.Visible
        End If
        If Utilities.DefaultIfEmpty(Me.txtVacRateType.Value, "") = "" Then
            Me.lblVacationRates.Visible = False
        Else
            Me.lblVacationRates.Visible = Me.txtVacRateType.Visible
        End If
    End Sub

End Class
