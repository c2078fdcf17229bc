' Lays out and fills a section report for a family recertification notice, with a nested
' children-schedule subreport. DataInitialize registers extra field names, and FetchData fills
' them for each record by formatting and joining raw data-source fields, so the controls bound to
' those names show display-ready text. ReportStart runs once per report run: it builds the
' subreport, loads its data through a stored procedure keyed by the same @criNOAID parameter, and
' can hide a group header when only the first page is wanted.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so that handlers in this class can attach to them;
    ''' most are static captions, and the named text boxes take their values from fields assigned in
    ''' FetchData.
    ''' </summary>
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Text539 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text560 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label538 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text542 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label561 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label562 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents NOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubNOAChildrenScheduleSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label544 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label434 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text435 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds field names that FetchData writes for every record; FetchData also reads other names,
    ''' such as CityState, ZipCode and the _ZALDEMEX columns, which come from the data source and
    ''' are not in this list.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Recertification_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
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
    ''' Runs for each record and rewrites field values in place, so a later step that reads the same
    ''' field sees the value an earlier step already formatted.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Recertification_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        ' Joins the city/state text and the formatted ZIP with one space, for example
        ' "Springfield, IL" and a formatted ZIP become "Springfield, IL <formatted ZIP>".
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " & Fields("AgencyCityState").Value & " " & FormatField(Fields("AgencyZip").Value, "ZipCode")
        ' HearingAgencyZip is overwritten with its formatted form here, and the
        ' HearingAgencyCityStateZip line further down reuses that formatted value.
        Fields("HearingAgencyZip").Value = FormatField(Fields("HearingAgencyZip").Value, "ZipCode")
        Fields("AppealsContactPhone").Value = FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        ' The mail box is checked when either the Mailed flag or the CertifiedMail flag is true.
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)


        ' Given takes precedence: when it is true, only GivenDate is set, even if a mail flag is
        ' also set. Both branches read the same GiveDate column.
        If (Fields("Given").Value) Then
            GivenDate.Text = Fields("GiveDate").Value
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            ' The mailed date falls back to an empty string when GiveDate has no value, so the box
            ' prints blank rather than failing.
            MailedDate.Text = DefaultIfEmpty(Fields("GiveDate").Value, "")

        End If

        ' Combines the hearing city/state with the ZIP that was already formatted above.
        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value
        ' A DBNull phone becomes an empty string, so the bound box prints nothing instead of a
        ' null.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        ' This variant joins the _ZALDEMEX ZIP exactly as it is stored, without passing it through
        ' FormatField.
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value

        ' Adds the caption "Phone:" (no space) only when a value exists, so a missing number
        ' leaves neither the caption nor a number on the page.
        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' Copies the contact name into the formatted field, or uses an empty string when the
        ' column is DBNull.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' Same rule as the phone: "Fax:" plus the formatted number, or an empty string when the
        ' column is DBNull.
        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The email address is prefixed as it is and not formatted; a DBNull value becomes an
            ' empty string so the line prints blank.
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If


    End Sub

    ''' <summary>
    ''' Builds the children-schedule subreport before any rows are printed.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Recertification_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' SubReport embedding
        Dim SubNOAChildrenScheduleSpanish_Params As New List(Of System.Data.SqlClient.SqlParameter)
        ' Passes this report's @criNOAID value through to the subreport, so the child rows it
        ' loads belong to the same notice.
        SubNOAChildrenScheduleSpanish_Params.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        ' A new ChildrenSchedule report instance is bound to the DataSet returned by
        ' srptFamilyNOA_ChildSchedule. DataMember picks the table named "TableName" within that
        ' DataSet.
        SubNOAChildrenScheduleSpanish.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule With
                 {
                    .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", SubNOAChildrenScheduleSpanish_Params.ToArray), ' Database SubReport
        .DataMember = "TableName"
                 }
        ' When the _FirstPageOnly parameter is true, GroupHeader5 is hidden; the parameter value
        ' is converted to Boolean by the If test itself.
        If Parameters("_FirstPageOnly").Value Then GroupHeader5.Visible = False


    End Sub
End Class
