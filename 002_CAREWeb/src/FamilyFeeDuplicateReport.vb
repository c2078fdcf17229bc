' Adds two computed name fields to the report and fills each one, per record, from first and last
' name columns passed to Utilities.FixName with 0.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Partial Public Class FamilyFeeDuplicateReport

    Private Sub FamilyFeeDuplicateReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

		' Added in DataInitialize, before any FetchData, so they exist when values are assigned.
		Fields.Add("FamilyName")
		Fields.Add("ChildName")
	End Sub

    Private Sub FamilyFeeDuplicateReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData


		' Uses the primary first and last names, while ChildName uses the record's own FirstName
		' and LastName.
		Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)
		Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 0)


	End Sub


End Class
