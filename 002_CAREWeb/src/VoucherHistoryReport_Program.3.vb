' Defines the calculated fields of a section report and fills them in as each record is fetched.
' The DataInitialize handler registers three extra fields before any data is read. The FetchData
' handler then runs once per record: it reads LedgerDate, ReportDate, Total and PayFamily from the
' bound data and writes PriorTotal, CurrentTotal and ProviderTypeLabel. Each record's Total goes
' into exactly one of the two total fields, so the sum of both fields across the report equals the
' sum of Total. The other members are the report's text boxes and labels, declared WithEvents.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class VoucherHistoryReport_Program
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These text boxes and labels show the start and stop values of each filter range. WithEvents
    ''' lets Handles clauses subscribe to their events.
    ''' </summary>
    Private WithEvents txtVoucherDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBatchNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBatchNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtServStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtServDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayeeStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayeeStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFiscalYearStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFiscalYearStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCheckNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCheckNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtControlNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtControlNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs before any record is fetched, so the three field names exist in Fields before FetchData
    ''' writes values into them.
    ''' </summary>
    Private Sub VoucherHistoryReport_Program_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("PriorTotal")
        Me.Fields.Add("CurrentTotal")
        Me.Fields.Add("ProviderTypeLabel")
    End Sub
    Private Sub VoucherHistoryReport_Program_FetchData(ByVal sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Only the month and year are compared, not the day. For example, a LedgerDate on day 2
        ' and a ReportDate on day 28 of the same month and year count as current.
        Dim month1 As Integer = DatePart(DateInterval.Month, CDate(Me.Fields("LedgerDate").Value))
        Dim year1 As Integer = DatePart(DateInterval.Year, CDate(Me.Fields("LedgerDate").Value))
        Dim month2 As Integer = DatePart(DateInterval.Month, CDate(Me.Fields("ReportDate").Value))
        Dim year2 As Integer = DatePart(DateInterval.Year, CDate(Me.Fields("ReportDate").Value))
        ' Both parts must match. Ledger month 3 with report month 3 of a different year fails the
        ' test and goes to PriorTotal. So does any ledger date in a different month, whether it is
        ' earlier or later than the report date. And evaluates both comparisons, which does no
        ' harm here because both are plain integer tests.
        If month1 = month2 And year1 = year2 Then
            ' For a current-month record, the whole Total counts as current and none of it as
            ' prior.
            Me.Fields("PriorTotal").Value = 0
            Me.Fields("CurrentTotal").Value = Me.Fields("Total").Value
        Else
            ' For any other month, the whole Total moves to PriorTotal and CurrentTotal is zeroed,
            ' so one record never adds to both columns.
            Me.Fields("PriorTotal").Value = Me.Fields("Total").Value
            Me.Fields("CurrentTotal").Value = 0
        End If
        ' A PayFamily of 1 blanks the label and hides the "Provider Type:" caption; any other
        ' value, such as 0, shows it. Convert.ToByte makes the stored value numeric first, so a
        ' Boolean True also compares equal to 1. IIf evaluates both string arguments, which costs
        ' nothing here because they are constants.
        Me.Fields("ProviderTypeLabel").Value = IIf(Convert.ToByte(Me.Fields("PayFamily").Value) = 1, "", "Provider Type:")
    End Sub
End Class
