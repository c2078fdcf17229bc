' A GrapeCity ActiveReports section report for a certificate that declares its layout controls and
' computes values for each record at run time. DataInitialize registers three calculated fields
' once, before any data is read. FetchData then fires for each record: it fills those fields from
' bound provider columns and the current date, and loads a logo picture from an optional
' byte-array column. Both handlers share the report's Fields collection, so the three names added
' in DataInitialize must exist before FetchData writes to them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports System.Drawing
Imports System.IO
Partial Public Class CertificateReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so handlers in the class can attach to them with Handles
    ''' clauses; of these fields, only LogoImage is written by the handlers in this file.
    ''' </summary>
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The fixed-fee heading, divider line and column captions (description, date, type, amount)
    ''' form one group, together with lnFixedFee_2 and txtNoFixedFees_Header declared further down.
    ''' </summary>
    Private WithEvents lblFixedFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnFixedFee As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFixedFeeDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFixedFeeAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNoFixedFees_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Its Image is replaced in FetchData whenever a record carries usable image bytes.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line240 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Footer contact boxes are grouped by agency number, each with location, telephone and
    ''' address; only agency 1 also declares a website box.
    ''' </summary>
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs once before records are fetched. Fields added here are not bound to data-source
    ''' columns, so FetchData must give them values. The names are matched as strings, so renaming
    ''' one here means changing the matching reads and writes below.
    ''' </summary>
    Private Sub CertificateReport_TALREVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("CurrDate")
    End Sub
    Private Sub CertificateReport_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins the two address lines with one space. An empty second line still leaves a trailing
        ' space: "12 Main St" and "" give "12 Main St ".
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' The city, state and ZIP columns are passed to Utilities.FixCityStateZip, and its result
        ' becomes one calculated field per record.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value,
                                                         Me.Fields("ProviderState").Value,
                                                         Me.Fields("ProviderZipCode").Value,
                                                         False)

        ' Date.Today has no time part, and ToShortDateString formats it with the current thread
        ' culture, so the text follows the server's culture; it is recomputed for each record.
        Me.Fields("CurrDate").Value = Date.Today.ToShortDateString()

        ' Checks that an Image field exists before reading its Value, so a data source without
        ' that column skips the logo instead of dereferencing Nothing.
        If Me.Fields("Image") IsNot Nothing Then
            ' A database NULL means no logo for this record, and the picture keeps whatever image
            ' it already had.
            If Me.Fields("Image").Value IsNot System.DBNull.Value Then
                Dim newImage As System.Drawing.Image
                ' The cast expects the column to hold a byte array; any other non-null type raises
                ' InvalidCastException.
                Dim dbImage() As Byte = CType(Me.Fields("Image").Value, Byte())
                ' Arrays of length 0 or 1 are ignored and leave LogoImage unchanged, so a later
                ' record replaces the logo only when it has at least two bytes.
                If dbImage.Length > 1 Then
                    ' Image.FromStream needs its stream to stay open for the image's lifetime, and
                    ' the MemoryStream is left undisposed, which fits that rule. Bytes that are
                    ' not a valid image raise ArgumentException.
                    newImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(dbImage))
                    LogoImage.Image = newImage
                End If
            End If
        End If
    End Sub
End Class
