' Produces a section report for one notice of action, identified by the @criNOAID parameter, and
' embeds a children-schedule subreport. ActiveReports raises ReportStart first. That handler loads
' the subreport's data through a stored procedure that receives the same notice ID, and it hides
' Header6 when only the first page is wanted. DataInitialize then registers the calculated fields.
' FetchData runs for each record: it builds combined address lines, formats zip and phone values,
' adds labels to the ZALDEMEX appeals contact values, and decides whether the given or the mailed
' date box gets the date.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyFeesPolicy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCSPPdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCAPPdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtC3APdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCCTRdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtC2APdate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text565 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextFamilyIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextFirstFamilyPayment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line575 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyID_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDate_FeeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label538 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text542 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label544 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' FetchData writes GiveDate into at most one of these two boxes for a record, depending on the
    ''' Given and mail flags.
    ''' </summary>
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Ticked in FetchData when the notice went by regular mail or by certified mail.
    ''' </summary>
    Private WithEvents ckcMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Calculated fields must be added before data binding so that FetchData can assign them and
    ''' text boxes can bind to them. Fields such as PrimaryHomePhone and AppealsFax_ZALDEMEX come from
    ''' the data source and are overwritten in place.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Approval_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("GivenDate")
        Me.Fields.Add("MailedDate")
        ' HearingAgencyZip and AppealsContactPhone are also read in FetchData, which formats their
        ' values in place before other fields use them.
        Me.Fields.Add("HearingAgencyZip")
        Me.Fields.Add("AppealsContactPhone")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")
    End Sub

    ''' <summary>
    ''' Values are assigned in a set order because some derived values feed others. For example,
    ''' HearingAgencyZip is formatted before HearingAgencyCityStateZip is built from it.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Approval_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'Company
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        'Contact
        Me.Fields("PrimaryHomePhone").Value = FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        '***************ZENROVEX Charter Renewal, NOA***************
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("AgencyStreetAddress").Value & " " & Me.Fields("AgencyCityState").Value & " " & FormatField(Me.Fields("AgencyZip").Value, "ZipCode")
        '****************************************************

        Me.Fields("HearingAgencyZip").Value = FormatField(Me.Fields("HearingAgencyZip").Value, "ZipCode")
        ' The phone is formatted here, ahead of the null test below. That test then decides
        ' whether the field ends up holding a formatted number or an empty string.
        Me.Fields("AppealsContactPhone").Value = FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        ' CBool requires Mailed and CertifiedMail to hold values that convert to Boolean. A DBNull
        ' in either one raises an InvalidCastException.
        ckcMail.Checked = CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value)

        ' Given takes precedence over the mail flags. With Given=True and Mailed=True, GiveDate
        ' goes only to GivenDate and MailedDate is left untouched. When Given, Mailed and
        ' CertifiedMail are all false, neither box is written for this record.
        If CBool(Me.Fields("Given").Value) Then
            GivenDate.Text = Me.Fields("GiveDate").Value
        ElseIf CBool(Me.Fields("Mailed").Value) Or CBool(Me.Fields("CertifiedMail").Value) Then
            MailedDate.Text = Me.Fields("GiveDate").Value
        End If

        ' Reads HearingAgencyZip after it was formatted above. Moving this assignment before that
        ' formatting would print the raw zip.
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value

        ' A null phone is replaced with an empty string, so the bound box prints nothing instead
        ' of a null value.
        If Not (Me.Fields("AppealsContactPhone").Value Is DBNull.Value) Then
            Me.Fields("AppealsContactPhone").Value = FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If
        'New
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value

        ' Unlike the hearing line above, the ZALDEMEX hearing line uses its zip unformatted. The
        ' "Phone:" label is added only when a number exists, so a null phone gives a blank rather
        ' than a bare label. No space follows the colon.
        If Not (Me.Fields("AppealsContactPhone_ZALDEMEX").Value Is DBNull.Value) Then
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" + FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Not (Me.Fields("AppealsContact_ZALDEMEX").Value Is DBNull.Value) Then
            ' The contact is copied into a separate field, leaving AppealsContact_ZALDEMEX itself
            ' unchanged, including when it is null.
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            ' An empty string keeps the formatted-contact field defined even when the source
            ' contact is null.
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        ' Follows the same pattern as the phone: the "Fax:" label and formatting apply only to a
        ' non-null value, and the field becomes empty otherwise.
        If Not (Me.Fields("AppealsFax_ZALDEMEX").Value Is DBNull.Value) Then
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" + FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        ' The email gets the "Email:" label but is otherwise left as stored; no FormatField call
        ' applies to it.
        If Not (Me.Fields("AppealsEmail_ZALDEMEX").Value Is DBNull.Value) Then
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If
        'New
    End Sub

    ''' <summary>
    ''' Runs before any record is fetched. It prepares the children-schedule subreport and sets
    ''' header visibility for the whole run.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_Approval_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Subreports

        '*****************************************ZENROVEX Default Notice of Action (all but 3 revocation types)*****************************************
        'Select and Passing Parameters
        Dim paramsList As New List(Of SqlParameter)
        ' Hands the procedure the notice ID the main report received, so the subreport's data
        ' comes from the same notice.
        paramsList.Add(New SqlParameter("@criNOAID", Me.Parameters.Item("@criNOAID").Value))

        'Provider - we should always have something so no need to test
        SubNOAChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule()
        ' The whole data set is loaded here, before the main report renders.
        SubNOAChildrenSchedule.Report.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", paramsList.ToArray())
        ' Tells the subreport to read the table named "TableName" from that data set.
        SubNOAChildrenSchedule.Report.DataMember = "TableName"

        ' The _FirstPageOnly value is used directly as the condition, so it must convert to
        ' Boolean. When it is true, Header6 stays hidden for the entire run.
        If Me.Parameters.Item("_FirstPageOnly").Value Then
            Me.Header6.Visible = False
        End If

    End Sub

End Class
