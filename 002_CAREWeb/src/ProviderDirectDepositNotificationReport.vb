' Fills the report's logo from the current record: whenever a row is fetched, the bytes in its
' Image field are decoded into a picture and placed in LogoImage.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Windows
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports CAREWeb.General
Imports Newtonsoft.Json

Partial Public Class ProviderDirectDepositNotificationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProviderDirectDepositNotificationReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Rows without an Image field, or with a database null, are skipped before the byte-array
        ' cast.
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value Then
            Dim arImage As System.Drawing.Image
            Dim b() As Byte
            b = CType(Me.Fields("Image").Value, Byte())
            ' Arrays of one byte or fewer are ignored, so LogoImage keeps whatever image it
            ' already had.
            If b.Length > 1 Then
                arImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(b))
                LogoImage.Image = arImage
            End If
        End If

    End Sub

End Class
