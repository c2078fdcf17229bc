' Embeds a notice subreport for each certificate row of a bulk report. ReportStart stores the
' _CertificateFormat parameter in noaFormat once. Each Detail Format then picks a report class and
' stored procedure from that format, loads the procedure's data for the row's certificate ID,
' passes the ID, format and the parent's _Amendment value as parameters, and assigns the result to
' subNOA.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Word

Partial Public Class CertificateReport_Bulk


#Region "Events"

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The row's certificate ID feeds both the stored procedure parameter and the subreport's
        ' @criCertificateID parameter.
        Dim certificateid As Integer = Me.txtCertificateID.Value
        Dim isSpanish As Boolean = Me.chkSpanish.Checked
        Dim noaReportName As String = ""
        Dim noaParams As New List(Of System.Data.SqlClient.SqlParameter)

        noaParams.Add(New System.Data.SqlClient.SqlParameter("@criCertificateID", certificateid))

        'get report format specified for agency
        Select Case noaFormat
            Case 10
                noaReport = New CertificateReport_Belvolin()
                noaReportName = "srptCertificate_WellaTec"
            Case 11
                noaReport = New CertificateReport_ZenvoTra()
                noaReportName = "srptCertificate_ZenvoTra"
            Case Else
                noaReport = New CertificateReport_Default()
                noaReportName = "srptCertificate_Default"
        End Select

        noaReport.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet(noaReportName, 5600, noaParams.ToArray)
        ' The returned data set must hold a table named "TableName" or the subreport binds to
        ' nothing.
        noaReport.DataMember = "TableName"

        ' PromptUser False on each parameter keeps the subreport from asking for values at run
        ' time.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
            .Key = "@criCertificateID",
            .Value = certificateid,
            .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String,
            .PromptUser = False
            })

        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
            .Key = "_CertificateReportFormat",
            .Value = noaFormat,
            .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.Integer,
            .PromptUser = False
            })

        ' Copied from the parent's parameters, so the bulk report must be given _Amendment before
        ' it runs.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
            .Key = "_Amendment",
            .Value = Me.Parameters.Item("_Amendment").Value,
            .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.Integer,
            .PromptUser = False
            })

        ' A fresh report instance is built per detail row, so each certificate renders separately.
        subNOA.Report = noaReport

    End Sub

    Private Sub CertificateReport_Bulk_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Me.noaFormat = Me.Parameters.Item("_CertificateFormat").Value
    End Sub

#End Region

#Region "Parameters"
    'Parameters used across multiple local subroutines/functions should be declared at the module-level

    Private noaFormat As Integer

#End Region

#Region "Objects"
    'objects used across multiple local subroutines/functions should be declared at the module-level
    Private WithEvents noaReport As GrapeCity.ActiveReports.SectionReport

#End Region

    ''' <summary>
    ''' WithEvents rebinds this handler whenever noaReport is reassigned, so it follows the latest
    ''' subreport instance.
    ''' </summary>
    Private Sub rpt_ReportEnd(sender As Object, e As EventArgs) Handles noaReport.ReportEnd
        'invoked after the report's document is created (after a successful pagination run).
    End Sub
End Class
