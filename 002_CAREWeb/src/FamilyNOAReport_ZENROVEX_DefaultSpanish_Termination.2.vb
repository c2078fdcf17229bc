' Prepares one notice report per record by building display fields and setting a few controls
' directly. DataInitialize registers the extra fields, and FetchData then fills them for each
' record. FetchData formats the client, agency and hearing addresses, the phone numbers and the
' appeals contact lines. It also decides which delivery date box gets the date, using the Given,
' Mailed and CertifiedMail flags. ReportStart can hide a group header when the first-page-only
' parameter is set.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label478 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds the fields that FetchData assigns. Several of them, such as PrimaryHomePhone,
    ''' HearingAgencyZip and AppealsContactPhone, are also read in FetchData as source values and
    ''' then overwritten with their formatted text.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("GivenDate")
        Fields.Add("MailedDate")
        Fields.Add("PrimaryHomePhone")
        Fields.Add("HearingAgencyZip")
        Fields.Add("AppealsContactPhone")
        Fields.Add("HearingAgencyCityStateZip")
        Fields.Add("FormattedAppealsContact_ZALDEMEX")
    End Sub

    ''' <summary>
    ''' Runs once per record. The order of steps matters because later lines read fields that
    ''' earlier lines have already rewritten.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination_FetchData(ByVal sender As System.Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        'Client address
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        ' Replaces the raw phone value with its formatted form in the same field, so the layout
        ' shows only the formatted number.
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        'Agency address
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & Utilities.FormatField(Fields("AgencyZip").Value, "ZipCode")

        ' The zip is formatted in place here, before the hearing city/state/zip line is built from
        ' it further down, so the combined line uses the formatted zip.
        Fields("HearingAgencyZip").Value = Utilities.FormatField(Fields("HearingAgencyZip").Value, "ZipCode")

        'Phone numbers

        Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        'File delivery methods
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)

        ' Both date boxes are cleared first so that a date from a previous record cannot remain
        ' when the current record is neither given nor mailed.
        GivenDate.Text = ""
        MailedDate.Text = ""
        ' Given takes precedence, and both branches show the same GiveDate value. For example,
        ' with Given=True and Mailed=True, GivenDate shows the date and MailedDate stays empty.
        ' With Given=False and CertifiedMail=True, only MailedDate shows it.
        If Fields("Given").Value Then
            GivenDate.Text = Fields("GiveDate").Value
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            MailedDate.Text = Fields("GiveDate").Value
        End If

        ' Joins the hearing city/state and the zip already formatted above, separated by a single
        ' space.
        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value

        ' The phone number is prefixed with the Spanish label "Teléfono:" with no space after the
        ' colon. A DBNull value becomes an empty string, so no bare label is printed.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = "Teléfono:" & Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        ' Copies the contact into its own display field, turning DBNull into an empty string so
        ' the text box renders blank.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' Rewrites the fax field in place as "Fax:" plus the formatted number, or as empty text
        ' when it is DBNull.
        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The email is prefixed with "Email:" in place, and an empty string stands in for
            ' DBNull.
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If
    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The _FirstPageOnly parameter value is converted implicitly to Boolean. When it is true,
        ' GroupHeader5 is hidden once at report start, and nothing here makes it visible again.
        If Parameters("_FirstPageOnly").Value Then
            Me.GroupHeader5.Visible = False
        End If
    End Sub

End Class
