''' <summary>
''' Reformats the provider phone, cell phone and ZIP code values in place as each record is fetched
''' for this ActiveReports section report.
''' </summary>
Public Class NineDataElementsReport_TALREVAN_Provider

	''' <summary>
	''' Runs once per fetched record, so each row's fields are overwritten with the formatted values
	''' before that row is printed.
	''' </summary>
	Private Sub NineDataElementsReport_TALREVAN_Provider_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
		Me.Fields("ProviderPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderPhone").Value)
		Me.Fields("ProviderCellPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderCellPhone").Value)
		Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
	End Sub
End Class
