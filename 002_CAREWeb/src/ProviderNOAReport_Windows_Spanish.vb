Partial Public Class ProviderNOAReport_Windows_Spanish

#Region "Private variables"
  ''' <summary>
  ''' Weekdays of the previous detail row, kept across Detail_Format calls to suppress repeated day
  ''' names.
  ''' </summary>
  Private regularWeekdayValue As String
  Private vacationWeekdayValue As String
#End Region


#Region "Event Handlers"
  '*************************************************************************
  'DataInitialize Event
  '
  'Description:  Event occurs when report is preparing to run.  Allows
  '              you to tell the report which fields are going to be used.
  '
  'Parameters: Me - this form
  '            sender - object invoking this function
  '            e - event arguments
  '
  'Returns:
  '*************************************************************************
  Private Sub ProviderNOAReport_Spanish_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
    '' We don't actually add anything to the Fields collection
    '' However, we need to make sure we tell the report about the
    '' fields that we are going to use.
    Me.Fields.Add("ProviderAddress")
    ' Calculated fields must be declared here so FetchData can assign them.
    Me.Fields.Add("ProviderCityStateZip")
    Me.Fields.Add("PrintDate")
  End Sub

  '*************************************************************************
  'FetchData Event
  '
  'Description:  Event occurs each time a new record is made available to
  '               the report.  Allows you to specify the data values
  '               for the data fields
  '
  'Parameters: Me - this form
  '            sender - object invoking this function
  '            e - event arguments
  '
  'Returns:
  '*************************************************************************
  Private Sub ProviderNOAReport_Spanish_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    ' The two address lines are joined with a space, which stays even when the second line is
    ' empty.
    Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value

    '' Fix city, state, zip
    Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value,
                                          Me.Fields("ProviderZipCode").Value, False)

    ' The print date is set from the day each record is fetched, not read from the query.
    Me.Fields("PrintDate").Value = Date.Today

  End Sub  '' ProviderNOAReport_Spanish_FetchData

  '*************************************************************************
  'ReportStart Event
  '
  'Description:  Event occurs right before the report is displayed.  Allows
  '              you to manipulate the properties of the controls on the
  '              report. Hides the rate columns, or the schedule, detail
  '              and footer sections, depending on the report format
  '              parameter.
  '
  'Parameters:
  '*************************************************************************
  Private Sub ProviderNOAReport_Spanish_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    ' A missing parameter converts to 0. A value outside 0 to 255 or non-numeric text throws here
    ' before any section prints.
    Dim providerReportFormat As Byte = Convert.ToByte(Me.Parameters("_ProviderNOAReportFormat").Value)
    ' Format 0 hides only the rate labels and amounts. The schedules stay visible.
    If providerReportFormat = CType(0, Byte) Then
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

    ElseIf providerReportFormat = CType(3, Byte) Then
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
      Me.Detail.Visible = False
      Me.FixedFeeFooter.Visible = False
      Me.TotalHoursFooter.Visible = False
    End If

  End Sub

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    ' The weekday is printed only when it differs from the previous detail row, so consecutive
    ' rows for the same day show the day once.
    If (Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "") = regularWeekdayValue) Then
      Me.txtRegularWeekDay.Visible = False
    Else
      Me.txtRegularWeekDay.Visible = True
    End If

    ' Stored only after the comparison above; moving it earlier would make every row match itself
    ' and hide every weekday.
    regularWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "")

    If (Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "") = vacationWeekdayValue) Then
      Me.txtVacationWeekDay.Visible = False
    Else
      Me.txtVacationWeekDay.Visible = True
    End If

    vacationWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "")
  End Sub

  ''' <summary>
  ''' This handler shows a rate label only while its rate type field is visible, so anything hidden
  ''' in ReportStart stays hidden.
  ''' </summary>
  Private Sub NOAPageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles NOAPageHeader.Format
    '' Hide the rate labels when no rate type is given
    If (Utilities.DefaultIfEmpty(Me.txtRegRateType.Value, "") = "") Then
      Me.lblRegularRates.Visible = False
    Else
      Me.lblRegularRates.Visible = Me.txtRegRateType.Visible
    End If

    If (Utilities.DefaultIfEmpty(Me.txtVacRateType.Value, "") = "") Then
      Me.lblVacationRates.Visible = False
    Else
      Me.lblVacationRates.Visible = Me.txtVacRateType.Visible
    End If
  End Sub

#End Region

End Class
