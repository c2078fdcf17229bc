''' <summary>
''' Formats a provider-status report built on ActiveReports section reports. At report start it
''' reads two report parameters: one sets whether red-flagged rows are highlighted, and one makes
''' each ProviderIDFooter start a new page. As each detail row formats, five status text boxes turn
''' yellow or white.
''' </summary>
Public Class ProviderStatusReport
    Dim highlight As Boolean = False

    Private Sub ProviderStatusReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' The value is cached once per run, so Detail_Format does not read the parameter for every
        ' row.
        highlight = CType(Me.Parameters("_HighlightRedFlag").Value, Boolean)
        If CType(Me.Parameters("_PageBreakByGroup").Value, Boolean) = True Then ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Only the exact text "Yes" counts as flagged.
        If highlight And txtRedFlagEntries.Value = "Yes" Then
            txtStatusStartDate.BackColor = System.Drawing.Color.Yellow
            txtStatusStopDate.BackColor = System.Drawing.Color.Yellow
            txtProviderStatus.BackColor = System.Drawing.Color.Yellow
            txtStatusMemo.BackColor = System.Drawing.Color.Yellow
            txtRedFlagEntries.BackColor = System.Drawing.Color.Yellow
        Else
            ' Colors must be reset here because each detail row is drawn with the same controls,
            ' so a row left yellow would tint every later row.
            txtStatusStartDate.BackColor = System.Drawing.Color.White
            txtStatusStopDate.BackColor = System.Drawing.Color.White
            txtProviderStatus.BackColor = System.Drawing.Color.White
            txtStatusMemo.BackColor = System.Drawing.Color.White
            txtRedFlagEntries.BackColor = System.Drawing.Color.White
        End If

    End Sub
End Class
