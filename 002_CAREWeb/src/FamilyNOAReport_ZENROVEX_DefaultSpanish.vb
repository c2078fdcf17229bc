' Builds a Spanish-language family notice-of-action report on GrapeCity ActiveReports. ReportStart
' runs before any record is fetched: it calls stored procedures keyed by the @criNOAID parameter,
' attaches the children-schedule and fee-projection subreports, and hides sections the parameters
' rule out. DataInitialize registers unbound fields. FetchData then runs for each record,
' formatting values, composing address and appeals-contact text into those fields, and switching
' individual controls and group headers on or off.
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Unbound fields that FetchData writes composed values into, such as the joined
        ' city/state/zip lines and the decoded signature image bytes.
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")
        Me.Fields.Add("Signature")

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        '
        ' Format incoming data
        '
        Me.Fields.Item("ZipCode").Value = Utilities.FormatField(Me.Fields.Item("ZipCode").Value, "ZipCode")
        Me.Fields.Item("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields.Item("PrimaryHomePhone").Value, "PhoneNumber")

        ' Add a line break between header and actual content
        Me.Fields.Item("NOAText").Value = vbNewLine & Me.Fields.Item("NOAText").Value
        Me.Fields.Item("ActionJustification").Value = vbNewLine & Me.Fields.Item("ActionJustification").Value


        lblHourly.Text = Me.Fields.Item("FeeRateTypeSpanish").Value & ":"

        ' Text200 prints only when the OtherDistribution flag is true.
        If Me.Fields.Item("OtherDistribution").Value = False Then
            Text200.Visible = False

        Else
            Text200.Visible = True
        End If

        ' The notice date shows when any of the delivery flags is set.
        If Me.Fields.Item("Mailed").Value = True Or Me.Fields.Item("CertifiedMail").Value Or Me.Fields.Item("Given").Value = True Then
            txtNOADate.Visible = True

        Else
            txtNOADate.Visible = False

        End If

        If (String.IsNullOrWhiteSpace(Me.Fields.Item("ActionJustification").Value)) Then
            GroupHeader7.Visible = False

        Else
            GroupHeader7.Visible = True
        End If

        ' Convert.ToString turns a DBNull or Nothing value into an empty string, so a missing
        ' value hides the hours section just as an empty one does. ReportStart may already have
        ' hidden this header when there are no schedule rows.
        If Convert.ToString(Me.Fields.Item("HoursText").Value) = "" Then
            GroupHeader3.Visible = False
        End If

        ' When _FamilyFeeSchedule is 1, both per-day fee boxes are hidden no matter what
        ' FamilyFeeType holds.
        If Me.Parameters.Item("_FamilyFeeSchedule").Value = 1 Then
            txtPScDay.Visible = False
            txtPVacDay.Visible = False
        End If

        ' With a fee type present, type 1 hides only txtPScDay and type 2 hides only txtPVacDay.
        ' With no fee type, the fee labels and both boxes are hidden.
        If Not (Me.Fields.Item("FamilyFeeType").Value Is Nothing) And Not (Me.Fields.Item("FamilyFeeType").Value Is DBNull.Value) Then

            If Me.Fields.Item("FamilyFeeType").Value = 1 Then

                txtPScDay.Visible = False

            End If

            If Me.Fields.Item("FamilyFeeType").Value = 2 Then

                txtPVacDay.Visible = False

            End If
        Else

            lblFamilyFee.Visible = False
            lblPTDaily.Visible = False
            lblFTDaily.Visible = False

            txtPScDay.Visible = False
            txtPVacDay.Visible = False

        End If

        If Me.Fields.Item("Image").Value IsNot DBNull.Value Then
            ' The image is stored as a PNG data URL, so the prefix is removed and the remaining
            ' base64 text is decoded into bytes for the Signature field.
            Me.Fields.Item("Signature").Value = Convert.FromBase64String(Me.Fields.Item("Image").Value.ToString().Replace("data:image/png;base64,", ""))

        End If

        ' Joins the two parts with a single space, giving a city/state line followed by the zip.
        Me.Fields.Item("HearingAgencyCityStateZip").Value = Me.Fields.Item("HearingAgencyCityState").Value & " " & Me.Fields.Item("HearingAgencyZip").Value

        If Me.Fields.Item("AppealsContactPhone").Value IsNot DBNull.Value Then
            Me.Fields.Item("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields.Item("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsContactPhone").Value = ""
        End If

        '
        ' ZENROVEX Information
        '

        Me.Fields.Item("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields.Item("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields.Item("HearingAgencyZip_ZALDEMEX").Value

        If Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The label prefix is added only when a phone number exists, so a missing number
            ' prints nothing rather than a bare label. Fax and email below follow the same
            ' pattern.
            Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" + Utilities.FormatField(Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Me.Fields.Item("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields.Item("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields.Item("AppealsContact_ZALDEMEX").Value

        Else
            Me.Fields.Item("FormattedAppealsContact_ZALDEMEX").Value = ""

        End If

        If Me.Fields.Item("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields.Item("AppealsFax_ZALDEMEX").Value = "Fax:" + Utilities.FormatField(Me.Fields.Item("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Me.Fields.Item("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields.Item("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields.Item("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields.Item("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub GroupHeader10_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader10.BeforePrint

        ' Gives the extension box the same height as the phone box so the two print at matching
        ' heights.
        txtAgencyPhoneExt.Height = txtAgencyPhone.Height

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim mySqlParameterList As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)()
        Dim myDatabaseUtilities As DatabaseUtilities = New DatabaseUtilities
        ' The same parameter list is reused for both stored procedure calls below.
        mySqlParameterList.Add(New SqlParameter("@criNOAID", Me.Parameters.Item("@criNOAID").Value))

        Dim schedDS As DataSet = myDatabaseUtilities.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", mySqlParameterList.ToArray)
        Dim rowCount As Integer = schedDS.Tables(0).Rows.Count
        Dim schedReport As New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule
        ' When the schedule query returns no rows, the subreport is left unbound and both schedule
        ' headers are hidden.
        If rowCount > 0 Then
            subChildrenScheduleSpanish.Report = schedReport
            subChildrenScheduleSpanish.Report.DataSource = schedDS
            subChildrenScheduleSpanish.Report.DataMember = "TableName"
        Else
            GroupHeader2.Visible = False
            GroupHeader3.Visible = False

        End If

        ' The fee projection subreport is queried and bound only when _ShowFamilyFeeProjection is
        ' 1. Otherwise it is hidden and no query runs.
        If Me.Parameters.Item("_ShowFamilyFeeProjection").Value = 1 Then
            Dim projDS As DataSet = myDatabaseUtilities.ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", mySqlParameterList.ToArray)

            Dim projReport As New FamilyNOAReport_FeeProjection
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = projReport
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataSource = projDS
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataMember = "TableName"
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If

        ' For a first-page-only run, the page break at GroupHeader8 is turned off and the two
        ' headers after it are hidden.
        If (Me.Parameters.Item("_FirstPageOnly").Value = True) Then
            GroupHeader8.NewPage = False
            GroupHeader9.Visible = False
            GroupHeader10.Visible = False

        End If
    End Sub

End Class
