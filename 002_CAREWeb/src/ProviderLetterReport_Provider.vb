' Builds a provider letter section report: DataInitialize registers three calculated fields, then
' FetchData fills them from each record's bound columns and loads an optional logo from stored
' bytes.
Imports System.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class ProviderLetterReport_Provider

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ProviderLetterReport_Provider_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("AgencyAddressPhone")
    End Sub

    Private Sub ProviderLetterReport_Provider_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        Me.Fields("AgencyAddressPhone").Value = Me.Fields("AgencyName").Value & ", " & Me.Fields("AgencyStreetAddress").Value & ", " & Me.Fields("AgencyCityState").Value & ", " & Me.Fields("AgencyZipCode").Value & "   " & Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)
        ' Cleared on every record so a logo from an earlier record is not shown when this record
        ' has none.
        LogoImage.Image = Nothing
        ' The image field may be absent, DBNull or Nothing, and any of these leaves the logo
        ' empty.
        If Not Me.Fields("Image") Is Nothing AndAlso (Not Me.Fields("Image").Value Is DBNull.Value And Not Me.Fields("Image").Value Is Nothing) Then
            Dim imageData As Byte() = Me.Fields("Image").Value
            ' An array of zero or one byte is skipped rather than decoded, so the logo stays
            ' empty.
            If imageData.Length > 1 Then
                Dim ImageStream As New IO.MemoryStream(imageData)
                Dim Image As Image = Bitmap.FromStream(ImageStream)
                LogoImage.Image = Image
            End If
        End If
    End Sub

End Class
