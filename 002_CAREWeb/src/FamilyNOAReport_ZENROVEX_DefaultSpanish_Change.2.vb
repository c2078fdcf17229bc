' Builds a Spanish-language family report on a section report. DataInitialize registers extra
' calculated fields. FetchData then fills them for each record by joining address parts,
' formatting zip codes and phone numbers, and turning null appeal contact details into empty
' strings; it also sets the given/mailed controls. ReportStart runs before any record is fetched.
' It loads the children schedule subreport through a stored procedure keyed by the @criNOAID
' report parameter, and it hides a group header when only the first page is wanted.
Imports CAREData
Imports System.Math
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyFeesPolicySpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtPrograms As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChangeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPreviousPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtCurrentPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtLimitedServiceStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtLimitedServiceStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtScheduleEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TxtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' This control has no data binding of its own here; ReportStart assigns both its report object
    ''' and that report's data set.
    ''' </summary>
    Private WithEvents SubNOAChildrenScheduleSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers the calculated fields before any record is read, so FetchData can assign to them
    ''' by name. FetchData also reads PrimaryHomePhone, HearingAgencyZip and AppealsContactPhone and
    ''' rewrites them in place with formatted values.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Change_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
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
    ''' Runs once per record. Values are overwritten in place, so later steps see the results of
    ''' earlier ones. For example, HearingAgencyZip is already formatted when it is joined into
    ''' HearingAgencyCityStateZip.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Change_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("CityStateZip").Value = Fields("CityState").Value & " " &
                                    FormatField(Fields("ZipCode").Value, "ZipCode")

        Fields("PrimaryHomePhone").Value = FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' The agency line puts the street address, city/state and formatted zip on one line,
        ' separated by single spaces.
        Fields("AgencyCityStateZip").Value = Fields("AgencyStreetAddress").Value & " " &
                                    Fields("AgencyCityState").Value & " " &
                                    FormatField(Fields("AgencyZip").Value, "ZipCode")

        ' This is formatted before the hearing city/state/zip line is built below, so that line
        ' carries the formatted zip.
        Fields("HearingAgencyZip").Value = FormatField(Fields("HearingAgencyZip").Value, "ZipCode")

        Fields("AppealsContactPhone").Value = FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")

        'If Mailed
        chckMail.Checked = CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value)

        ' Given takes precedence, so the shared GiveDate value goes into only one of the two date
        ' boxes. With Given and Mailed both true, GivenDate gets the date and MailedDate is left
        ' unchanged, yet the mail check box above is still checked. If none of the three flags is
        ' true, neither date box is set.
        If Fields("Given").Value Then
            GivenDate.Text = Fields("GiveDate").Value
        ElseIf CBool(Fields("Mailed").Value) Or CBool(Fields("CertifiedMail").Value) Then
            MailedDate.Text = Fields("GiveDate").Value
        End If

        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " &
                                                    Fields("HearingAgencyZip").Value

        ' A DBNull phone is replaced by an empty string so the box bound to it prints blank.
        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        'ZALDEMEX
        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " &
                                                    Fields("HearingAgencyZip_ZALDEMEX").Value

        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The "Teléfono:" label is added only when a number exists. A null value becomes an
            ' empty string, so no bare label prints. The fax and email fields below follow the
            ' same pattern with their own labels.
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" & FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' Null becomes an empty string so the ZALDEMEX contact line prints blank.
        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultSpanish_Change_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        'run subreport
        Dim Params As New List(Of SqlParameter)
        ' The subreport is given its own data. It runs the stored procedure
        ' srptFamilyNOA_ChildSchedule with the same @criNOAID value the main report receives.
        ' DataMember then selects the table named "TableName" from the returned data set.
        Params.Add(New SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        SubNOAChildrenScheduleSpanish.Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule() With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", Params.ToArray),
            .DataMember = "TableName"
        }

        ' When the _FirstPageOnly parameter is true, GroupHeader5 is hidden, so its content is
        ' left out of the rendered report.
        If Parameters("_FirstPageOnly").Value Then
            GroupHeader5.Visible = False
        End If

    End Sub

End Class
