' Fills a letter report's display fields. DataInitialize registers calculated fields, which must
' exist before FetchData writes to them. FetchData then runs for each record, joining and
' formatting bound columns into those fields and loading a logo from stored image bytes.
Imports System.Drawing

Public Class FamilyLetterReport

   Private Sub FamilyLetterReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
      With Me.Fields
         .Add("CityStateZip")
         .Add("FamilyName")
         .Add("SpecialistName")
         .Add("Phone")
         .Add("AgencyAdress")
         .Add("AgencyCityState")
         .Add("AgencyPhone")
         .Add("FamilyPhoneNumber")
         .Add("CurrentDate")
      End With
   End Sub

   Private Sub FamilyLetterReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData

      Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
      Me.Fields("FamilyName").Value = Me.Fields("PrimaryFirstName").Value & " " & Me.Fields("PrimaryLastName").Value
      Me.Fields("SpecialistName").Value = Me.Fields("FirstName").Value & " " & Me.Fields("LastName").Value
      ' Reformats the Phone value in place, so its raw value is replaced.
      Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
      ' The month name comes from the current culture, followed by the day with no leading zero,
      ' giving a form like "Month D, YYYY".
      Me.Fields("CurrentDate").Value = Date.Now.ToString("MMMM") & " " & Date.Now.Day & ", " & Date.Now.Year
      ' The separator is added only when the second line is non-empty: "A" and "B" give "A, B",
      ' while "A" and an empty value give "A".
      Me.Fields("AgencyAdress").Value = Me.Fields("AgencyAddress1").Value & If(String.IsNullOrEmpty(Convert.ToString(Me.Fields("AgencyAddress2").Value)), "", ", ") & Me.Fields("AgencyAddress2").Value
      Me.Fields("AgencyCityState").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode"), False)
      Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhoneNumber").Value, "PhoneNumber")
      Me.Fields("FamilyPhoneNumber").Value = Utilities.FormatField(Me.Fields("FamilyPhoneNumber").Value, "PhoneNumber")

      'Logo image
      If Not Me.Fields("Image") Is Nothing Then
         ' DBNull and Nothing are both rejected before the byte-array cast.
         If Me.Fields("Image").Value IsNot DBNull.Value And Me.Fields("Image").Value IsNot Nothing Then
            Dim byteArrayIn() As Byte = CType(Me.Fields("Image").Value, Byte())
            Dim LogoImage As Image
            ' Arrays of length 0 or 1 are skipped, leaving the logo control's existing image.
            If byteArrayIn.Length > 1 Then
               LogoImage = Image.FromStream(New IO.MemoryStream(byteArrayIn))
               Me.LogoImage.Image = LogoImage
            End If
         End If
      End If

   End Sub

End Class
