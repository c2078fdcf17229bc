' Handles ActiveReports section events for a Spanish provider notice report. DataInitialize adds
' three calculated fields, and FetchData fills them for each record from the provider address
' columns and today's date. FetchData also loads a logo from the record's image bytes. The page
' header and the total-hours footer each hide their fixed-fee elements when their own
' no-fixed-fees text box holds a nonzero value.
Imports GrapeCity.ActiveReports
Imports System.Drawing

Partial Public Class ProviderNOAReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '## initialize fixed fee leader elements
        Dim blnShowFixedFees As Boolean = txtNoFixedFees_Header.Value = 0

        lblFixedFees.Visible = blnShowFixedFees
        lnFixedFees.Visible = blnShowFixedFees
        lblFixedFeeType.Visible = blnShowFixedFees
        lblFixedFeeDescription.Visible = blnShowFixedFees
        lblFixedFeeDate.Visible = blnShowFixedFees
        lblFixedFeeAmount.Visible = blnShowFixedFees
        lnFixedFeeLabels.Visible = blnShowFixedFees

    End Sub

    Private Sub TotalHoursFooter_Format(sender As Object, e As EventArgs) Handles TotalHoursFooter.Format

        ' The fee total line, label and amount follow the same zero-means-show rule as the header,
        ' but they read the footer's own text box.
        Dim blnShowLine As Boolean = (txtNoFixedFees_Footer.Value = 0)

        lnFeeTotal.Visible = blnShowLine
        lblFeeTotal.Visible = blnShowLine
        txtFeeTotal.Visible = blnShowLine

    End Sub

    Private Sub ProviderNOAReport_TALREVAN_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' These calculated fields must exist before FetchData assigns values to them for each
        ' record.
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("PrintDate")

    End Sub

    Private Sub ProviderNOAReport_TALREVAN_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        Me.Fields("PrintDate").Value = DateTime.Today

        If (Me.Fields("Image") IsNot Nothing) AndAlso Me.Fields("Image").Value IsNot System.DBNull.Value Then

            Dim ImageData As Byte() = DirectCast(Me.Fields("Image").Value, Byte()), thisImage As Image

            ' An array with zero or one byte is skipped, so LogoImage keeps whatever image it
            ' already had.
            If ImageData.Length > 1 Then

                thisImage = Image.FromStream(New IO.MemoryStream(ImageData))
                LogoImage.Image = thisImage

            End If

        End If


    End Sub

End Class
