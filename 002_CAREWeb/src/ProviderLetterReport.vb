' Fills a provider letter report: unbound fields are registered before data is read, then filled
' from each fetched record's source fields, along with an optional logo image.
Imports System.Drawing
Imports System.IO
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProviderLetterReport

  ''' <summary>
  ''' Fields must be registered before the first fetch so FetchData can assign their values by name.
  ''' </summary>
  Private Sub ProviderLetterReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    Me.Fields.Add("ProviderAddress")
    Me.Fields.Add("ProviderCityStateZip")
    Me.Fields.Add("AgencyAddressPhone")
    Me.Fields.Add("CurrentDate")
  End Sub


  Private Sub ProviderLetterReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
    ' The two address lines are joined with one space, so an empty second line leaves a trailing
    ' space.
    Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
    Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
    ' Overwrites the agency city and state value with the zip code appended after a comma.
    Me.Fields("AgencyCityState").Value = Me.Fields("AgencyCityState").Value & ", " & Me.Fields("AgencyZipCode").Value
    ' Prints the month name, the day, a comma, then the year.
    Me.Fields("CurrentDate").Value = DateTime.Now.ToString("MMMM") & " " & DateTime.Now.Day & ", " & DateTime.Now.Year
    If Me.Fields("Image") IsNot Nothing Then
      If Me.Fields("Image").Value IsNot DBNull.Value And Me.Fields("Image").Value IsNot Nothing Then
        Dim bytesImage As Byte() = DirectCast(Me.Fields("Image").Value, Byte())
        ' Arrays of zero or one byte are skipped, so LogoImage keeps any image it already had.
        If (bytesImage.Length > 1) Then
          Dim curImage As Image = Image.FromStream(New MemoryStream(bytesImage))
          LogoImage.Image = curImage
        End If
      End If
    End If


  End Sub

End Class
