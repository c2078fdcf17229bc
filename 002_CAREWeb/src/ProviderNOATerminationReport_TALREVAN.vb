' Section report that adds computed fields at DataInitialize, then on each fetched record fills
' them from the raw provider, family and child columns and sets the logo from the Image column's
' bytes.
Imports GrapeCity.ActiveReports.Document

Public Class ProviderNOATerminationReport_TALREVAN

    Private Sub ProviderNOATerminationReport_TALREVAN_DataInitialize(sender As System.Object, e As System.EventArgs) Handles Me.DataInitialize


        ' Computed fields are registered here, before data is read, so that FetchData can assign
        ' their values for each record.
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("SecondaryFamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PrintDate")

    End Sub

    Private Sub ProviderNOATerminationReport_TALREVAN_FetchData(sender As System.Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = UCase(FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False))
        Fields("FamilyName").Value = FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value)
        Fields("SecondaryFamilyName").Value = FixName(Fields("SecondaryFamilyFirstName").Value, Fields("SecondaryFamilyLastName").Value)
        Fields("ChildName").Value = FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value)
        ' Set at each fetch, so records printed in the same run can carry slightly different
        ' times.
        Fields("PrintDate").Value = Date.Now


        ' Checks both a missing field and a DBNull value before the value is cast to a Byte array.
        If (Not (Fields("Image")) Is Nothing) AndAlso (Fields("Image").Value IsNot DBNull.Value) AndAlso Not (Fields("Image") Is DBNull.Value) Then
            Dim logoImg As System.Drawing.Image
            Dim logoBinary() As Byte = CType(Fields("Image").Value(), Byte())
            ' Arrays of zero or one byte are skipped, so LogoImage keeps whatever image it already
            ' had.
            If logoBinary.Length > 1 Then
                logoImg = System.Drawing.Image.FromStream(New System.IO.MemoryStream(logoBinary))
                Me.LogoImage.Image = logoImg
            End If
        End If

    End Sub

End Class
