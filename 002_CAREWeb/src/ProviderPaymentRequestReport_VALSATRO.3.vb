' Rewrites each fetched record's field values in place before it prints. Phone values are split on
' "ex." to rebuild extensions, the case number and city/state/zip fields go through Utilities
' helpers, and the logo is loaded from raw image bytes. At report start a parameter decides
' whether the timesheet ID and barcode show. In each group footer, the running count in
' txtPPRCount is read in blocks of eight to choose whether the beginning-of-collation or
' end-of-collation marker appears, and txtLastPage can also force the end marker.
Partial Public Class ProviderPaymentRequestReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtBeginningOfCollation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEndOfCollation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its value is read as a running number by IsFirstPage and IsLastPage, so it must hold a
    ''' numeric count when the footer formats.
    ''' </summary>
    Private WithEvents txtPPRCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Read as a Boolean by IsLastPage; when true it forces the end-of-collation marker whatever
    ''' the count is.
    ''' </summary>
    Private WithEvents txtLastPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtProgramDisplayCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Runs once per record and overwrites the Fields values themselves, so the controls bound to
    ''' these fields print the formatted text.
    ''' </summary>
    Private Sub ProviderPaymentRequestReport_VALSATRO_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'format phone numbers and address fields
        Dim s As String() = {"ex."}
        ' Splitting on "ex." separates the number from any extension, for example "5551234ex.12"
        ' gives {"5551234", "12"}; a value without "ex." gives a single element.
        Dim providerPhone As String() = Fields("ProviderPhone").Value.ToString.Trim.Split(s, StringSplitOptions.None)
        Dim agencyPhone As String() = Fields("AgencyPhone").Value.ToString.Trim.Split(s, StringSplitOptions.None)

        Dim pp_phone As String = providerPhone(0)
        ' Only the second split part is kept as the extension, so any text after a second "ex." is
        ' dropped; with no extension the Nothing value adds nothing when concatenated.
        Dim pp_phoneExt As String = If(providerPhone.Length > 1, " Ext." + providerPhone(1), Nothing)

        Dim ap_phone As String = agencyPhone(0)
        Dim ap_phoneExt As String = If(agencyPhone.Length > 1, " Ext." + agencyPhone(1), Nothing)

        Fields("ProviderPhone").Value = Utilities.FormatField(pp_phone, "PhoneNumber") + pp_phoneExt

        ' The department phone and extension are used here, not the split agency phone above; ",
        ' ext." is appended only when the extension converts to a non-empty string, and
        ' Convert.ToString turns DBNull into an empty string.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyDepartmentPhone").Value, "PhoneNumber") & If(String.IsNullOrEmpty(Convert.ToString(Fields("AgencyDepartmentExtension").Value)), Nothing, ", ext." & Fields("AgencyDepartmentExtension").Value)

        Fields("CaseNumber").Value = Utilities.FormatField(Fields("CaseNumber").Value, "FamilyCaseNumber")

        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, True)
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, True)

        ' Both checks are needed before the cast to Byte(): the field must exist, and a database
        ' null cannot be converted to an array.
        If Not Fields("Image") Is Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim imagedata As Byte()
            Dim img As System.Drawing.Image

            imagedata = Fields("Image").Value
            ' Empty and one-byte buffers are skipped; any other bytes that are not a valid image
            ' make Image.FromStream throw out of FetchData.
            If imagedata.Length > 1 Then
                img = System.Drawing.Image.FromStream(New System.IO.MemoryStream(imagedata))
                LogoImage.Image = img
            End If

        End If
    End Sub
    Private Sub ProviderPaymentRequestReport_VALSATRO_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The parameter value is converted implicitly to Boolean, so it must hold something
        ' convertible or ReportStart fails.
        Dim RegenerateHistory As Boolean = Me.Parameters("@criGenerateHistory").Value

        Me.txtTimeSheetID.Visible = RegenerateHistory
        Me.txtBarcode.Visible = RegenerateHistory

        Document.Printer.PrinterName = ""
    End Sub

    ''' <summary>
    ''' True for counts 1, 9, 17 and so on, the first of each block of eight; for example 9 gives (9
    ''' - 1) Mod 8 = 0.
    ''' </summary>
    Private Function IsFirstPage() As Boolean
        Dim firstPageThisPage As Boolean = False

        If Me.txtPPRCount.Value = 1 Then
            firstPageThisPage = True
        End If

        If Me.txtPPRCount.Value > 1 AndAlso (Me.txtPPRCount.Value - 1) Mod 8 = 0 Then
            firstPageThisPage = True
        End If

        Return firstPageThisPage

    End Function

    Private Function IsLastPage() As Boolean
        Dim lastPageThisPage As Boolean = False

        ' True for counts 8, 16 and so on, or whenever txtLastPage is true; for example a count of
        ' 5 with txtLastPage false gives 5 Mod 8 = 5 and returns False. Or evaluates both sides
        ' without short-circuiting.
        If Me.txtLastPage.Value = True Or Me.txtPPRCount.Value Mod 8 = 0 Then
            lastPageThisPage = True
        End If

        Return lastPageThisPage
    End Function

    ''' <summary>
    ''' Both markers can show in one footer: a count of 1 with txtLastPage true makes IsFirstPage
    ''' and IsLastPage both return True.
    ''' </summary>
    Private Sub AttendanceSheetIDFooter_Format(sender As Object, e As EventArgs) Handles AttendanceSheetIDFooter.Format
        ' Hide for all but the last page
        Me.txtEndOfCollation.Visible = IsLastPage()

        ' Hide for all but the first page
        Me.txtBeginningOfCollation.Visible = IsFirstPage()
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' Hidden on every page header; the logo that prints is the LogoImage picture filled in
        ' FetchData.
        Me.txtLogoFile.Visible = False
    End Sub

End Class
