' Builds display fields for each record of an ActiveReports report from provider and agency
' columns, and loads a logo picture from a binary image column.
Imports GrapeCity.ActiveReports

Public Class ProviderRequestForDocumentationReport

    ''' <summary>
    ''' The three calculated fields are registered here, before any rows are fetched, so that
    ''' FetchData can assign them for every record.
    ''' </summary>
    Private Sub ProviderRequestForDocumentationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("AgencyAddressPhone")
    End Sub

    Private Sub ProviderRequestForDocumentationReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The two address lines are joined with a single space, so an empty second line leaves a
        ' trailing space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        Fields("AgencyAddressPhone").Value = Fields("AgencyName").Value & ", " & Fields("AgencyStreetAddress").Value & ", " & Fields("AgencyCityState").Value & ", " & Fields("AgencyZipCode").Value & "   " & Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        ' Set image from binary image
        If (Fields("Image") IsNot Nothing) AndAlso ((Not Fields("Image").Value Is DBNull.Value) And (Fields("Image").Value IsNot Nothing)) Then
            Dim dbImage As Byte() = Fields("Image").Value
            ' Arrays of one byte or fewer are skipped, and LogoImage then keeps whatever image it
            ' already held.
            If dbImage.Length > 1 Then
                Dim imageFromDB As System.Drawing.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(dbImage))
                LogoImage.Image = imageFromDB
            End If
        End If

    End Sub
End Class
