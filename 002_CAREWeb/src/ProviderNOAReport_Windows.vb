' Builds a provider notice as an ActiveReports section report, adding computed fields and showing
' or hiding controls according to a format parameter. DataInitialize registers three extra fields,
' and FetchData fills them from each record's source fields. ReportStart hides rate controls for
' format 0, and for format 3 it hides the schedule and rate controls plus Detail and two footers.
' Detail_Format compares each row's weekdays with those of the previous row, kept in two fields,
' and hides repeats. The page header format drops rate labels when their rate type box is empty.
Partial Public Class ProviderNOAReport_Windows

	''' <summary>
	''' Holds the previous Detail row's regular weekday, starting as Nothing. VB's string "=" treats
	''' Nothing as "", so a first row with an empty weekday is hidden.
	''' </summary>
	Dim regularWeekdayValue As String
	Dim vacationWeekdayValue As String

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub ProviderNOAReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
		' These fields must be added here, before any fetch, so that FetchData can assign them by
		' name.
		Me.Fields.Add("ProviderAddress")
		Me.Fields.Add("ProviderCityStateZip")
		Me.Fields.Add("PrintDate")
	End Sub

	Private Sub ProviderNOAReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
		' The two address lines are joined with one space, so an empty second line leaves a
		' trailing space.
		Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
		Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
		' Every fetched record sets this field to today's date.
		Fields("PrintDate").Value = Date.Today
	End Sub

	Private Sub ProviderNOAReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		' Convert.ToByte turns Nothing into 0, so a missing value is treated as format 0. Text
		' outside 0–255 raises an exception.
		If (Convert.ToByte(Parameters("_ProviderNOAReportFormat").Value) = 0) Then	' if short form 
			lblFT.Visible = False
			lblPT.Visible = False
			lblVFT.Visible = False
			lblVPT.Visible = False

			txtRegRateType.Visible = False
			txtFTRate.Visible = False
			txtPTRate.Visible = False
			txtVacRateType.Visible = False
			txtVacPTRate.Visible = False
			txtVacRate.Visible = False

			lblRegularRates.Visible = False
			lblVacationRates.Visible = False
		ElseIf (Convert.ToByte(Parameters("_ProviderNOAReportFormat").Value) = 3) Then ' if Terminate 
			lblDayOfWeek.Visible = False
			lblFT.Visible = False
			lblPT.Visible = False
			lblRegularRates.Visible = False
			lblRegularSchedule.Visible = False
			lblStartTime.Visible = False
			lblStopTime.Visible = False
			lblVacationRates.Visible = False
			lblVacationSchedule.Visible = False
			lblVDayOfWeek.Visible = False
			lblVFT.Visible = False
			lblVPT.Visible = False
			lblVStartTime.Visible = False
			lblVStopTime.Visible = False
			lnDayTime.Visible = False
			lnRates.Visible = False
			lnVDayTime.Visible = False
			lnVRates.Visible = False

			txtRegRateType.Visible = False
			txtFTRate.Visible = False
			txtPTRate.Visible = False
			txtVacRateType.Visible = False
			txtVacRate.Visible = False
			txtVacPTRate.Visible = False

			Detail.Visible = False
			FixedFeeFooter.Visible = False
			TotalHoursFooter.Visible = False
		End If

	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		'if Regular weekday equals previous weekday, do not display else show it
		If Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
			txtRegularWeekDay.Visible = False
		Else
			txtRegularWeekDay.Visible = True
		End If

		' The value is saved after the comparison. For rows "Mon", "Mon", "Tue", the box shows,
		' hides, then shows.
		regularWeekdayValue = Utilities.DefaultIfEmpty(Fields("RegularWeekDay").Value, "")

		'if vacation weekday equals previous weekday, do not display else show it
		If Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
			txtVacationWeekDay.Visible = False
		Else
			txtVacationWeekDay.Visible = True
		End If

		' The vacation weekday is tracked separately, so each column hides its own repeats.
		vacationWeekdayValue = Utilities.DefaultIfEmpty(Fields("VacationWeekDay").Value, "")
	End Sub

	Private Sub NOAPageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles NOAPageHeader.Format

		' A label follows its rate type box otherwise, so one hidden in ReportStart stays hidden.
		If Utilities.DefaultIfEmpty(txtRegRateType.Value, "") = "" Then
			lblRegularRates.Visible = False
		Else
			lblRegularRates.Visible = txtRegRateType.Visible
		End If

		If Utilities.DefaultIfEmpty(txtVacRateType.Value, "") = "" Then
			lblVacationRates.Visible = False
		Else
			lblVacationRates.Visible = txtVacRateType.Visible
		End If

	End Sub

End Class
