' Defines per-record data handling for a Spanish-language certificate report built on an
' ActiveReports section report. DataInitialize registers six calculated fields before any data is
' read. FetchData then runs for each record, filling those fields from bound source fields
' (provider address, city/state/zip, today's date and three footer phone numbers) and loading a
' logo picture from raw image bytes. The picture control is reset on every record before it is
' loaded again.
Imports System.IO
Imports System.Drawing

Partial Public Class CertificateReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these controls through Handles clauses.
    ''' </summary>
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFixedFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnFixedFee As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNoFixedFees_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnFixedFee_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFooterAgency1_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency1_Website As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_TelephoneFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency2_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency5_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Location As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Telephone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooterAgency6_Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Filled in FetchData only when the Image field holds usable bytes. Otherwise FetchData
    ''' clears it.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Runs once before records are read. It registers exactly the six calculated field names that
    ''' FetchData writes. The source fields FetchData reads, such as ProviderAddress1 or Image, come
    ''' from the bound data rather than from here.
    ''' </summary>
    Private Sub CertificateReport_TALREVAN_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("CurrDate")
        Fields.Add("FooterAgency2_TelephoneFormatted")
        Fields.Add("FooterAgency5_TelephoneFormatted")
        Fields.Add("FooterAgency6_TelephoneFormatted")

    End Sub

    ''' <summary>
    ''' Runs once per record, so every calculated field and the logo are rebuilt from that record's
    ''' values each time.
    ''' </summary>
    Private Sub CertificateReport_TALREVAN_Spanish_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Joins the two address lines with one space between them. For example, "12 Main" and
        ' "Suite 4" give "12 Main Suite 4". An empty second line still leaves a trailing space, as
        ' in "12 Main ".
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' The combined city/state/zip text comes from the Utilities helper, called with the
        ' record's three values and False as its fourth argument.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' Today's date without time, formatted with the current culture's short date pattern. It
        ' holds the same value for every record unless the run crosses midnight.
        Me.Fields("CurrDate").Value = System.DateTime.Today.ToShortDateString
        ' Each of the three footer phones (agencies 2, 5 and 6) follows the same path. The raw
        ' value goes through DefaultIfEmpty with an empty-string fallback, then FixPhoneFormat,
        ' and the result goes into the matching Formatted field.
        Me.Fields("FooterAgency2_TelephoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("FooterAgency2_Telephone").Value, ""))
        Me.Fields("FooterAgency5_TelephoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("FooterAgency5_Telephone").Value, ""))
        Me.Fields("FooterAgency6_TelephoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("FooterAgency6_Telephone").Value, ""))

        ' Cleared before the checks below so that a logo loaded for an earlier record does not
        ' remain on a record with no usable image.
        Me.LogoImage.Image = Nothing
        ' AndAlso short-circuits, so Value is never read when the field itself is Nothing. A
        ' database null arrives as DBNull.Value and skips the load.
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot System.DBNull.Value Then
            Dim ImageByte() As Byte
            ' The field's Object value is converted implicitly to a Byte array. A value of any
            ' other type throws an InvalidCastException here.
            ImageByte = Me.Fields("Image").Value

            ' An empty or single-byte array is skipped. The logo then stays cleared, and
            ' Image.FromStream is not tried on data too short to decode.
            If ImageByte.Length > 1 Then
                ' The stream wraps the byte array and is not disposed. GDI+ needs a stream passed
                ' to Image.FromStream to stay open while the Image is in use.
                Dim ImageStream As MemoryStream = New MemoryStream(ImageByte)
                Dim Logo As Image
                ' Image.FromStream throws an ArgumentException when the bytes are not a recognized
                ' image format. Nothing here catches that, so the exception leaves FetchData.
                Logo = Image.FromStream(ImageStream)
                ' The decoded image becomes this record's logo in the picture control.
                Me.LogoImage.Image = Logo
            End If
        End If

    End Sub

End Class
