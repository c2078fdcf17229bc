' Builds a Spanish notice report on the ActiveReports section engine, declaring its label,
' checkbox, shape and textbox controls. DataInitialize registers four combined address fields, and
' FetchData fills them for each record from separate city, state and zip columns and also
' reformats the agency phone. ReportStart resets a page counter that the page footer's Format
' handler increments and prints. The footer's BeforePrint then switches between front and back
' labels for the final pages.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
	Inherits SectionReport

	''' <summary>
	''' WithEvents is what lets controls declared here be wired to event handlers through Handles
	''' clauses.
	''' </summary>
	Private WithEvents Label19 As SectionReportModel.Label
	Private WithEvents Label20 As SectionReportModel.Label
	Private WithEvents Label308 As SectionReportModel.Label
	Private WithEvents Label309 As SectionReportModel.Label
	Private WithEvents Label23 As SectionReportModel.Label
	Private WithEvents Label310 As SectionReportModel.Label
	Private WithEvents Label27 As SectionReportModel.Label
	Private WithEvents Label29 As SectionReportModel.Label
	Private WithEvents Label30 As SectionReportModel.Label
	Private WithEvents Label32 As SectionReportModel.Label
	Private WithEvents Label33 As SectionReportModel.Label
	Private WithEvents Label311 As SectionReportModel.Label
	Private WithEvents Label38 As SectionReportModel.Label
	Private WithEvents Label41 As SectionReportModel.Label
	Private WithEvents Label49 As SectionReportModel.Label
	Private WithEvents Label52 As SectionReportModel.Label
	Private WithEvents Label58 As SectionReportModel.Label
	Private WithEvents Label59 As SectionReportModel.Label
	Private WithEvents Label60 As SectionReportModel.Label
	Private WithEvents Label61 As SectionReportModel.Label
	Private WithEvents Label312 As SectionReportModel.Label
	Private WithEvents Label313 As SectionReportModel.Label
	Private WithEvents Label71 As SectionReportModel.Label
	Private WithEvents Label77 As SectionReportModel.Label
	Private WithEvents Label80 As SectionReportModel.Label
	Private WithEvents Label81 As SectionReportModel.Label
	Private WithEvents Label83 As SectionReportModel.Label
	Private WithEvents Label95 As SectionReportModel.Label
	Private WithEvents CheckBox1 As SectionReportModel.CheckBox
	Private WithEvents CheckBox9 As SectionReportModel.CheckBox
	Private WithEvents CheckBox10 As SectionReportModel.CheckBox
	Private WithEvents Label96 As SectionReportModel.Label
	Private WithEvents Label97 As SectionReportModel.Label
	Private WithEvents Box11 As SectionReportModel.Shape
	Private WithEvents TextBox1 As SectionReportModel.TextBox

	Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		' These names are not source columns, so they are added as calculated fields; FetchData
		' can only assign them because DataInitialize runs first.
		Fields.Add("AgencyCityStateZip")
		Fields.Add("CityStateZip")
		Fields.Add("LocalAgencyCityStateZip")
		Fields.Add("HearingAgencyCityStateZip")
	End Sub

	Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
		' Each combined field is rebuilt on every record fetch, so it always matches the current
		' row's separate city, state and zip values.
		Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("FamCity").Value, Fields("FamState").Value, Fields("ZipCode").Value, False)
		Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
		Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
		Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

		' The extension is appended only when it holds a real value, which excludes both Nothing
		' and a database null.
		If Fields("AgencyExtension").Value IsNot Nothing And Fields("AgencyExtension").Value IsNot DBNull.Value Then
			' AgencyPhone is overwritten in place, so its formatted form is what the report binds
			' to for this record.
			Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber") + " " + Fields("AgencyExtension").Value
		Else
			Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
		End If
	End Sub

	Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

		' A true _FirstPageOnly parameter hides Footer1 for the whole run.
		If Parameters("_FirstPageOnly").Value Then Footer1.Visible = False

		' Format increments the counter before showing it, so starting at zero makes the first
		' footer read 1.
		PageNumber = 0

	End Sub
	Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
		PageNumber += 1
		lblPageNum.Value = PageNumber
	End Sub
	Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
		' The back labels show on the last two pages. With a count of 4, pages 3 and 4 meet 3 >= 4
		' - 1, while pages 1 and 2 show the front label. Both texts must parse as integers.
		If (Convert.ToInt32(ReportInfoPageNum.Text) >= Convert.ToInt32(ReportInfoPageCnt.Text) - 1) Then
			lblback_1.Visible = True
			lblBack_2.Visible = True
			lblFront.Visible = False
		Else
			lblback_1.Visible = False
			lblBack_2.Visible = False
			lblFront.Visible = True
		End If
	End Sub

End Class
