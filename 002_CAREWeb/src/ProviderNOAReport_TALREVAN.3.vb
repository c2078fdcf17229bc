' Configures a section report for one certificate before and while it renders. At report start, a
' format parameter decides which rate and schedule controls stay visible. An other-rates subreport
' is then filled from a stored procedure keyed on the certificate ID. As detail rows print,
' repeated weekday values are blanked by comparing each row with the previous one. The page header
' then sets its rate headings from the visibility chosen at start, and its fixed-fee headings from
' a header field value.
Imports CAREData

Partial Public Class ProviderNOAReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private Sub ProviderNOAReport_TALREVAN_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Set which rates should be displayed on the report.
        Dim reportFormat = Convert.ToByte(Parameters("_ProviderNOAReportFormat").Value)

        ' Only formats 0 and 3 change visibility, and any other value keeps the designer's
        ' settings. A Nothing parameter converts to 0, and a value above 255 makes Convert.ToByte
        ' throw.
        If reportFormat = 0 Then
            'Flat Fee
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
        ElseIf reportFormat = 3 Then
            'None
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
            lnDayTime.Visible = False
            lnRates.Visible = False
            lnVDayTime.Visible = False
            lnVRates.Visible = False
            txtRegRateType.Visible = False
            txtFTRate.Visible = False
            txtPTRate.Visible = False
            txtVacRateType.Visible = False
            txtVacRate.Visible = False
            txtVacPTRate.Visible = False
            Detail.Visible = False
            OtherRateFooter.Visible = False
            TotalHoursFooter.Visible = False
        End If

        Dim mySqlParams As New List(Of System.Data.SqlClient.SqlParameter)
        mySqlParams.Add(New System.Data.SqlClient.SqlParameter("@criCertificateID", Parameters("@criCertificateID").Value))
        Dim myDB As New CAREData.DatabaseUtilities
        Dim ds = myDB.ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", mySqlParams.ToArray)
        ' The subreport gets a new instance bound to the whole DataSet, reading the member named
        ' "TableName".
        ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates With {
        .DataSource = ds,
        .DataMember = "TableName"}
        ' Only the first table's row count decides this footer. With zero rows the other-rates
        ' footer is hidden in every format.
        If ds.Tables(0).Rows.Count <= 0 Then
           OtherRateFooter.Visible = False
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The comparison must come before the value is stored, because the field still holds the
        ' previous row's weekday. For example, rows Monday, Monday, Tuesday print Monday, blank,
        ' Tuesday.
        If DefaultIfEmpty(Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If
        regularWeekdayValue = DefaultIfEmpty(Fields("RegularWeekDay").Value, "")

        If DefaultIfEmpty(Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            txtVacationWeekDay.Visible = False
        Else
            txtVacationWeekDay.Visible = True
        End If
        vacationWeekdayValue = DefaultIfEmpty(Fields("VacationWeekDay").Value, "")
    End Sub

    Private Sub NOAPageHeader_Format(sender As Object, e As EventArgs) Handles NOAPageHeader.Format
        ' A rates heading is hidden when its rate type text box is empty.
        ' Otherwise it shows unless ReportStart hid it with its schedule heading.
        If DefaultIfEmpty(txtRegRateType.Value, "") = "" Then
            lblRegularRates.Visible = False
        Else
            ' Copying the schedule heading's visibility relies on ReportStart having run first. In
            ' format 3 the schedule heading is hidden, so this rates heading stays hidden too.
            lblRegularRates.Visible = lblRegularSchedule.Visible
        End If
        If DefaultIfEmpty(txtVacRateType.Value, "") = "" Then
            lblVacationRates.Visible = False
        Else
            lblVacationRates.Visible = lblVacationSchedule.Visible
        End If

        ' The fixed-fee headings and lines show only when txtNoFixedFees_Header holds 0, and are
        ' hidden for any other value.
        Dim visibility As Boolean = txtNoFixedFees_Header.Value = 0

        lblFixedFees.Visible = visibility
        lblFixedFeeType.Visible = visibility
        lblFixedFeeDescription.Visible = visibility
        lblFixedFeeDate.Visible = visibility
        lblFixedFeeAmount.Visible = visibility
        lblFeeTotal.Visible = visibility
        lnFeeTotal.Visible = visibility
        lnFixedFeeLabels.Visible = visibility
        lnFixedFee_2.Visible = visibility
        lnFixedFees.Visible = visibility
    End Sub

End Class
