' Builds a family notice-of-action document as an ActiveReports section report. ReportStart runs
' once and uses the @criNOAID parameter to load the children-schedule subreport and, when
' requested, the fee-projection subreport from stored procedures. It also applies the
' first-page-only layout. DataInitialize adds calculated fields that FetchData then fills for each
' record, so those fields must exist before the first fetch. FetchData rewrites bound values in
' place, including formatted phone and zip, combined city lines, labelled appeals contact lines
' and a decoded signature image. It also shows or hides footers and rate boxes based on that
' record's values and the report parameters.
Imports CAREData
Imports System.Collections.Generic
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindow
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Hidden in ReportStart when the first table returned by the children-schedule procedure has
    ''' no rows.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFT As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader4_25 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Shown for a record only when its HoursText is not empty.
    ''' </summary>
    Private WithEvents GroupFooter4_25 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line151 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtHoursText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Header5_5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' When _FirstPageOnly is set, ReportStart forces a page break after this footer.
    ''' </summary>
    Private WithEvents Footer5_5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Header5_25 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Hidden for any record whose ActionJustification is blank.
    ''' </summary>
    Private WithEvents Footer5_25 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Text367 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtActionJustification As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Before the appeal footer prints, this box's height is set to match txtAgencyPhone.
    ''' </summary>
    Private WithEvents txtAgencyPhoneExt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    ''' <summary>
    ''' Bound and shown only when _ShowFamilyFeeProjection is 1; otherwise it is hidden and gets no
    ''' report.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub AppealDetailFooter_Format(sender As Object, e As EventArgs) Handles AppealDetailFooter.Format

    End Sub

    ''' <summary>
    ''' Registers calculated fields that the data source does not supply. FetchData assigns values
    ''' to most of these names, and a field must be registered here before such an assignment can
    ''' take effect.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindow_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")

        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")

        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("Signature")
    End Sub

    ''' <summary>
    ''' Runs once per data row, before that row's sections render. Values are changed in place, so
    ''' controls bound to these fields show the edited text. Section and control visibility is also
    ''' decided again for each record.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindow_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'Format the Zip Code field and Primary Home Phone field
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        ' The zip is formatted first because CityStateZip, built next, reads the formatted value.
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' Joins the two parts with one space, so CityState "A, B" and ZipCode "12345" give "A, B
        ' 12345".
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Me.Fields("ZipCode").Value
        ' A leading line break makes the text start one line below the top of its box.
        Me.Fields("NOAText").Value = vbCrLf & Me.Fields("NOAText").Value
        ' The break is added before the blank check below. CR and LF count as white space, so an
        ' empty justification still counts as blank and its footer stays hidden.
        Me.Fields("ActionJustification").Value = vbCrLf & Me.Fields("ActionJustification").Value

        ' DBNull.ToString returns an empty string, so a null HoursText also hides the footer.
        If Me.Fields("HoursText").Value.ToString() = "" Then
            GroupFooter4_25.Visible = False
        Else
            GroupFooter4_25.Visible = True
        End If

        'Hide other distribution description if mailed or given
        If Me.Fields("Mailed").Value = True Or Me.Fields("Given").Value = True Or Me.Fields("CertifiedMail").Value = True Then
            txtOtherDistributionDesc.Visible = False
        Else
            txtOtherDistributionDesc.Visible = True
        End If

        'Hide the action justification footer when blank
        If String.IsNullOrWhiteSpace(Me.Fields("ActionJustification").Value) Then
            Footer5_25.Visible = False
        Else
            Footer5_25.Visible = True
        End If

        ' Schedule 1 hides both rate boxes whatever the fee type is. Both boxes are shown again
        ' first, so a box hidden for one record does not stay hidden for later records.
        txtPTRate.Visible = True
        txtFTRate.Visible = True
        If Me.Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtPTRate.Visible = False
            txtFTRate.Visible = False
        End If

        ' Fee type 1 hides the part-time rate box and type 2 hides the full-time box. Both checks
        ' only hide, so after Schedule 1 has hidden both boxes, neither comes back. Any other
        ' value leaves the boxes as set above, while a null or DBNull fee type hides the fee label
        ' and both column labels.
        If Me.Fields("FamilyFeeType").Value IsNot Nothing And Me.Fields("FamilyFeeType").Value IsNot DBNull.Value Then
            If Me.Fields("FamilyFeeType").Value = 1 Then
                txtPTRate.Visible = False
            End If
            If Me.Fields("FamilyFeeType").Value = 2 Then
                txtFTRate.Visible = False
            End If
        Else
            lblFamilyFee.Visible = False
            lblPT.Visible = False
            lblFT.Visible = False
        End If
        If (Me.Fields("Image").Value IsNot DBNull.Value) Then
            ' The data-URI prefix is removed before decoding. A value without that prefix is
            ' decoded as it is. Text that is not valid Base64 throws a FormatException. Only
            ' DBNull skips the decode, and in that case Signature is cleared.
            Me.Fields("Signature").Value = Convert.FromBase64String(Me.Fields("Image").Value.ToString().Replace("data:image/png;base64,", ""))
        Else
            Me.Fields("Signature").Value = Nothing
        End If


        ' Uses the same one-space join as CityStateZip, applied to the hearing agency's city,
        ' state and zip.
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value
        ' A DBNull phone becomes an empty string, so the bound box shows no text instead of a
        ' formatted null.
        If Me.Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        ' This second set of hearing and appeals values is built the same way as the first, except
        ' that each present value below also gets a label prefix.
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value

        If Me.Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then

            ' The label is joined with no space, so a formatted number N shows as "Phone:N";
            ' DBNull gives an empty string and no label.
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Me.Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The contact is copied into the calculated field, and DBNull becomes an empty string.
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If
        If Me.Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            ' Follows the same pattern as the phone line, with a "Fax:" prefix.
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If
        If Me.Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The email address is not formatted, only given an "Email:" prefix.
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindow_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        Dim zenrovexCommandParams As New List(Of SqlClient.SqlParameter)
        zenrovexCommandParams.Add(New SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))
        Dim dt As New DatabaseUtilities()
        Dim dset As DataSet
        dset = dt.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", zenrovexCommandParams.ToArray())
        ' Only the row count of the first returned table decides whether Detail is shown.
        If dset.Tables(0).Rows.Count > 0 Then
            subChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule()
            subChildrenSchedule.Report.DataSource = dset
            ' DataMember names the table inside the DataSet that the subreport reads from.
            subChildrenSchedule.Report.DataMember = "TableName"
        Else
            Detail.Visible = False
        End If

        Dim Children As DataSet
        ' The procedure runs a second time, and the subreport is bound again whatever the row
        ' count, so it has a report and data source even when Detail is hidden.
        Children = dt.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", zenrovexCommandParams.ToArray())
        subChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule()
        subChildrenSchedule.Report.DataSource = Children
        subChildrenSchedule.Report.DataMember = "TableName"

        ' Only the value 1 turns the projection on; any other value hides the subreport.
        If Me.Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            Dim FeeProjection As DataSet
            FeeProjection = dt.ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", zenrovexCommandParams.ToArray())
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection()
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataSource = FeeProjection
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataMember = "TableName"
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If

        ' When this is True, a page break follows Footer5_5 and both footers named below are
        ' hidden; otherwise all three keep their designed settings.
        If Me.Parameters("_FirstPageOnly").Value = True Then
            Footer5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            AppealDetailFooter.Visible = False
            GroupFooter2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs just before the appeal footer prints, setting the extension box to the phone box's
    ''' current height so both boxes share one height.
    ''' </summary>
    Private Sub AppealDetailFooter_BeforePrint(ByVal sender As Object, ByVal e As EventArgs) Handles AppealDetailFooter.BeforePrint
        Me.txtAgencyPhoneExt.Height = Me.txtAgencyPhone.Height

    End Sub

End Class
