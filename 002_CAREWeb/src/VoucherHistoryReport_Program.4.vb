' Before rendering, the voucher history report switches to a summary layout when the summary
' parameter is set, and shows or hides its criteria header.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf

Partial Public Class VoucherHistoryReport_Program
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReport1_ReportStart "
    Private Sub VoucherHistoryReport_Program_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        If Parameters("_Summary").Value Then
            For Each section As Object In Sections
                For Each control As Object In section.Controls
                    ' Controls are made visible unless their tag's Hide value is "1"; without
                    ' summary mode, visibility stays as designed.
                    control.Visible = Not Utilities.GetTag(control.Tag, "Hide") = "1"
                Next control
            Next section

            ' Summary mode drops per-voucher rows and their grouping bands.
            Detail.Visible = False
            VoucherIDHeader.Visible = False
            VoucherIDFooter.Visible = False

            lblTitle.Text = "Voucher History Summary By Program"
        End If

        ' This applies in both modes.
        CriteriaHeader.Visible = Parameters("_ShowCriteria").Value

    End Sub

#End Region

#Region " Control Declarations "
#End Region

End Class
