' Lays out a Spanish-language provider notice as an ActiveReports section report, with schedule
' rows, rate columns, fees and an other-rates subreport. ReportStart runs first: it reads a format
' parameter to hide whole groups of controls, and it loads the subreport from a stored procedure
' keyed by the certificate ID. DataInitialize adds two calculated fields, and FetchData fills them
' for each row along with the logo picture. Format handlers then run per section: they hide
' repeated weekday values in detail rows and show the rate labels only when their rate type box is
' visible and non-empty.
Imports System.Data.SqlClient
Imports System.Drawing

Partial Public Class ProviderNOAReport_MIVORIA_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtRegularWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFixedFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNoFixedFees_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVacWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFeeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its Report is assigned in ReportStart from the result of a stored procedure.
    ''' </summary>
    Private WithEvents rptProviderNOA_subOtherRates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line230 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This box's visibility, set in ReportStart, decides whether lblRegularRates shows in
    ''' GroupHeader4_Format; txtVacRateType plays the same role for lblVacationRates.
    ''' </summary>
    Private WithEvents txtRegRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblRegularSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRegularRates As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVacationRates As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Filled in FetchData from the bytes of the Image field.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Runs once per detail row. Each weekday box is hidden when the row's weekday equals the
    ''' previous row's, so a day prints only on its first line. For example, rows Lunes, Lunes,
    ''' Martes print shown, hidden, shown. Null or empty values are compared as "", so two empty
    ''' weekdays in a row also hide the second one.
    ''' </summary>
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        'WHEN REGULAR WEEK DAY GROUP CHANGES, BLANK OUT UNWANTED LINES
        'WHEN VACATION WEEK DAY GROUP CHANGES, BLANK OUT UNWANTED LINES
        If DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If
        ' The value is saved after the comparison, not before. Saving it first would compare each
        ' row with itself and hide every box.
        regularWeekdayValue = DefaultIfEmpty(Fields("RegularWeekDay").Value, "")

        ' The vacation column keeps its own stored value, so regular and vacation days can change
        ' on different rows.
        If DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            txtVacationWeekDay.Visible = False
        Else
            txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = DefaultIfEmpty(Fields("VacationWeekDay").Value, "")
    End Sub

    ''' <summary>
    ''' Runs before any row is fetched. The two fields must be added here so that FetchData can
    ''' assign them and bound controls can find them.
    ''' </summary>
    Private Sub ProviderNOAReport_MIVORIA_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub ProviderNOAReport_MIVORIA_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Set the ProviderAddress field equal to Address1 + " " + Address2
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value

        Fields("ProviderCityStateZip").Value = FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' The logo is read on every fetched row, so a later row's image replaces an earlier one. A
        ' row with no image leaves the previous picture in place.
        If (Not Me.Fields("Image") Is Nothing AndAlso Not Me.Fields("Image").Value Is DBNull.Value And Not Me.Fields("Image") Is DBNull.Value) Then

            Dim ImageData As Byte() = CType(Fields("Image").Value, Byte())
            Dim pic As Image

            ' Arrays of zero or one byte are not decoded, and LogoImage stays unchanged.
            If ImageData.Length > 1 Then
                pic = Image.FromStream(New IO.MemoryStream(ImageData))
                LogoImage.Image = pic
            End If
        End If
    End Sub

    ''' <summary>
    ''' ReportStart runs before any group header is formatted, so the visibility it sets is read
    ''' here each time. A visible box with an empty value still hides its label: for example, a
    ''' txtRegRateType that is visible but blank leaves lblRegularRates hidden.
    ''' </summary>
    Private Sub GroupHeader4_Format(sender As Object, e As EventArgs) Handles GroupHeader4.Format
        ' A label follows its rate type box otherwise, so one hidden in ReportStart stays hidden.
        lblRegularRates.Visible = DefaultIfEmpty(txtRegRateType.Value, "") <> "" AndAlso txtRegRateType.Visible
        lblVacationRates.Visible = DefaultIfEmpty(txtVacRateType.Value, "") <> "" AndAlso txtVacRateType.Visible
    End Sub

    Private Sub ProviderNOAReport_MIVORIA_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Convert.ToByte throws for non-numeric text or values outside 0 to 255. Only 0 and 3
        ' change the layout; any other value keeps the designed layout.
        Dim reportformat = System.Convert.ToByte(Parameters("_ProviderNOAReportFormat").Value)
        ' Format 0 hides only the rate columns and their labels, and the schedule columns stay
        ' visible.
        If reportformat = 0 Then
            lblFT.Visible = False
            lblPT.Visible = False
            lblVFT.Visible = False
            lblVPT.Visible = False
            txtRegRateType.Visible = False
            txtFTRate.Visible = False
            txtPTRate.Visible = False
            txtVacRateType.Visible = False
            txtVacPTRate.Visible = False
            txtVacRate.Visible = False
            lblRegularRates.Visible = False
            lblVacationRates.Visible = False
        ElseIf reportformat = 3 Then
            lblDayOfWeek.Visible = False
            lblFT.Visible = False
            lblPT.Visible = False
            lblRegularRates.Visible = False
            lblRegularSchedule.Visible = False
            lblStartTime.Visible = False
            lblStopTime.Visible = False
            lblVacationRates.Visible = False
            lblVacationSchedule.Visible = False
            lblVDayOfWeek.Visible = False
            lblVFT.Visible = False
            lblVPT.Visible = False
            lblVStartTime.Visible = False
            lblVStopTime.Visible = False
            lnRates.Visible = False
            lnVRates.Visible = False
            txtRegRateType.Visible = False
            txtFTRate.Visible = False
            txtPTRate.Visible = False
            txtVacRateType.Visible = False
            txtVacRate.Visible = False
            txtVacPTRate.Visible = False
            Detail1.Visible = False
            lblFeeTotal.Visible = False
            Label172.Visible = False
        End If

        ' The subreport is bound once here, before data starts. It uses this report's own
        ' @criCertificateID, so its rates belong to the same certificate.
        Dim subpl As New List(Of SqlParameter)()
        subpl.Add(New SqlParameter("@criCertificateID", Parameters("@criCertificateID").Value))

        Dim subds As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", subpl.ToArray)
        Dim rptOtherRates As New ProviderNOAReport_OtherRates
        rptOtherRates.DataSource = subds
        rptOtherRates.DataMember = "TableName"
        rptProviderNOA_subOtherRates.Report = rptOtherRates

        ' Only the first table's row count is checked. When it has no rows, the whole Footer1
        ' section is hidden.
        If subds.Tables(0).Rows.Count <= 0 Then
            Footer1.Visible = False
        End If
    End Sub

End Class
