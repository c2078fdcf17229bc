' Fills a Spanish-language approval notice for a family, with one pass per record. The layout
' controls are declared as fields so the handlers can set them directly. At ReportStart the code
' loads a children-schedule subreport through a stored procedure keyed by the report's @criNOAID
' parameter, and can hide a group header for first-page-only output. DataInitialize then registers
' the extra field names that FetchData fills for each record with formatted address, phone, fax,
' email and contact text. ActiveReports raises ReportStart, then DataInitialize, then FetchData
' for each row, so the fields exist before FetchData assigns them.
Imports CAREData
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so the event handlers below can address them by
    ''' name; FetchData sets chckMail, and ReportStart assigns SubNOAChildrenScheduleSpanish.
    ''' </summary>
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label532 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label548 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text551 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text558 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label560 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label538 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text542 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents NOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label556 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubNOAChildrenScheduleSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label544 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region "Event Handlers"
    ''' <summary>
    ''' Runs once before any record is fetched. It adds each field name that FetchData writes, so
    ''' those assignments target a field that exists in the report's Fields collection.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        'Adding Additional Fields used in layout
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("GivenDate")
        Me.Fields.Add("MailedDate")
        Me.Fields.Add("PrimaryHomePhone")
        Me.Fields.Add("HearingAgencyZip")
        Me.Fields.Add("AppealsContactPhone")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact") ' JJJ-1222
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")

    End Sub

    ''' <summary>
    ''' Runs once per data record and rewrites display values in place, so each record's Fields
    ''' reflect its own data.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Joins the city/state text and the formatted zip with one space, giving the single line
        ' shown under the street address.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' Builds the agency's full address line from three values (street, city/state, formatted
        ' zip), each separated by a single space.
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & Utilities.FormatField(Fields("AgencyZip").Value, "ZipCode")
        ' The hearing agency zip is formatted here, before the hearing address line built further
        ' down reads it. That line therefore shows the formatted zip, and moving this step below
        ' it would print the raw value.
        Fields("HearingAgencyZip").Value = Utilities.FormatField(Fields("HearingAgencyZip").Value, "ZipCode")
        Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' The mail checkbox is ticked when either the Mailed flag or the CertifiedMail flag is
        ' true, so certified delivery counts as mailed.
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)

        ' Given takes precedence over mailing: a record that is both given and mailed shows the
        ' GiveDate value only in the GivenDate box. When neither is set, both date boxes keep
        ' whatever text they already had.
        If Fields("Given").Value Then
            GivenDate.Text = Fields("GiveDate").Value
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            MailedDate.Text = Fields("GiveDate").Value
        End If


        'Setting Hearing Agency Address for EN and ZALDEMEX
        '-----Start JJJ-933 Validating Hearing Agency Phone Number-----
        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value

        ' A null phone becomes an empty string rather than DBNull, so the bound text box prints
        ' nothing for that record.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        '-----Start JJJ-1172 - All Programs - NOA - Spanish - Update Hearing Agency Phone # Text-----
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value

        ' The Spanish label "Teléfono:" is attached only when a number exists, so a missing phone
        ' leaves no label standing alone on the notice.
        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" & Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If
        ' The copy into a separate field means the layout binds to
        ' FormattedAppealsContact_ZALDEMEX, which is always a string, even when the source contact
        ' is null.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' Same pattern as the phone: the "Fax:" prefix plus the formatted number, or empty text
        ' when there is no fax.
        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        ' The email address is not run through FormatField; it is only given the "Email:" prefix,
        ' or replaced with empty text when null.
        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If


        '----- JJJ-933 End -----
    End Sub

    ''' <summary>
    ''' Runs before data initialization. The subreport's data is fetched here once per report run,
    ''' not once per record.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' JJJ-1121 NOA Integrate Children Schedule
        ' Running sub report for children with schedule 
        Dim params As New List(Of SqlParameter)
        ' The NOA identifier comes from the parent report's own @criNOAID parameter. The child
        ' schedule therefore always matches the same notice as the main report.
        params.Add(New SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))
        Dim _childrenSpanishScheduleReport As SectionReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule
        ' The stored procedure's results become the subreport's data source, which is read before
        ' the main report renders.
        _childrenSpanishScheduleReport.DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", params.ToArray())
        ' DataMember picks the table named "TableName" from the returned data set; if the table
        ' had any other name, the subreport would find no rows.
        _childrenSpanishScheduleReport.DataMember = "TableName"
        ' Attaching the built report to the SubReport control makes the schedule render inside the
        ' main layout wherever that control is placed.
        Me.SubNOAChildrenScheduleSpanish.Report = _childrenSpanishScheduleReport

        ' When the _FirstPageOnly parameter is true, GroupHeader5 is hidden, so its content drops
        ' out of the rendered notice; when it is false the header stays visible.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            GroupHeader5.Visible = False
        End If
    End Sub
#End Region
End Class
