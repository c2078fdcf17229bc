' Builds a Spanish-language denial notice as a section report. At ReportStart it hides a group
' header when the first-page-only parameter is set. DataInitialize registers the calculated
' fields, and FetchData writes to them for each record. FetchData joins address parts, formats zip
' and phone values, and fills the delivery checkbox and date boxes. It also swaps DBNull
' appeals-office values for empty strings or prefixed labels, so the bound text boxes print either
' a labelled value or nothing.
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text558 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label560 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    ''' Registers the calculated fields that FetchData assigns. They must exist in the Fields
    ''' collection before FetchData runs, because FetchData looks each one up by name.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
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

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins city/state and the zip formatted by FormatField with a single space, so the output
        ' reads as city/state followed by the formatted zip.
        Me.Fields.Item("CityStateZip").Value = Me.Fields.Item("CityState").Value & " " & Utilities.FormatField(Me.Fields.Item("ZipCode").Value, "ZipCode")
        Me.Fields.Item("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields.Item("PrimaryHomePhone").Value, "PhoneNumber")
        ' Despite its name, this field also begins with the street address. The three parts are
        ' joined with single spaces, and only the zip is formatted.
        Me.Fields.Item("AgencyCityStateZip").Value = Me.Fields.Item("AgencyStreetAddress").Value & " " & Me.Fields.Item("AgencyCityState").Value & " " & Utilities.FormatField(Me.Fields.Item("AgencyZip").Value, "ZipCode")
        ' HearingAgencyZip is overwritten with its formatted form here. The hearing-agency
        ' city/state/zip line built later therefore picks up the formatted zip.
        Me.Fields.Item("HearingAgencyZip").Value = Utilities.FormatField(Me.Fields.Item("HearingAgencyZip").Value, "ZipCode")
        Me.Fields.Item("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields.Item("AppealsContactPhone").Value, "PhoneNumber")

        ''''''''Mark checkboxes''''''''''''''''''''
        chckMail.Checked = Me.Fields.Item("Mailed").Value Or Me.Fields.Item("CertifiedMail").Value
        ' Given takes priority over mailing. When Given is true, the GiveDate value goes only to
        ' GivenDate. When it is false and the notice was mailed or sent certified, the same
        ' GiveDate value goes to MailedDate. When neither holds, this code sets neither date box.
        If Me.Fields.Item("Given").Value Then
            GivenDate.Text = Me.Fields.Item("GiveDate").Value
        Else
            If Me.Fields.Item("Mailed").Value Or Me.Fields.Item("CertifiedMail").Value Then
                MailedDate.Text = Me.Fields.Item("GiveDate").Value
            End If
        End If

        'Combine appeals office contact city, state, zip
        Me.Fields.Item("HearingAgencyCityStateZip").Value = Me.Fields.Item("HearingAgencyCityState").Value & " " & Me.Fields.Item("HearingAgencyZip").Value

        ' A DBNull phone becomes an empty string, so the appeals contact phone prints blank
        ' instead of failing to format.
        If Not Me.Fields.Item("AppealsContactPhone").Value Is DBNull.Value Then
            Me.Fields.Item("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields.Item("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsContactPhone").Value = ""
        End If

        ' The ZALDEMEX zip is joined as stored, without being passed through FormatField.
        Me.Fields.Item("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields.Item("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields.Item("HearingAgencyZip_ZALDEMEX").Value

        ' The "Teléfono:" prefix is added only when a phone is present. A missing phone therefore
        ' prints nothing at all, not a bare label.
        If Not Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value Is DBNull.Value Then
            Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" & Utilities.FormatField(Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' Copying into a separate field leaves AppealsContact_ZALDEMEX unchanged and gives the text
        ' box an empty string instead of DBNull.
        If Not Me.Fields.Item("AppealsContact_ZALDEMEX").Value Is DBNull.Value Then
            Me.Fields.Item("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields.Item("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields.Item("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' The fax number follows the same rule as the phone: it is formatted as a phone number and
        ' labelled "Fax:" only when present, and otherwise replaced with an empty string.
        If Not Me.Fields.Item("AppealsFax_ZALDEMEX").Value Is DBNull.Value Then
            Me.Fields.Item("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.Fields.Item("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields.Item("AppealsFax_ZALDEMEX").Value = ""
        End If

        ' The email address is not formatted. It is only labelled with "Email:" when present, and
        ' otherwise set to an empty string.
        If Not Me.Fields.Item("AppealsEmail_ZALDEMEX").Value Is DBNull.Value Then
            Me.Fields.Item("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields.Item("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields.Item("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    ''' <summary>
    ''' ReportStart runs once before any records are fetched. A layout change made here applies to
    ''' the whole run.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When the _FirstPageOnly parameter is true, GroupHeader5 is hidden, so none of that
        ' section's content prints for any record.
        If Me.Parameters.Item("_FirstPageOnly").Value Then
            GroupHeader5.Visible = False
        End If
    End Sub
End Class
