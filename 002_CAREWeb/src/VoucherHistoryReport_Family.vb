' Builds a voucher history report grouped by family, in which each record's Total is split into a
' prior-period or current-period amount. DataInitialize registers three calculated fields, and
' FetchData fills them for every record. ReportStart reads the report parameters once: summary
' mode hides detail-level content and retitles the report, and another parameter controls whether
' the criteria header shows. Each family header then shows or hides the tax ID.
Partial Public Class VoucherHistoryReport_Family
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub VoucherHistoryReport_Family_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These calculated fields must exist before FetchData assigns them.
        Fields.Add("PriorTotal")
        Fields.Add("CurrentTotal")
        Fields.Add("ProviderTypeLabel")
    End Sub

    Private Sub VoucherHistoryReport_Family_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim LedgerMonth As Integer = DatePart(DateInterval.Month, CType(Fields("LedgerDate").Value, Date))
        Dim LedgerYear As Integer = DatePart(DateInterval.Year, CType(Fields("LedgerDate").Value, Date))
        Dim ReportMonth As Integer = DatePart(DateInterval.Month, CType(Fields("ReportDate").Value, Date))
        Dim ReportYear As Integer = DatePart(DateInterval.Year, CType(Fields("ReportDate").Value, Date))

        ' The month and year must both match, so a ledger month of 3 against a report month of 3
        ' in another year still counts as prior.
        If LedgerMonth = ReportMonth And LedgerYear = ReportYear Then
            Me.Fields("PriorTotal").Value = 0
            Me.Fields("CurrentTotal").Value = Me.Fields("Total").Value
        Else
            Me.Fields("PriorTotal").Value = Me.Fields("Total").Value
            Me.Fields("CurrentTotal").Value = 0
        End If

        ' A PayFamily of 1 leaves the label empty; any other value shows it.
        Fields("ProviderTypeLabel").Value = IIf(Convert.ToByte(Me.Fields("PayFamily").Value) = 1, "", "Provider Type:")
    End Sub

    Private Sub VoucherHistoryReport_Family_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        If Me.Parameters("_Summary").Value Then

            For Each sectionObj In Me.Sections
                For Each sectionControlObj In sectionObj.Controls
                    ' Every control is reset here: it stays visible unless its Hide tag is "1".
                    sectionControlObj.Visible = Not (Utilities.GetTag(sectionControlObj.Tag, "Hide") = "1")
                Next
            Next

            Detail.Visible = False
            VoucherIDHeader.Visible = False
            VoucherIDFooter.Visible = False
            lblTitle.Text = "Voucher History Summary By Family"

        End If

        CriteriaHeader.Visible = Me.Parameters("_ShowCriteria").Value
    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        Me.lblTaxID.Visible = Not CBool(Me.Parameters("_HideTaxID").Value)
        Me.txtTaxID.Visible = Not CBool(Me.Parameters("_HideTaxID").Value)
    End Sub

End Class
