' Computes average daily attendance (present divided by enrolled days) at four levels of the
' ActiveReports layout: each detail row, each classroom footer, each provider footer and the
' report footer. Each Format handler reads the totals already bound to that section and writes a
' percentage string into its ADA box. When enrolled days are missing or not positive, it writes 0
' instead.
Imports GrapeCity.ActiveReports

Public Class AttendanceBreakdownReport
    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format
        Me.txtDateRange.Text = ""
    End Sub

    Private Sub AttendanceBreakdownReport_ReportStart(sender As Object, e As EventArgs)
        Me.Document.Printer.PrinterName = ""
        Me.Document.Printer.Landscape = True
    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        'Calculate ADA
        If txtGrandTotalProviderEnrolledDays.Value IsNot Nothing And txtGrandTotalProviderEnrolledDays.Value > 0 Then
            ' The "#0.##%" format scales by 100 and keeps up to two decimals, so 17 present over
            ' 24 enrolled gives 0.70833 and shows as "70.83%".
            Me.txtGrandTotalProviderADA.Value = CDec(txtGrandTotalProviderPresent.Value / txtGrandTotalProviderEnrolledDays.Value).ToString("#0.##%")

        Else
            ' Zero or missing enrolled days would make the ratio undefined, so the cell shows
            ' plain 0 without a percent sign.
            Me.txtGrandTotalProviderADA.Value = 0
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'Calculate ADA
        If txtEnrolledDays.Value IsNot Nothing And txtEnrolledDays.Value > 0 Then
            Me.txtADA.Value = CDec(txtPresent.Value / txtEnrolledDays.Value).ToString("#0.##%")

        Else
            Me.txtADA.Value = 0
        End If

    End Sub

    Private Sub ClassroomIDFooter_Format(sender As Object, e As EventArgs) Handles ClassroomIDFooter.Format
        'Calculate ADA
        If txtTotalClassroomEnrolledDays.Value IsNot Nothing And txtTotalClassroomEnrolledDays.Value > 0 Then
            Me.txtTotalClassroomADA.Value = CDec(txtTotalClassroomPresent.Value / txtTotalClassroomEnrolledDays.Value).ToString("#0.##%")

        Else
            Me.txtTotalClassroomADA.Value = 0
        End If
    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
        'Calculate ADA
        If txtTotalProviderEnrolledDays.Value IsNot Nothing And txtTotalProviderEnrolledDays.Value > 0 Then
            Me.txtTotalProviderADA.Value = CDec(txtTotalProviderPresent.Value / txtTotalProviderEnrolledDays.Value).ToString("#0.##%")

        Else
            Me.txtTotalProviderADA.Value = 0
        End If
    End Sub

End Class
