' Sets up the provider NOA section report before and during rendering. At report start, a format
' parameter picks which controls are hidden: format 0 hides the regular and vacation rate labels
' and fields, and format 3 also hides the schedule headings, the detail section and the fee total.
' The handler then runs a stored procedure with the certificate ID, binds the result to the
' other-rates subreport, and hides group footer 1 when no rows come back. The notes footer is
' shown or hidden each time it is formatted.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

Partial Public Class ProviderNOAReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProviderNOAReport_Placer_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Convert.ToByte turns a null value into 0, so a missing value gives format 0; text or
        ' numbers outside 0 to 255 throw instead.
        Dim reportFormat As Byte = Convert.ToByte(Parameters("_ProviderNOAReportFormat").Value)

        ' Formats other than 0 and 3 change no visibility in this handler.
        If reportFormat = 0 Then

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

        ElseIf reportFormat = 3 Then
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

        End If

        ' get other rates subreport data and bind to report
        Dim parms As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        parms.Add(New SqlClient.SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))
        Dim ds = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", parms.ToArray())
        ' bind
        Me.rptProviderNOA_subOtherRates.Report = New ProviderNOAReport_OtherRates() With {.DataSource = ds, .DataMember = ds.Tables(0).TableName}
        ' With zero rows, the subreport's footer is hidden rather than printed empty.
        If Not ds.Tables(0).Rows.Count > 0 Then
            GroupFooter1.Visible = False
        End If

    End Sub

    Private Sub GroupFooter3_Format(sender As Object, e As EventArgs) Handles GroupFooter3.Format
        ' If we don't have notes, hide the notes footer
        ' Notes that are null or empty both count as no notes.
        GroupFooter3.Visible = (Utilities.DefaultIfEmpty(txtNotes.Value, "") <> "")
    End Sub


End Class
