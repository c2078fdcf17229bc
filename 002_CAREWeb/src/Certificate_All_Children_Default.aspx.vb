' Sets the visibility of this section report's controls from report parameters and bound field
' values. At ReportStart, before any section is formatted, it creates the text subreport and makes
' the report-wide choices: whether the stop-date controls show, and whether the certificate or
' agreement labels are used. Each time the group footer is formatted, it chooses which memo to
' show and whether the paid-by controls appear, so these can differ from group to group.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateFamilyAllChildrenReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Declared WithEvents so the subreport's ReportEnd handler below is attached once ReportStart
    ''' assigns the instance.
    ''' </summary>
    Private WithEvents certificateTextSubreport As SectionReport

    Private Sub CertificateFamilyAllChildrenReport_Default_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' Create subreports
        certificateTextSubreport = New CertificateReport_Text()

        ' Set visibility of the stop date label, field, and line
        If CBool(Parameters("_CertificateHideScheduleStop").Value) Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' Only a title value of exactly 1 selects the certificate labels. Any other value, such as
        ' 0 or 2, falls through to the agreement labels. Convert.ToByte throws if the value is not
        ' numeric or lies outside 0 to 255.
        If Convert.ToByte(Parameters("_ReportTitle").Value) = 1 Then
            lblCertificate.Visible = True
            lblCertificateNontransferrable.Visible = True
            lblCertificateRedeemable.Visible = True
            lblAgreement.Visible = False
            lblAgreementNontransferrable.Visible = False
            lblAgreementRedeemable.Visible = False
            ' Returning here skips the agreement branch below, so only one label set is visible.
            Return
        End If
        lblCertificate.Visible = False
        lblCertificateNontransferrable.Visible = False
        lblCertificateRedeemable.Visible = False
        lblAgreement.Visible = True
        lblAgreementNontransferrable.Visible = True
        lblAgreementRedeemable.Visible = True
    End Sub

    Private Sub GroupIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupIDFooter.Format
        ' Set visibility of Parent Notice and over RMR Memo
        If CBool(Parameters("_RateExceedsRMR").Value) Then
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf CBool(Parameters("_NonZeroCoPay").Value) Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' If there are no registration materials, hide defaults
        If Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        Else
            lblPaidByAgency.Visible = True
            chkPaidByAgency.Visible = True
            lblPaidByParent.Visible = True
            chkPaidByParent.Visible = True
        End If
    End Sub

    Private Sub rpt_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles certificateTextSubreport.ReportEnd

    End Sub
End Class
