' A partial ActiveReports section report that declares its controls and turns raw record fields
' into display text. DataInitialize registers the calculated field names once. FetchData then runs
' for each record, joining address parts, formatting phone and zip values through
' Utilities.FormatField, and filling date text boxes and a mail check box. The ZALDEMEX contact
' values get label prefixes, or an empty string when the source is DBNull. ReportStart reads the
' _FirstPageOnly parameter before any record is fetched and may hide a group header for the whole
' run.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document.Section.Paragraph
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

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
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label339 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label593 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label594 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Checked for each record in FetchData when the record was mailed by either regular or
    ''' certified mail.
    ''' </summary>
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs before any FetchData call, so every name that FetchData assigns as a calculated field
    ''' already exists in the Fields collection.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("GivenDate")
        Me.Fields.Add("MailedDate")
        Me.Fields.Add("PrimaryHomePhone")
        Me.Fields.Add("HearingAgencyZip")
        Me.Fields.Add("AppealsContactPhone")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")

        ' The ZALDEMEX pair is filled for each record alongside the unsuffixed fields, from its
        ' own ZALDEMEX source columns.
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Joins parts with a single space, so a null CityState still leaves a leading space before
        ' the formatted zip.
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' Street, city/state and formatted zip end up on one line, each separated by one space.
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("AgencyStreetAddress").Value & " " & Me.Fields("AgencyCityState").Value & " " & Utilities.FormatField(Me.Fields("AgencyZip").Value, "ZipCode")
        Me.Fields("HearingAgencyZip").Value = Utilities.FormatField(Me.Fields("HearingAgencyZip").Value, "ZipCode")
        Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' CBool on a DBNull value throws, so Mailed and CertifiedMail must hold Boolean values for
        ' every record.
        chckMail.Checked = CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value)
        ' Given wins over mailing: with Given False, Mailed False and CertifiedMail True, GiveDate
        ' goes to MailedDate and GivenDate is not set; with all three False, neither box is set.
        If Me.Fields("Given").Value Then
            GivenDate.Text = Me.Fields("GiveDate").Value
        Else
            If (CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value)) Then
                MailedDate.Text = Me.Fields("GiveDate").Value
            End If
        End If

        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value
        ' A null phone becomes an empty string, so the text box prints nothing for that record.
        If (Me.Fields("AppealsContactPhone").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value
        If (Me.Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value) Then
            ' The prefix has no trailing space, so the phone text follows the colon directly; null
            ' gives an empty string, so no bare label prints.
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" + Utilities.FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If
        ' FormattedAppealsContact_ZALDEMEX is a declared calculated field, so every record sets it,
        ' even if only to an empty string. This keeps a value from an earlier record from carrying
        ' over.
        If (Me.Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If
        ' Same pattern as the phone: a "Fax:" prefix on the formatted number, or empty on DBNull,
        ' overwriting the source field in place.
        If (Me.Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" + Utilities.FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If
        ' The address is kept as stored; only the "Email:" prefix is added.
        If (Me.Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs once before data is read, so the visibility choice holds for every page of the run.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

        ' Only a true value hides the header; nothing here sets it back to visible, so otherwise
        ' it keeps its designed visibility.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            Me.GroupHeader5.Visible = False
        End If

    End Sub

End Class
