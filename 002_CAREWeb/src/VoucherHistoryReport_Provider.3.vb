' Adds three calculated fields to a section report, fills them for each record, and sets control
' and section visibility from report parameters. DataInitialize registers the fields before
' FetchData assigns them row by row. FetchData puts each row's Total into either a prior or a
' current column, based on the ledger and report dates. ReportStart applies summary mode and
' criteria visibility once, while the provider header's Format handler sets tax ID visibility each
' time that header renders.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class VoucherHistoryReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtControlNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtControlNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label

#Region " Event Handlers "

    ''' <summary>
    ''' These fields are not in the data source, so they must be registered here before FetchData
    ''' can assign their values.
    ''' </summary>
    Private Sub VoucherHistoryReport_Provider_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("PriorTotal")
        Fields.Add("CurrentTotal")
        Fields.Add("ProviderTypeLabel")
    End Sub

    Private Sub VoucherHistoryReport_Provider_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim LedgerMonth As Integer = DatePart(DateInterval.Month, CDate(Fields("LedgerDate").Value))
        Dim LedgerYear As Integer = DatePart(DateInterval.Year, CDate(Fields("LedgerDate").Value))
        Dim ReportMonth As Integer = DatePart(DateInterval.Month, CDate(Fields("ReportDate").Value))
        Dim ReportYear As Integer = DatePart(DateInterval.Year, CDate(Fields("ReportDate").Value))

        ' Both month and year must match. A March ledger date against a March report date of the
        ' same year goes to CurrentTotal, while February, or March of the previous year, goes to
        ' PriorTotal.
        If LedgerMonth = ReportMonth And LedgerYear = ReportYear Then
            Fields("PriorTotal").Value = 0
            Fields("CurrentTotal").Value = Fields("Total").Value
        Else
            Fields("PriorTotal").Value = Fields("Total").Value
            Fields("CurrentTotal").Value = 0
        End If

        ' A PayFamily of 1 gives an empty label, and any other value shows the caption.
        Fields("ProviderTypeLabel").Value = IIf(Convert.ToByte(Fields("PayFamily").Value) = 1, "", "Provider Type:")

    End Sub

    Private Sub VoucherHistoryReport_Provider_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        If CBool(Parameters("_Summary").Value) Then
            For Each section As Object In Sections
                For Each ctl As Object In section.Controls
                    ' Controls are late-bound Objects. Every control is set visible unless its tag
                    ' marks Hide as 1, so this also shows controls that start out hidden.
                    ctl.Visible = Not Utilities.GetTag(ctl.Tag, "Hide") = "1"
                Next
            Next
            ' Hiding the detail, program and voucher sections leaves only provider-level output.
            Detail.Visible = False
            ProgramIDHeader.Visible = False
            ProgramIDFooter.Visible = False
            VoucherIDHeader.Visible = False
            VoucherIDFooter.Visible = False

            lblTitle.Text = "Voucher History Summary By Provider"
        End If

        CriteriaHeader.Visible = CBool(Parameters("_ShowCriteria").Value)
    End Sub

    Private Sub ProviderIDHeader_Format(sender As Object, e As EventArgs) Handles ProviderIDHeader.Format
        lblTaxID.Visible = Not CBool(Parameters("_HideTaxID").Value)
        txtTaxID.Visible = Not CBool(Parameters("_HideTaxID").Value)
    End Sub

#End Region

End Class
