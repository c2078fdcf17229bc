' Fills the computed fields of a section report from each data record: DataInitialize registers
' five unbound fields, then FetchData derives them from bound fields such as AgencyName and
' PrimarySSN and loads a logo picture from the Image field's bytes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Public Class FamilyFeeTaxCertificateReport

    ''' <summary>
    ''' Unbound fields must be registered here so FetchData can assign them for each record.
    ''' </summary>
    Private Sub FamilyFeeTaxCertificateReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("CurrDate")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("lblAgencyName")
        Me.Fields.Add("FormattedPrimarySSN")
        Me.Fields.Add("FormattedSecondarySSN")
    End Sub

    Private Sub FamilyFeeTaxCertificateReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Me.Fields("CurrDate").Value = Date.Today.ToShortDateString
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, False)
        ' Appends a separator, so an AgencyName of "Main" becomes "Main : ".
        Me.Fields("lblAgencyName").Value = Me.Fields("AgencyName").Value & " : "
        Me.Fields("FormattedPrimarySSN").Value = Utilities.FormatField(Me.Fields("PrimarySSN").Value, "SSN")
        Me.Fields("FormattedSecondarySSN").Value = Utilities.FormatField(Me.Fields("SecondarySSN").Value, "SSN")

        Dim logoImg As System.Drawing.Image
        ' A missing or DB null Image field skips the logo.
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value Then
            Dim bytes As Byte()
            bytes = Me.Fields("Image").Value
            ' A byte array of length zero or one is skipped, leaving LogoImage unchanged.
            If bytes.Length > 1 Then
                logoImg = System.Drawing.Image.FromStream(New IO.MemoryStream(bytes))
                LogoImage.Image = logoImg
            End If
        End If
    End Sub

    Private Sub FamilyFeeTaxCertificateReport_PageStart(sender As Object, e As EventArgs) Handles MyBase.PageStart

    End Sub

End Class
