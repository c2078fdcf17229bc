' Formats database values for one section report and decides which controls show them.
' DataInitialize runs first and registers the extra field names. FetchData then runs for each
' record: it reads raw fields, writes formatted versions back into the Fields collection, and sets
' the mail checkbox and the two date boxes directly. Some fields are overwritten in place, so the
' order of the steps inside FetchData decides whether a later line sees raw or formatted text.
' ReportStart runs once and can hide a group header based on a report parameter.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Only chckMail, GivenDate and MailedDate among these controls are assigned in this code; the
    ''' other declarations let the report's controls be reached from the class by name.
    ''' </summary>
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label473 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label475 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label477 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label478 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label479 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label532 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text626 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs once, before any record is fetched, so FetchData can assign these names as calculated
    ''' fields on every row.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Termination_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize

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
    ''' Runs once per record, and each assignment uses that record's values. HearingAgencyZip is
    ''' formatted in place before it is concatenated into HearingAgencyCityStateZip, so moving those
    ''' lines would put the raw zip into the combined text.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Termination_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The city/state text and the formatted zip are joined by one space; for example,
        ' "Springfield, IL" becomes "Springfield, IL " followed by whatever FormatField returns
        ' for the zip under the "ZipCode" format.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' Overwrites the raw phone value in the same field, so any later read of PrimaryHomePhone
        ' gets the formatted text.
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' set group header field for Agency City and State
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & Utilities.FormatField(Fields("AgencyZip").Value, "ZipCode")

        ' Formatting in place means the combined hearing-agency line built later already contains
        ' the formatted zip.
        Fields("HearingAgencyZip").Value = Utilities.FormatField(Fields("HearingAgencyZip").Value, "ZipCode")

        ' update format for the appeals contact phone 
        Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        'Set Given or Mailed NOA
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)

        'Set Given Date
        GivenDate.Text = ""
        ' Both boxes are cleared on every record, so a date from the previous row never stays
        ' behind when none of the branches below assigns one.
        MailedDate.Text = ""
        ' The flag is used directly as the If condition and relies on implicit Boolean conversion,
        ' while the Mailed and CertifiedMail flags below go through CBool.
        If Fields("Given").Value Then
            ' Given takes precedence over Mailed or CertifiedMail. The one GiveDate value fills
            ' only one of the two date boxes. When none of the three flags is set, both boxes
            ' stay blank.
            GivenDate.Text = CType(Fields("GiveDate").Value, String)
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            MailedDate.Text = CType(Fields("GiveDate").Value, String)
        End If

        ' Reads the zip value that was formatted in place earlier in this handler.
        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value

        ' A DBNull phone becomes an empty string, so the bound control shows nothing rather than a
        ' null.
        If (Fields("AppealsContactPhone").Value IsNot DBNull.Value) Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        ' Unlike the non-suffixed version, this zip is concatenated as it came from the data, with
        ' no "ZipCode" formatting.
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value

        ' Each _ZALDEMEX contact value follows one pattern: a present value is replaced in place
        ' by a label plus the value, with no space after the colon, and DBNull becomes "". The
        ' label therefore never appears without a value.
        If (Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value) Then
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If (Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value) Then
            ' The contact goes into a separate added field, so AppealsContact_ZALDEMEX itself is left
            ' unchanged.
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' For a present fax number, the field becomes "Fax:" followed by the FormatField
        ' "PhoneNumber" result; a DBNull fax becomes an empty string.
        If (Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value) Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If (Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value) Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any data is processed, so hiding the header here applies to the whole run
    ''' and not to individual records.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Termination_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart

        ' The parameter value is used directly as a Boolean; when it is false, the header keeps
        ' the visibility set in the layout.
        If Parameters("_FirstPageOnly").Value Then
            GroupHeader5.Visible = False
        End If

    End Sub

End Class
