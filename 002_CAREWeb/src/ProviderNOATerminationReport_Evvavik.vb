' Fills a section report's printed values: calculated fields are registered once at data
' initialization, then each fetched record derives them from its bound agency, provider, family
' and child columns.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProviderNOATerminationReport_Evvavik

    ''' <summary>
    ''' These names must be added here, before any FetchData call writes to them.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_Evvavik_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("PrintDate")
    End Sub
    ''' <summary>
    ''' Runs once per record; AgencyPhone is overwritten in place, and only the agency city line is
    ''' uppercased.
    ''' </summary>
    Private Sub ProviderNOATerminationReport_Evvavik_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Fix Agency Phone
        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        'Fix Agency City State Zip
        Fields("AgencyCityStateZip").Value = UCase(Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False))

        'Fix Provider Address
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value

        'Fix Provider City State Zip
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        'Fix Family Name
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 0)

        'Fix Child's Name
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 0)

        'PrintDate
        Fields("PrintDate").Value = Date.Now

    End Sub


End Class
