' A section report for a family notice whose data handlers prepare display values before each
' record is rendered. DataInitialize registers calculated field names once, and FetchData then
' runs for each record, reading the raw columns and writing combined or formatted text into those
' fields or back into the source fields. Some steps depend on earlier ones in the same handler, so
' their order matters: the hearing zip is formatted before it is joined to the city and state.
' FetchData also sets the mail checkbox and the given or mailed date text directly.
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These controls are declared WithEvents so handlers can attach to them with Handles clauses,
    ''' but no control in this list is referenced by the two handlers below, which write to report
    ''' fields instead.
    ''' </summary>
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label506 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label507 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line511 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label512 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label524 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPreviousPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label545 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line546 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label571 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TxtCurrentPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label574 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label575 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line576 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label577 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line578 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label579 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label580 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label581 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line582 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label583 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents AgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyFeesPolicy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtLimitedServiceStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtLimitedServiceStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtScheduleEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPrograms As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label544 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs once, before any record is fetched, so every name added here exists as a field by the
    ''' time FetchData assigns to it.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Change_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Fields read in FetchData but not added here, such as CityState, ZipCode and Mailed, are
        ' not registered by this handler.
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

    ''' <summary>
    ''' Runs once for each record, so every value written here is recomputed from that record's
    ''' columns and replaces the previous record's values.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Change_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' For a CityState of "Springfield, IL", the result is "Springfield, IL", then one space,
        ' then whatever FormatField returns for the zip code.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' The agency line joins the street address, the city and state, and the formatted zip,
        ' with a single space between each part.
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & Utilities.FormatField(Fields("AgencyZip").Value, "ZipCode")

        ' The zip is formatted in place and reused later in HearingAgencyCityStateZip, so this
        ' step must stay ahead of that concatenation.
        Fields("HearingAgencyZip").Value = Utilities.FormatField(Fields("HearingAgencyZip").Value, "ZipCode")

        Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' VB Or does not short-circuit, so both columns are converted on every record, and the box
        ' is checked when either one is true.
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)

        ' Both date boxes are cleared first so that a date from an earlier record does not remain
        ' when neither branch below applies.
        GivenDate.Text = ""
        MailedDate.Text = ""
        ' Given takes precedence over mailing: if both Given and Mailed are true, only GivenDate
        ' receives GiveDate and MailedDate stays empty.
        If Fields("Given").Value Then
            GivenDate.Text = Fields("GiveDate").Value
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            ' Both date boxes show the same GiveDate column, and the flags only decide which box
            ' receives it.
            MailedDate.Text = Fields("GiveDate").Value
        End If


        'Nov 2023 ZENROVEX Changes
        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value

        ' A DBNull phone number is turned into an empty string, so the bound text shows nothing
        ' instead of a null value.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        'ZALDEMEX Changes
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value

        ' The "Phone:" prefix is added only when a number is present, so the label never appears
        ' without a value; a present number yields "Phone:" followed directly by the formatted
        ' number, with no space.
        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' Copies the ZALDEMEX contact name into the calculated field that was registered at
        ' initialization. A DBNull name becomes an empty string.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' The fax follows the same pattern as the phone, giving "Fax:" plus the formatted number,
        ' or an empty string for DBNull.
        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

End Class
