' Builds a Spanish certificate section report. At report start it runs two stored procedures keyed
' by the certificate ID parameter, binds each result set to its own subreport, and hides the
' matching footer when a result has no rows. During rendering, detail rows suppress a weekday
' value repeated from the previous row, and the fixed-fee header items show only when the header
' value is zero.
Imports System.Data.SqlClient
Imports CAREData
Imports GrapeCity.ActiveReports.Document

Partial Public Class CertificateReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CertificateReport_TALREVAN_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim parameterList As New List(Of SqlParameter)
        ' The same certificate ID parameter list feeds both stored procedure calls below.
        parameterList.Add(New SqlParameter("@criCertificateID", Me.Parameters("@criCertificateID").Value))

        Dim DB As New DatabaseUtilities()

        Dim otherRatesData As DataSet
        otherRatesData = DB.ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", parameterList.ToArray())

        Dim RMRData As DataSet
        RMRData = DB.ExecuteProcedureReturnDataSet("srptCertificate_TALREVAN_RMR", parameterList.ToArray())

        ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates() With {
            .DataSource = otherRatesData,
            .DataMember = "TableName"
        }

        CertificateReport_TALREVAN_RMR_Spanish.Report = New CertificateReport_TALREVAN_RMR_Spanish() With {
            .DataSource = RMRData,
            .DataMember = "TableName"
        }

        ' Only the first table is checked, and a row count of zero hides the footer for that
        ' subreport.
        If otherRatesData.Tables(0).Rows.Count <= 0 Then
            OtherRatesFooter.Visible = False
        End If

        If RMRData.Tables(0).Rows.Count <= 0 Then
            RMRFooter.Visible = False
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Compares against the text saved from the previous detail row, so a run of equal values
        ' prints once; for example, A, A, B shows A, blank, B.
        If txtRegularWeekDay.Text = regularWeekdayValue Then
            txtRegularWeekDay.Visible = False
        Else
            txtRegularWeekDay.Visible = True
        End If

        ' Saved after the visibility choice so the next detail row compares against this one.
        regularWeekdayValue = txtRegularWeekDay.Text

    End Sub

    Private Sub RMRFooter_Format(sender As Object, e As EventArgs) Handles RMRFooter.Format

    End Sub

    Private Sub GroupHeader5_Format(sender As Object, e As EventArgs) Handles GroupHeader5.Format
        Dim setvisable As Boolean

        ' A value of zero makes all nine fixed-fee labels and lines visible, and any other value
        ' hides them.
        If txtNoFixedFees_Header.Value = 0 Then
            setvisable = True
        Else
            setvisable = False
        End If

        lblFixedFees.Visible = setvisable
        lblFixedFeeAmount.Visible = setvisable
        lblFixedFeeDate.Visible = setvisable
        lblFixedFeeDescription.Visible = setvisable
        lblFixedFeeTotal.Visible = setvisable
        lblFixedFeeType.Visible = setvisable
        lnFixedFee.Visible = setvisable
        lnFixedFee_2.Visible = setvisable
        lnFixedFee_3.Visible = setvisable
    End Sub
End Class
