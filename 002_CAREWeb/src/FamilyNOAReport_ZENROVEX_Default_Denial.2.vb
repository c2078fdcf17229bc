' Builds the display values for a section report from each fetched data record, covering the
' client and agency addresses, phone numbers, how the notice was delivered, and the hearing and
' appeals contact details. DataInitialize registers the calculated fields before any data is read.
' FetchData then runs once per record, filling those fields from the bound fields and setting some
' controls directly. ReportStart runs before both and uses a report parameter to hide one group
' header. Several fields are overwritten in place, so each FetchData step depends on the steps
' before it having run.
Imports GrapeCity.ActiveReports
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Denial
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Text648 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text652 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub FamilyNOAReport_ZENROVEX_Default_Denial_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' These names must be registered here, before FetchData runs, because FetchData assigns to
        ' them by name for every record.
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("GivenDate")
        Me.Fields.Add("MailedDate")
        Me.Fields.Add("PrimaryHomePhone")
        Me.Fields.Add("HearingAgencyZip")
        Me.Fields.Add("AppealsContactPhone")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_Default_Denial_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Joins the city/state text and the formatted zip with one space, giving for example
        ' "CityState ZIP".
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' Street, city/state and zip are joined with single spaces, so the agency address prints
        ' on one line.
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("AgencyStreetAddress").Value & " " & Me.Fields("AgencyCityState").Value & " " & Utilities.FormatField(Me.Fields("AgencyZip").Value, "ZipCode")
        ' The zip is formatted in place, so the hearing address built further down gets the
        ' formatted value rather than the raw one.
        Me.Fields("HearingAgencyZip").Value = Utilities.FormatField(Me.Fields("HearingAgencyZip").Value, "ZipCode")
        Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' The box is ticked when either Mailed or CertifiedMail is true. For example, Mailed False
        ' with CertifiedMail True still ticks it.
        chckMail.Checked = CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value)

        ' Given takes precedence over Mailed, so at most one of GivenDate and MailedDate is
        ' filled. Both read their text from the same GiveDate field.
        If Me.Fields("Given").Value Then
            GivenDate.Text = Me.Fields("GiveDate").Value
        ElseIf CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value) Then
            MailedDate.Text = Me.Fields("GiveDate").Value
        End If
        'NOA ZALDEMEX
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value

        ' By this point the phone has already been through FormatField above. This block passes it
        ' through again when present and stores an empty string when it is DBNull.
        If Me.Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        ' Unlike the non-ZALDEMEX address, this zip is joined as stored, without FormatField.
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value

        ' The "Phone:" label is added only when a number exists, so a missing ZALDEMEX contact prints
        ' as blank instead of a bare label. The fax and email blocks below follow the same rule.
        If Me.Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Me.Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            ' Copies the contact into a separate calculated field, so DBNull becomes an empty
            ' string without changing the bound field.
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        If Me.Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Me.Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            ' Uses + for the join, while the phone and fax blocks use &. Either way the prefix is
            ' added only because the value is known to be non-null here.
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_Default_Denial_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When _FirstPageOnly is true, GroupHeader5 is hidden for the whole run, because this
        ' check happens once at report start rather than per record.
        If Me.Parameters("_FirstPageOnly").Value Then
            GroupHeader5.Visible = False
        End If

    End Sub

End Class
