' Fills computed fields and sets section and control visibility for a payee-grouped voucher
' history section report, driven by report parameters. DataInitialize registers three calculated
' fields, FetchData fills them for each record, ReportStart applies the summary and criteria
' options once before rendering, and the payee header's Format event switches between family and
' provider identifiers for each group.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document

Partial Public Class VoucherHistoryReport_Payee
  Inherits GrapeCity.ActiveReports.SectionReport

  Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label

  ''' <summary>
  ''' The calculated fields are added here, before any records are read, so FetchData can assign
  ''' them for each row.
  ''' </summary>
  Private Sub VoucherHistoryReport_Payee_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    Fields.Add("PriorTotal")
    Fields.Add("CurrentTotal")
    Fields.Add("ProviderTypeLabel")
  End Sub

  Private Sub VoucherHistoryReport_Payee_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
    Dim LedgerMonth As Integer = DatePart(DateInterval.Month, CDate(Fields("LedgerDate").Value))
    Dim LedgerYear As Integer = DatePart(DateInterval.Year, CDate(Fields("LedgerDate").Value))
    Dim ReportMonth As Integer = DatePart(DateInterval.Month, CDate(Fields("ReportDate").Value))
    Dim ReportYear As Integer = DatePart(DateInterval.Year, CDate(Fields("ReportDate").Value))

    ' The record's Total goes to CurrentTotal only when LedgerDate falls in the same month and
    ' year as ReportDate; a ledger month of 3 against a report month of 3 in a different year
    ' counts as prior.
    If LedgerMonth = ReportMonth And LedgerYear = ReportYear Then

      Fields("PriorTotal").Value = 0
      Fields("CurrentTotal").Value = Fields("Total").Value

    Else
      Fields("PriorTotal").Value = Fields("Total").Value
      Fields("CurrentTotal").Value = 0
    End If


    ' A PayFamily of 1 blanks the label; Convert.ToByte throws on values outside 0 to 255 or on
    ' non-numeric values.
    Fields("ProviderTypeLabel").Value = IIf(Convert.ToByte(Fields("PayFamily").Value) = 1, "", "Provider Type:")
  End Sub

  Private Sub VoucherHistoryReport_Payee_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    ' In summary mode every control is re-shown unless its Tag marks Hide as 1, and the detail,
    ' program and voucher sections are hidden.
    If CBool(Parameters("_Summary").Value) = True Then
      For Each sect As Object In Sections
        For Each ctrl As Object In sect.Controls
          ctrl.Visible = Not (Utilities.GetTag(ctrl.Tag, "Hide") = "1")
        Next
      Next
      Detail.Visible = False
      ProgramIDHeader.Visible = False
      ProgramIDFooter.Visible = False
      VoucherIDHeader.Visible = False
      VoucherIDFooter.Visible = False
      lblTitle.Text = "Voucher History Summary By Payee"
    End If

    CriteriaHeader.Visible = CBool(Parameters("_ShowCriteria").Value)

  End Sub

  ''' <summary>
  ''' The tax ID lines must run after the payee-type checks, because they narrow the visibility
  ''' those checks set.
  ''' </summary>
  Private Sub PayeeHeader_Format(sender As Object, e As EventArgs) Handles PayeeHeader.Format
    txtFamilyID.Visible = txtPayWho.Value = "Family"
    txtProviderID.Visible = Not (txtPayWho.Value = "Family")
    lblProviderAPID.Visible = Not (txtPayWho.Value = "Family")
    txtProviderAPID.Visible = Not (txtPayWho.Value = "Family")
    lblTaxID.Visible = Not (txtPayWho.Value = "Family")
    txtTaxID.Visible = Not (txtPayWho.Value = "Family")
    lblTaxID.Visible = lblTaxID.Visible And Not CBool(Parameters("_HideTaxID").Value)
    txtTaxID.Visible = txtTaxID.Visible And Not CBool(Parameters("_HideTaxID").Value)
  End Sub

End Class
