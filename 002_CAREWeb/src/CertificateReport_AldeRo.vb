' Lays out an ActiveReports certificate report: it declares extra fields when data is initialized,
' fills them and the logo for each record in FetchData, and loads two subreports from stored
' procedures at report start. ReportStart queries the other-rates subreport by the report's
' certificate ID parameter, and the text subreport with a fixed False amendment flag. Detail
' formatting keeps the previous row's weekday text in a field so that repeated values are
' suppressed.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

Public Class CertificateReport_AldeRo
    ''' <summary>
    ''' Holds the weekday text of the previously formatted detail row; Detail_Format compares
    ''' against it and then overwrites it, so it relies on rows being formatted in order.
    ''' </summary>
    Private regularWeekdayValue As String

    Private Sub CertificateReport_AldeRo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Calculated fields have to be registered here before FetchData can assign them for each
        ' record.
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("FormatedAgencyPhone")
        Fields.Add("CurrDate")
    End Sub

    Private Sub CertificateReport_AldeRo_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins city/state and zip with one space, so "Springfield, IL" and "62701" become
        ' "Springfield, IL 62701".
        Fields("AgencyCityStateZip").Value = Fields("AgencyCityState").Value & " " & Fields("AgencyZipCode").Value
        Fields("FormatedAgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("CurrDate").Value = Date.Today.ToShortDateString()

        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim logo() As Byte = Fields("Image").Value
            Dim decodedImage As System.Drawing.Image

            ' An empty or one-byte array is treated as having no logo and is not decoded.
            If logo.Length > 1 Then
                decodedImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(logo))
                LogoImage.Image = decodedImage
            End If
        End If

        If Fields("Memo").Value Is DBNull.Value Then
            NotesFooter.Visible = False
        End If

    End Sub

    Private Sub CertificateReport_AldeRo_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Other Rates Subreports
        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))
        Dim dsOtherRates As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", parameters.ToArray)
        ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates
        ProviderNOAReport_OtherRates.Report.DataSource = dsOtherRates
        ' The subreport reads the table named "TableName" from the returned DataSet.
        ProviderNOAReport_OtherRates.Report.DataMember = "TableName"

        ' Text Subreport
        Dim parameters2 As New List(Of SqlParameter)
        parameters2.Add(New SqlParameter("@criAmendment", False))

        Dim dsText As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text", parameters2.ToArray)
        subText.Report = New CertificateReport_Text
        subText.Report.DataSource = dsText
        subText.Report.DataMember = "TableName"

        ' When the procedure returns no other-rate rows, their footer is hidden.
        If dsOtherRates.Tables(0).Rows.Count <= 0 Then
            OtherRateFooter.Visible = False
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A run of identical weekday values prints only on its first row, so Mon, Mon, Tue shows
        ' as Mon, blank, Tue.
        If txtRegularWeekDay.Text = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If

        regularWeekdayValue = txtRegularWeekDay.Text
    End Sub

    Private Sub NOAReportHeader_Format(sender As Object, e As EventArgs) Handles NOAReportHeader.Format

        ' All six fixed-fee labels and three lines share one flag and are shown only when the
        ' header value equals 0.
        Dim isVisible As Boolean = (txtNoFixedFees_Header.Value = 0)
        lblFixedFees.Visible = isVisible
        lblFixedFeeAmount.Visible = isVisible
        lblFixedFeeDate.Visible = isVisible
        lblFixedFeeDescription.Visible = isVisible
        lblFixedFeeTotal.Visible = isVisible
        lblFixedFeeType.Visible = isVisible
        lnFixedFee.Visible = isVisible
        lnFixedFee_2.Visible = isVisible
        lnFixedFee_3.Visible = isVisible
    End Sub
End Class
