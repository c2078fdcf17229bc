' Builds a certificate section report that fills its subreports with data from stored procedures
' keyed by the "@criCertificateID" report parameter. Each time a schedule ID group header formats,
' the report loads a copay dataset and two schedule datasets, one for payment type "01" and one
' for "02", into their subreports. Each time a provider footer formats, it chooses one of two memo
' boxes from the "_RateExceedsRMR" and "_NonZeroCoPay" parameters and the matching checkbox, then
' loads fixed fees effective today. The caller must set all three parameters before the report
' runs. DataInitialize registers extra field names before any of this happens.
Imports GrapeCity.ActiveReports

Partial Public Class CertificateReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls declared with WithEvents so that their events can be handled by Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line147 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line149 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPayActualEnrolled As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRateTypeCodes As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Holds a new CertificateReport_CoPay instance, assigned each time ScheduleIDHeader_Format
    ''' runs.
    ''' </summary>
    Private WithEvents subCoPay As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents lblCoPay As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line295 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line304 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label413 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label414 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label416 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label418 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label430 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Runs once per schedule ID group, so every group rebuilds all three subreports and runs their
    ''' queries again.
    ''' </summary>
    Private Sub ScheduleIDHeader_Format(sender As Object, e As EventArgs) Handles ScheduleIDHeader.Format

        ' Resets the default visibility on each group so that settings left by an earlier group do
        ' not carry over.
        subRegSchedule.Visible = True
        subVacSchedule.Visible = True
        lblPayActualEnrolled.Visible = True
        lblRateTypeCodes.Visible = True
        txtNoDetail.Visible = False

        Dim spParams As New List(Of SqlClient.SqlParameter)
        Dim db As New CAREData.DatabaseUtilities
        Dim rpt As SectionReport

        ' Only the certificate ID is in the list at this point, so the copay procedure receives
        ' that single parameter.
        spParams.Add(New SqlClient.SqlParameter("@criCertificateID", Parameters("@criCertificateID").Value))
        '---subCoPay---
        rpt = New CertificateReport_CoPay
        rpt.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_CoPay", spParams.ToArray)
        rpt.DataMember = "TableName"
        subCoPay.Report = rpt

        ' The payment type goes at index 1, behind the certificate ID, and the vacation step below
        ' relies on that position.
        spParams.Add(New SqlClient.SqlParameter("@criPaymentTypeCode", "01"))
        'regular
        rpt = New CertificateReport_DradaBex_RegularSchedule()
        rpt.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_Schedule", spParams.ToArray())
        rpt.DataMember = "TableName"
        subRegSchedule.Report = rpt

        ' Replaces the payment type in place rather than adding a second one, so the vacation call
        ' still sends two parameters with code "02". ToArray makes a new array for each call, so
        ' this change does not alter the array already passed for the regular schedule.
        spParams(1) = New SqlClient.SqlParameter("@criPaymentTypeCode", "02")
        'vacation
        rpt = New CertificateReport_DradaBex_VacationSchedule()
        rpt.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_Schedule", spParams.ToArray())
        rpt.DataMember = "TableName"
        subVacSchedule.Report = rpt

    End Sub

    ''' <summary>
    ''' Runs for each provider footer and picks which memo to show before it loads the fixed fees
    ''' subreport.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

        Dim spParams As New List(Of SqlClient.SqlParameter)
        Dim db As New CAREData.DatabaseUtilities
        Dim rpt As SectionReport

        ' "_RateExceedsRMR" is tested first and wins when both flags are true. In every branch
        ' exactly one memo is visible. For example, if _RateExceedsRMR is True and chkAboveRMR is
        ' checked, txtMemo is hidden and txtMemoOverRMR is shown. CBool throws
        ' InvalidCastException on a value it cannot convert.
        If CBool(Me.Parameters("_RateExceedsRMR").Value) Then
            Me.txtMemo.Visible = Not chkAboveRMR.Checked
            Me.txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf CBool(Me.Parameters("_NonZeroCoPay").Value) Then
            Me.txtMemo.Visible = Not chkNonZeroCoPay.Checked
            Me.txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            ' If neither flag is set, only the standard memo appears.
            Me.txtMemo.Visible = True
            Me.txtMemoOverRMR.Visible = False
        End If

        spParams.Add(New SqlClient.SqlParameter("@criCertificateID", Parameters("@criCertificateID").Value))
        ' Date.Today is read each time the footer formats, so fixed fees follow the current run
        ' date rather than any certificate date.
        spParams.Add(New SqlClient.SqlParameter("@criEffectiveDate", Date.Today))
        'Fixed fees
        rpt = New CertificateReport_FixedFees()
        rpt.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_FixedFees", spParams.ToArray())
        rpt.DataMember = "TableName"
        subFixedFees.Report = rpt

    End Sub

    ''' <summary>
    ''' Adds unbound field names before data is fetched so that controls bound to these names have a
    ''' field to read. Their values must be supplied by other code.
    ''' </summary>
    Private Sub CertificateReport_DradaBex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("FeeRateType")

    End Sub

End Class
