' Builds a voucher history report grouped by child and month on the ActiveReports section engine.
' DataInitialize adds four calculated fields, and FetchData fills them for each record from the
' bound date, total, family and service fields. ReportStart reads the parameters once to switch to
' a summary layout and to show or hide the criteria header.
Imports GrapeCity.ActiveReports

Partial Public Class VoucherHistoryReport_ChildMonth
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private Sub VoucherHistoryReport_ChildMonth_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields are not in the data source and must exist before FetchData assigns them.
        Fields.Add("PriorTotal")
        Fields.Add("CurrentTotal")
        Fields.Add("ProviderTypeLabel")
        Fields.Add("ServiceMonthYear")
    End Sub

    Private Sub VoucherHistoryReport_ChildMonth_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim payMonth = DatePart(DateInterval.Month, CType(Me.Fields("LedgerDate").Value, Date))
        Dim payYear = DatePart(DateInterval.Year, CType(Me.Fields("LedgerDate").Value, Date))
        Dim reportMonth = DatePart(DateInterval.Month, CType(Me.Fields("ReportDate").Value, Date))
        Dim reportYear = DatePart(DateInterval.Year, CType(Me.Fields("ReportDate").Value, Date))

        ' Only month and year are compared, so a ledger entry on any day of the report month
        ' counts as current, while any other month, earlier or later, counts as prior.
        If payMonth = reportMonth And payYear = reportYear Then
            Me.Fields("PriorTotal").Value = 0
            Me.Fields("CurrentTotal").Value = Me.Fields("Total").Value
        Else
            Me.Fields("PriorTotal").Value = Me.Fields("Total").Value
            Me.Fields("CurrentTotal").Value = 0
        End If

        Me.Fields("ProviderTypeLabel").Value = IIf(Convert.ToByte(Me.Fields("PayFamily").Value) = 1, "", "Provider Type:")


        ' For service month 3, this gives "3/" followed by the last two characters of the year
        ' text.
        Me.Fields("ServiceMonthYear").Value = String.Format("{0}/{1}", Me.Fields("ServiceMonth").Value.ToString, Right(Me.Fields("ServiceYear").Value.ToString, 2))
    End Sub

    Private Sub VoucherHistoryReport_ChildMonth_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        If Me.Parameters("_Summary").Value Then
            For Each s As Object In Me.Sections
                For Each a As Object In s.Controls
                    With a
                        ' Every control is reset here: those tagged Hide "1" become hidden and all
                        ' others become visible.
                        .Visible = Not (Utilities.GetTag(.Tag, "Hide") = "1")
                    End With

                Next
            Next

            ' In summary mode only header and footer totals remain.
            Me.Detail.Visible = False
            Me.VoucherIDHeader.Visible = False
            Me.VoucherIDFooter.Visible = False
            Me.lblTitle.Text = "Voucher History Summary By Child/Month"
        End If

        Me.CriteriaHeader.Visible = Me.Parameters("_ShowCriteria").Value
    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        Me.lblTaxID.Visible = Not Me.Parameters("_HideTaxID").Value
        Me.txtTaxID.Visible = Not Me.Parameters("_HideTaxID").Value
    End Sub

End Class
