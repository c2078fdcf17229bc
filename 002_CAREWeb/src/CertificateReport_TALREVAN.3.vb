' Runs two stored procedures at report start, both keyed by the certificate ID parameter, and
' binds each result to its own subreport. A footer is hidden when its procedure returns no rows.
' During formatting, the detail band hides a weekday value that repeats the previous row's. The
' page header shows the fixed-fee labels and lines only when the header's no-fixed-fees value is
' zero. The field regularWeekdayValue carries the previous detail row's text from one Format call
' to the next.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class CertificateReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport


    Private Sub CertificateReport_TALREVAN_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim Params As New List(Of SqlParameter)
        ' The same certificate ID parameter feeds both procedure calls below.
        Params.Add(New SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))

        Dim ds As DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", Params.ToArray())
        Dim ds2 As DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_TALREVAN_RMR", Params.ToArray())

        ' Assign the report source object and data source object to the subreport control.
        ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates()
        ProviderNOAReport_OtherRates.Report.DataSource = ds
        ProviderNOAReport_OtherRates.Report.DataMember = "TableName"

        CertificateReport_TALREVAN_RMR.Report = New CertificateReport_TALREVAN_RMR()
        CertificateReport_TALREVAN_RMR.Report.DataSource = ds2
        CertificateReport_TALREVAN_RMR.Report.DataMember = "TableName"


        ' Only the first table's row count is checked, so an empty result hides the other-rates
        ' footer.
        If ds.Tables(0).Rows.Count <= 0 Then
            OtherRateFooter.Visible = False
        End If

        If ds2.Tables(0).Rows.Count <= 0 Then
            RMRFooter.Visible = False
        End If


    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Rows reading Monday, Monday, Tuesday print as Monday, blank, Tuesday.
        If txtRegularWeekDay.Text = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If

        ' This is saved after the comparison so that the next row is compared against this one.
        regularWeekdayValue = txtRegularWeekDay.Text
    End Sub

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format

    End Sub

    Private Sub NOAPageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles NOAPageHeader.Format
        ' This is true only when the value equals zero, and any nonzero value hides all nine
        ' fixed-fee controls below.
        Dim fixedFeesVisibility As Boolean = txtNoFixedFees_Header.Value = 0

        lblFixedFees.Visible = fixedFeesVisibility
        lblFixedFeeAmount.Visible = fixedFeesVisibility
        lblFixedFeeDate.Visible = fixedFeesVisibility
        lblFixedFeeDescription.Visible = fixedFeesVisibility
        lblFixedFeeTotal.Visible = fixedFeesVisibility
        lblFixedFeeType.Visible = fixedFeesVisibility
        lnFixedFee.Visible = fixedFeesVisibility
        lnFixedFee_2.Visible = fixedFeesVisibility
        lnFixedFee_3.Visible = fixedFeesVisibility

    End Sub

End Class
