' Defines the data-driven behaviour of an attendance-sheet section report whose layout controls
' are declared as fields here. DataInitialize registers three calculated fields, and FetchData
' fills them for each record from raw columns and the "@criStartDate" parameter. FetchData also
' loads a logo from image bytes. When the Spanish page footer is formatted, the txtSpanish value
' decides which of two footers is shown.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_GARBEMEX
	Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary>
	''' Layout controls, declared WithEvents so event handlers can be attached to them; only
	''' txtSpanish is read by the code below.
	''' </summary>
	Private WithEvents Shape25 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape26 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape27 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape28 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line54 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Shape29 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape30 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape31 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape32 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape33 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape34 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Shape35 As GrapeCity.ActiveReports.SectionReportModel.Shape
	''' <summary>
	''' Its value at footer-format time picks the footer: a value of 1 selects the Spanish footer.
	''' </summary>
	Private WithEvents txtSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label

	''' <summary>
	''' DataInitialize runs before any FetchData, so adding these names here lets FetchData assign
	''' them per row as calculated fields alongside the data-source columns.
	''' </summary>
	Private Sub AttendanceSheetReport_GARBEMEX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
		Fields.Add("ChildAge")
		Fields.Add("ReportMonthYear")
		Fields.Add("CityStateZipFormatted")
	End Sub

	Private Sub AttendanceSheetReport_GARBEMEX_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
		' Phone is overwritten in place with its formatted value, so anything bound to Phone shows
		' the formatted text rather than the raw column.
		Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
		' ChildAge is derived from BirthDate, which must therefore be a data-source column.
		Me.Fields("ChildAge").Value = Utilities.CalculateAge(Me.Fields("BirthDate").Value)
		Me.Fields("CityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
		' If the parameter is absent, ReportMonthYear stays unset and anything bound to it prints
		' empty.
		If Me.Parameters.Item("@criStartDate").Value IsNot Nothing Then
			' The parameter is converted to a string and parsed back with the current culture;
			' text that cannot be parsed as a date raises a FormatException here.
			Dim SelectedStart As Date = Convert.ToDateTime(Me.Parameters.Item("@criStartDate").Value.ToString)
			' The result is the upper-cased month name plus the last two digits of the year. For
			' example, month 3 of year 2024 gives "MARCH 24" under an English culture, because
			' MonthName follows the current culture.
			Me.Fields("ReportMonthYear").Value = DateAndTime.MonthName(DateAndTime.DatePart(DateInterval.Month, SelectedStart)).ToUpper() & " " & Strings.Right(DateAndTime.DatePart(DateInterval.Year, SelectedStart).ToString(), 2)
		End If

		' Both the field and a DBNull value are checked first, so rows without a logo leave
		' LogoImage as it was.
		If Me.Fields("Image") IsNot Nothing AndAlso Not IsDBNull(Me.Fields("Image").Value) Then
			Dim ImageFile As System.Drawing.Image
			' This cast throws InvalidCastException if the column holds anything other than a byte
			' array.
			Dim byteImage As Byte() = CType(Me.Fields("Image").Value, Byte())
			' Only arrays of two or more bytes are decoded; an empty or one-byte array skips the
			' image load.
			If byteImage.Length > 1 Then
				' The MemoryStream is left open because System.Drawing.Image needs its source
				' stream for as long as the image is used.
				ImageFile = System.Drawing.Image.FromStream(New System.IO.MemoryStream(byteImage))
				Me.LogoImage.Image = ImageFile
			End If
		End If
	End Sub

	Private Sub SpanishPageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpanishPageFooter.Format
		' The IsNullOrEmpty test short-circuits before the late-bound comparison with 1, so a
		' Nothing or empty value falls to the Else branch rather than being compared.
		If Not String.IsNullOrEmpty(Convert.ToString(txtSpanish.Value)) AndAlso txtSpanish.Value = 1 Then
			' Exactly one of the two footers is visible after this handler runs; the Spanish
			' footer hides itself from inside its own Format event when the value is not 1.
			Me.TImeSheetIDFooter.Visible = False
			Me.SpanishPageFooter.Visible = True
		Else
			Me.TImeSheetIDFooter.Visible = True
			Me.SpanishPageFooter.Visible = False
		End If
	End Sub

End Class
