' Builds the display fields for a provider termination notice: DataInitialize registers five
' calculated fields, then FetchData fills them for each record from the provider, family and child
' source fields. The fields must be added before FetchData writes to them by name.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProviderNOATerminationReport_Windows

    Private Sub ProviderNOATerminationReport_Windows_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PrintDate")

    End Sub

    Private Sub ProviderNOATerminationReport_Windows_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The two address lines are joined with a single space.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' The city, state and zip line is upper-cased.
        Me.Fields("ProviderCityStateZip").Value = UCase(Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False))
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 0)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0)
        ' PrintDate is set again for each fetched record, so it holds that record's fetch time.
        Me.Fields("PrintDate").Value = Date.Now

    End Sub

End Class
