' Fills three computed fields of a section report: DataInitialize registers them before any data
' is read, then FetchData builds them for each record from the provider and agency fields and
' loads a logo from the image bytes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System

Public Class ProviderRequestForDocumentationReport_Provider 
    ''' <summary>
    ''' These names have no data column, so they stay empty unless FetchData sets them.
    ''' </summary>
    Private Sub ProviderRequestForDocumentationReport_Provider_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("AgencyAddressPhone")
    End Sub
    Private Sub ProviderRequestForDocumentationReport_Provider_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The address lines are joined by one space, so "12 Main St" and "" give "12 Main St ".
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value

        'created "FixCityStateZip" function to add space between foreign state and zip, if zip code exists
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        'concatenate address information
        Fields("AgencyAddressPhone").Value = Fields("AgencyName").Value & ", " & Fields("AgencyStreetAddress").Value & ", " & Fields("AgencyCityState").Value & ", " & Fields("AgencyZipCode").Value & "   " & Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)

        'Logo
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value And Fields("Image").Value IsNot Nothing Then
            Dim logo As System.Drawing.Image
            Dim blob() As Byte = CType(Fields("Image").Value, Byte())
            ' Blobs of zero or one byte are skipped, so only longer data reaches Image.FromStream.
            If blob.Length > 1 Then
                logo = System.Drawing.Image.FromStream(New System.IO.MemoryStream(blob))
                LogoImage.Image = logo
            End If
        End If
    End Sub
End Class
