' Builds a provider notice report that hides fixed-fee headings and fee totals unless a
' no-fixed-fees flag is zero, and fills three computed fields and a logo for each record.
' DataInitialize must register ProviderAddress, ProviderCityStateZip and PrintDate before
' FetchData writes them for each record. FetchData also decodes the record's Image bytes into
' LogoImage. The lastLogoBytes field persists across FetchData calls, so a logo is decoded again
' only when its bytes differ from the last one loaded.
Imports System.Drawing
Imports System.Linq

Partial Public Class ProviderNOAReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets the Format handlers below attach to these sections through Handles clauses.
    ''' </summary>
    Private WithEvents NotesHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NotesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents OtherRateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents OtherRateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TotalHoursHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TotalHoursFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lnFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line185 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Holds the flag read in TotalHoursFooter_Format; only a value equal to zero shows the fee
    ''' total controls.
    ''' </summary>
    Private WithEvents txtNoFixedFees_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderNOAReport_OtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Receives the decoded logo from FetchData and keeps its last picture when a record's bytes
    ''' match or are missing.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line240 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bytes of the most recently decoded logo, Nothing until the first image loads, compared
    ''' against each new record to skip repeat decoding.
    ''' </summary>
    Private lastLogoBytes() As Byte

    ''' <summary>
    ''' Runs every time the page header is laid out, so visibility follows the flag value for the
    ''' current page.
    ''' </summary>
    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' A flag of 0 gives showfix True and shows all seven fixed-fee header controls; a flag of
        ' 3 gives False and hides them all together.
        Dim showfix As Boolean = txtNoFixedFees_Header.Value = 0
        lblFixedFees.Visible = showfix
        lnFixedFees.Visible = showfix
        lblFixedFeeType.Visible = showfix
        lblFixedFeeDescription.Visible = showfix
        lblFixedFeeDate.Visible = showfix
        lblFixedFeeAmount.Visible = showfix
        lnFixedFeeLabels.Visible = showfix
    End Sub
    Private Sub TotalHoursFooter_Format(sender As Object, e As EventArgs) Handles TotalHoursFooter.Format
        ' Applies the same zero test to the footer flag, toggling the fee total line, label and
        ' textbox as one unit.
        Dim showfix As Boolean = txtNoFixedFees_Footer.Value = 0
        lnFeeTotal.Visible = showfix
        lblFeeTotal.Visible = showfix
        txtFeeTotal.Visible = showfix
    End Sub
    ''' <summary>
    ''' Fields added here exist before any FetchData call, which is required because FetchData
    ''' assigns to them by name.
    ''' </summary>
    Private Sub ProviderNOAReport_TALREVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("PrintDate")
    End Sub
    Private Sub ProviderNOAReport_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Always inserts one space, so an empty second address line leaves a trailing blank, e.g.
        ' "12 Main St" & " " & "" gives "12 Main St ".
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' Passes the city, state and zip fields plus False to the shared utility, whose return
        ' value becomes the combined line.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' Date.Today carries no time part and is reassigned on each record rather than once per
        ' report.
        Me.Fields("PrintDate").Value = Date.Today

        ' Logo Image
        If Not Fields("Image") Is Nothing Then
            ' A DBNull image skips all logo work, so the previously loaded logo stays on the
            ' report.
            If Not Me.Fields("Image").Value Is DBNull.Value Then
                Dim imageAsByte() As Byte = CType(Me.Fields("Image").Value, Byte())
                Dim iImage As Image
                ' Arrays of length 0 or 1 are never decoded; SequenceEqual compares byte by byte,
                ' so a record repeating the last logo skips decoding and keeps the existing
                ' picture.
                If imageAsByte.Length > 1 AndAlso (lastLogoBytes Is Nothing OrElse Not imageAsByte.SequenceEqual(lastLogoBytes)) Then
                    ' The MemoryStream is left open here, which matters because GDI+ images
                    ' decoded from a stream expect that stream to stay available while the image
                    ' is in use.
                    iImage = Image.FromStream(New System.IO.MemoryStream(imageAsByte))
                    LogoImage.Image = iImage
                    ' Storing the array makes it the reference for the next record's SequenceEqual
                    ' check.
                    lastLogoBytes = imageAsByte
                End If
            End If
        End If
    End Sub
End Class
