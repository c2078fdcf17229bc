' Fills a notice report's computed fields for each record and decides which section prints.
' DataInitialize registers the extra field names, which must exist before FetchData writes to
' them. FetchData then runs once per record: it joins city, state and zip pieces, formats zip
' codes and phone numbers through Utilities.FormatField, and routes the single GiveDate value into
' either the given-date box or the mailed-date box. ReportStart reads the _FirstPageOnly parameter
' once and hides GroupHeader5 when it is set. Null ZALDEMEX contact values become empty strings,
' so their labels never print alone.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_Default_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label471 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label473 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label475 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label477 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label478 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label532 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text616 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Not bound to a field; FetchData sets its Checked state for each record from the Mailed and
    ''' CertifiedMail flags.
    ''' </summary>
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' GivenDate and MailedDate are filled in code, and at most one of them holds a date for any
    ''' record.
    ''' </summary>
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs once, before any record is fetched, so every name added here is available as a field
    ''' when FetchData first assigns it.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_DelinquentFees_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("GivenDate")
        Fields.Add("MailedDate")
        Fields.Add("PrimaryHomePhone")
        Fields.Add("HearingAgencyZip")
        Fields.Add("AppealsContactPhone")
        Fields.Add("HearingAgencyCityStateZip")
        Fields.Add("FormattedAppealsContact")

        ' These two fields hold the ZALDEMEX variants, kept apart from the plain hearing and
        ' contact fields built from other source columns.
        Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Fields.Add("FormattedAppealsContact_ZALDEMEX")

    End Sub

    ''' <summary>
    ''' Runs once per record after its source values are loaded. Later steps read fields rewritten
    ''' earlier in this method, so the order of assignments matters.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_DelinquentFees_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & Utilities.FormatField(Fields("AgencyZip").Value, "ZipCode")
        ' Must run before the HearingAgencyCityStateZip line below, so that the combined hearing
        ' line carries the zip in its formatted form.
        Fields("HearingAgencyZip").Value = Utilities.FormatField(Fields("HearingAgencyZip").Value, "ZipCode")
        Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        ' Either flag is enough to tick the box. For example, Mailed False and CertifiedMail True
        ' gives Checked True.
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)


        ' Both boxes are cleared for each record, so a date from the previous record cannot stay
        ' on screen when this record has none.
        GivenDate.Text = ""
        MailedDate.Text = ""
        ' Given takes precedence. With Given True and Mailed True, only GivenDate gets the date.
        ' With Given False and CertifiedMail True, MailedDate gets it. A null GiveDate leaves both
        ' boxes blank.
        If CBool(Fields("Given").Value) And Not Fields("GiveDate").Value Is DBNull.Value Then
            GivenDate.Text = CStr(Fields("GiveDate").Value)
        ElseIf (CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)) And Not Fields("GiveDate").Value Is DBNull.Value Then
            MailedDate.Text = CStr(Fields("GiveDate").Value)
        End If

        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value
        ' A null phone is replaced by an empty string rather than passed to FormatField, so the
        ' bound box prints nothing.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else

            Fields("AppealsContactPhone").Value = ""

        End If
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value
        ' Each ZALDEMEX phone, fax and email value carries its own "Phone:", "Fax:" or "Email:"
        ' prefix. A null value becomes an empty string, so no bare prefix prints without a value
        ' after it.
        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The prefix is joined with no space. A formatted number therefore prints directly
            ' after "Phone:".
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else

            Fields("AppealsContactPhone_ZALDEMEX").Value = ""

        End If

        ' FormattedAppealsContact_ZALDEMEX is set for every record, either to the contact or to an
        ' empty string. A null from one record is never shown as a stale value.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else

            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""

        End If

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

    Private Sub FamilyNOAReport_ZENROVEX_Default_DelinquentFees_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' ReportStart runs once per run, so a true _FirstPageOnly hides GroupHeader5 for every
        ' record, not just the first.
        If Parameters("_FirstPageOnly").Value Then
            GroupHeader5.Visible = False
        End If
    End Sub

End Class
