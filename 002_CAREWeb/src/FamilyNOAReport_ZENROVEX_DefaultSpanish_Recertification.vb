' Fills a Spanish-language recertification notice built on an ActiveReports section report, driven
' by three report events. At report start it loads the children-schedule subreport from a stored
' procedure keyed by the same @criNOAID parameter, and it can hide a group header. At data
' initialization it registers extra fields. On each record fetch it fills those fields from stored
' columns with formatting and null handling, and it sets the delivery check box and the given or
' mailed date text boxes. Values computed for one field in FetchData are reused by later fields,
' so the order of those steps matters.
Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These are designer-placed controls. The event code below reaches only chckMail, GivenDate,
    ''' MailedDate and SubNOAChildrenScheduleSpanish directly; the rest get their content from the
    ''' layout or bound fields.
    ''' </summary>
    Private WithEvents Label473 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label478 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label532 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label567 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text551 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text558 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label568 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label538 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text542 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label565 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label566 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label544 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubNOAChildrenScheduleSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' These fields are filled in FetchData for each record rather than read as stored values. The
    ''' ZALDEMEX set is kept apart from the non-ZALDEMEX set.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' PrimaryHomePhone, HearingAgencyZip and AppealsContactPhone are read in FetchData and
        ' then overwritten with their formatted value. The other names here receive values built
        ' from other columns.
        Fields.Add("CityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("GivenDate")
        Fields.Add("MailedDate")
        Fields.Add("PrimaryHomePhone")
        Fields.Add("HearingAgencyZip")
        Fields.Add("AppealsContactPhone")

        Fields.Add("HearingAgencyCityStateZip")
        Fields.Add("FormattedAppealsContact")

        Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Fields.Add("FormattedAppealsContact_ZALDEMEX")

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The result is CityState, one space, then whatever FormatField returns for ZipCode under
        ' the "ZipCode" format.
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        ' The value is reformatted in place, so each record's phone passes through FormatField
        ' once before it is displayed.
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' The agency line joins street, city/state and formatted zip, each separated by a single
        ' space.
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("AgencyStreetAddress").Value & " " & Me.Fields("AgencyCityState").Value & " " & Utilities.FormatField(Me.Fields("AgencyZip").Value, "ZipCode")
        ' This must run before the HearingAgencyCityStateZip assignment further down, which
        ' concatenates this already formatted zip.
        Me.Fields("HearingAgencyZip").Value = Utilities.FormatField(Me.Fields("HearingAgencyZip").Value, "ZipCode")
        Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' The box is checked when either delivery flag is true. CBool throws on DBNull, so Mailed
        ' and CertifiedMail must hold real boolean values.
        chckMail.Checked = CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value)
        ' Hand delivery wins over mail. If Given and Mailed are both true, only GivenDate receives
        ' the GiveDate value and MailedDate is left as it was, while chckMail is still checked. If
        ' no flag is true, neither date box is set.
        If Me.Fields("Given").Value Then
            GivenDate.Text = Me.Fields("GiveDate").Value
        ElseIf CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value) Then
            MailedDate.Text = Me.Fields("GiveDate").Value
        End If

        ' Uses the zip that was formatted earlier in this handler, so the hearing line shows the
        ' formatted form.
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value
        ' A missing appeals phone becomes an empty string, so the layout shows nothing instead of
        ' a null value.
        If Me.Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        ' Unlike the non-ZALDEMEX zip, the ZALDEMEX zip is joined exactly as stored, with no ZipCode
        ' formatting.
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value
        If Me.Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then

            ' The "Teléfono:" label is attached only when a number exists, so a null phone leaves
            ' no label standing alone. The label has no space after the colon.
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" & Utilities.FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' The contact name is copied unchanged, or blanked when null, so the bound control always
        ' receives a string.
        If Me.Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' Follows the same pattern as the phone: a "Fax:" prefix plus the formatted number, or an
        ' empty string when the fax is null.
        If Me.Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        ' The email is not formatted; only the "Email:" prefix is added in front of the stored
        ' text.
        If Me.Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim params As New List(Of SqlClient.SqlParameter)
        ' The parent report's own @criNOAID parameter is passed through, so the schedule rows
        ' belong to the same notice being printed.
        params.Add(New SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))
        Dim schedReport As New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule
        Dim data As New CAREData.DatabaseUtilities
        ' The stored procedure runs once per report start, not per record, so one data set serves
        ' every instance of the subreport.
        schedReport.DataSource = data.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", params.ToArray)
        ' DataMember picks the table within the returned DataSet by name, so the procedure's
        ' result table must be named "TableName" for the subreport to find its rows.
        schedReport.DataMember = "TableName"
        ' Attaching the prepared report here, before any section is rendered, makes the subreport
        ' control print this schedule.
        SubNOAChildrenScheduleSpanish.Report = schedReport

        ' When _FirstPageOnly is true, GroupHeader5 is hidden for the whole run, because this runs
        ' once at start rather than per record.
        If Me.Parameters("_FirstPageOnly").Value Then
            Me.GroupHeader5.Visible = False
        End If

    End Sub

End Class
