' Sets up a projection report before it renders by reading the _ProjectionReportFormat parameter
' once and switching its pending footers, pending rows and revised grand total on or off. Format 2
' shows all of them, format 1 shows only the revised grand total, and any other value hides them
' all.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Sections"

#End Region

#Region "Report Events"

    ''' <summary>
    ''' ReportStart fires before any section is processed, so these visibility settings apply to
    ''' every page.
    ''' </summary>
    Private Sub ProjectionReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        'Pending
        Dim Pending As Boolean = If(Convert.ToInt32(Me.Parameters("_ProjectionReportFormat").Value) = 2, True, False)
        Dim Pending_Revised As Boolean = If(Convert.ToInt32(Me.Parameters("_ProjectionReportFormat").Value) = 1, True, False)

        'footer
        PendingFooter.Visible = Pending
        PendingProgramTotalFooter.Visible = Pending

        lblOverallPending.Visible = Pending
        txtOverallJulPending.Visible = Pending
        txtOverallAugPending.Visible = Pending
        txtOverallSepPending.Visible = Pending
        txtOverallOctPending.Visible = Pending
        txtOverallNovPending.Visible = Pending
        txtOverallDecPending.Visible = Pending
        txtOverallJanPending.Visible = Pending
        txtOverallFebPending.Visible = Pending
        txtOverallMarPending.Visible = Pending
        txtOverallAprPending.Visible = Pending
        txtOverallMayPending.Visible = Pending
        txtOverallJunPending.Visible = Pending
        txtOverallTotalPending.Visible = Pending

        lblOverallYTDPending.Visible = Pending
        txtOverallJulYTDPending.Visible = Pending
        txtOverallAugYTDPending.Visible = Pending
        txtOverallSepYTDPending.Visible = Pending
        txtOverallOctYTDPending.Visible = Pending
        txtOverallNovYTDPending.Visible = Pending
        txtOverallDecYTDPending.Visible = Pending
        txtOverallJanYTDPending.Visible = Pending
        txtOverallFebYTDPending.Visible = Pending
        txtOverallMarYTDPending.Visible = Pending
        txtOverallAprYTDPending.Visible = Pending
        txtOverallMayYTDPending.Visible = Pending
        txtOverallJunYTDPending.Visible = Pending
        txtOverallTotalYTDPending.Visible = Pending

        ' For example, format 1 gives Pending False and Pending_Revised True, so only these two
        ' controls appear while all pending rows stay hidden.
        lblRevisedAnnualProjectionGrandTotal.Visible = Pending Or Pending_Revised
        txtRevisedAnnualProjectionGrandTotal.Visible = Pending Or Pending_Revised

        Me.Document.Printer.PrinterName = ""

    End Sub

#End Region

End Class
