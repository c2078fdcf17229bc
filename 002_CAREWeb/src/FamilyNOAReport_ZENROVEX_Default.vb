' Fills an ActiveReports section report for a family notice from stored-procedure data,
' reformatting values and hiding sections record by record. ReportStart runs first: it calls two
' procedures with the @criNOAID parameter to feed the child-schedule and fee-projection
' subreports, sets margins, and trims the trailing sections when only the first page is wanted.
' DataInitialize then registers calculated fields. FetchData fills those fields for each record,
' so they must be registered before it runs. The visibility flags it sets apply to whichever
' record is being laid out.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Runtime.Serialization

Partial Public Class FamilyNOAReport_ZENROVEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim criteria0 As New List(Of System.Data.SqlClient.SqlParameter)()
        criteria0.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))

    End Sub

    ''' <summary>
    ''' BeforePrint fires after the footer has been formatted, so the phone box's final height is
    ''' known here; copying it onto the extension box keeps the two boxes the same height.
    ''' </summary>
    Private Sub AppealDetailFooter_BeforePrint(sender As Object, e As EventArgs) Handles AppealDetailFooter.BeforePrint
        '' Align heights of the address blocks
        Me.txtAgencyPhoneExt.Height = Me.txtAgencyPhone.Height
    End Sub

    Private Sub AppealDetailFooter_Format(sender As Object, e As EventArgs) Handles AppealDetailFooter.Format

    End Sub

    ''' <summary>
    ''' These names are not columns in the result set; they must be added here, before any record is
    ''' fetched, because FetchData assigns to them by name.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")
        '' Needed to Embed the Images
        Me.Fields.Add("Signature")
    End Sub

    ''' <summary>
    ''' Runs once per record before layout, rewriting raw column values into display text and
    ''' choosing which controls and sections appear for that record.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        '' Fixup the ZIP codes
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        ' The phone number goes through the same shared formatter used for the ZIP code above,
        ' only with the "PhoneNumber" format.
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' The leading line break pushes the justification and notice text onto a new line below
        ' their labels.
        Me.Fields("ActionJustification").Value = ControlChars.CrLf & Me.Fields("ActionJustification").Value
        Me.Fields("NOAText").Value = ControlChars.CrLf & Me.Fields("NOAText").Value

        '' Suppress the CC/OtherDistribution marker if it is not set
        If Me.Fields("OtherDistribution").Value = False Then
            Me.TextBox5.Visible = False
        Else
            Me.TextBox5.Visible = True
        End If

        '' Suppress the Appeals Contact block if no delivery method is checked
        If Me.Fields("Mailed").Value = True Or Me.Fields("CertifiedMail").Value Or Me.Fields("Given").Value = True Then
            ' CertifiedMail has no "= True", so its value is converted straight to Boolean; VB's
            ' Or evaluates all three tests without short-circuiting.
            Me.TextBox6.Visible = True
        Else
            Me.TextBox6.Visible = False
        End If

        If String.IsNullOrWhiteSpace(Me.Fields("ActionJustification").Value) Then
            GroupFooter6.Visible = False
        Else
            GroupFooter6.Visible = True
        End If

        ' FamilyFeeType 0 shows both the FT and PT fee boxes, 1 shows only FT, and any other value
        ' shows only PT. A DBNull value hides both boxes and lblFamilyFee as well.
        If Me.Fields("FamilyFeeType").Value IsNot DBNull.Value Then
            If Me.Fields("FamilyFeeType").Value = 0 Then
                txtFTFee.Visible = True
                lblFTFee.Visible = True
                lblPTFee.Visible = True
                txtPTFee.Visible = True
            ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
                txtFTFee.Visible = True
                lblFTFee.Visible = True
                lblPTFee.Visible = False
                txtPTFee.Visible = False
            Else
                txtFTFee.Visible = False
                lblFTFee.Visible = False
                lblPTFee.Visible = True
                txtPTFee.Visible = True
            End If
        Else
            lblFamilyFee.Visible = False
            lblPTFee.Visible = False
            lblFTFee.Visible = False
            txtFTFee.Visible = False
            txtPTFee.Visible = False
        End If

        ' Strips a PNG data-URI prefix and decodes the remaining Base64 into bytes for the
        ' Signature field; a value without the prefix is decoded as it stands, and text that is
        ' not valid Base64 throws FormatException.
        If (Me.Fields("Image").Value IsNot DBNull.Value) Then
            Me.Fields("Signature").Value = Convert.FromBase64String(Me.Fields("Image").Value.ToString.Replace("data:image/png;base64,", ""))
        End If

        '' merge the hearing address and appeal's contact
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value

        ' A DBNull phone becomes an empty string, so the text box prints nothing rather than a
        ' null.
        If (Me.Fields("AppealsContactPhone").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsContactPhone").Value = Utilities.FormatField(Me.Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        '' merge the hearing address and appeal's contact
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value

        ' The ZALDEMEX contact lines get their "Phone:", "Fax:" and "Email:" labels only when a
        ' value exists. For example, a null fax yields "" instead of a bare "Fax:".
        If (Me.Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Me.Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        ' Copies the contact into the calculated field registered in DataInitialize, using an
        ' empty string when the column is null.
        If (Me.Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        '' Sets Fax phone number if in DB
        If (Me.Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If (Me.Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value) Then
            Me.Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

        ' Convert.ToString turns both DBNull and Nothing into "", so a missing HoursText hides the
        ' page header just as an empty one does.
        If Convert.ToString(Me.Fields("HoursText").Value) = "" Then
            Me.Header.Visible = False
        Else
            Me.Header.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any data is fetched. Subreport sources and section settings chosen here
    ''' apply to the whole run.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim criteria0 As New List(Of System.Data.SqlClient.SqlParameter)()
        criteria0.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        ' The procedure's first result table drives the child schedule; ds.Tables(0) assumes the
        ' procedure returns at least one table.
        Dim ds As DataSet = (New CAREData.DatabaseUtilities()).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", criteria0.ToArray)

        ' With zero schedule rows no subreport is attached and Header4 is hidden, so no empty
        ' schedule heading prints.
        If ds.Tables(0).Rows.Count > 0 Then
            SubReport1.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule()
            SubReport1.Report.DataSource = ds
            SubReport1.Report.DataMember = "TableName"

        Else
            Me.Header4.Visible = False
        End If

        ' The fee projection subreport is created, bound and shown only when this parameter equals
        ' 1; for any other value its container is hidden.
        If Me.Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            Dim ds2 As DataSet = (New CAREData.DatabaseUtilities()).ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", criteria0.ToArray)
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection()
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataSource = ds2
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataMember = "TableName"
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If

        ' Section report margins are in inches, so each edge gets a quarter inch; the ! suffix
        ' makes each value a Single literal.
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Bottom = 0.25!

        '' remove last page if only the first page is selected
        If CType(Parameters("_FirstPageOnly").Value, Boolean) Then
            ' Clearing GroupFooter5's page break and hiding the appeal footer and GroupFooter2
            ' drops the content that would otherwise fill the later page.
            Me.GroupFooter5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            AppealDetailFooter.Visible = False
            GroupFooter2.Visible = False
        End If
    End Sub

#Region " ActiveReport Designer generated code "

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses above attach to events of the report's controls
    ''' and sections.
    ''' </summary>
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FamilyNOAID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text367 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtActionJustification As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Receives the child-schedule report and DataSet in ReportStart when the schedule has rows.
    ''' </summary>
    Private WithEvents SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line409 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Its height is reset at print time to match txtAgencyPhone.
    ''' </summary>
    Private WithEvents txtAgencyPhoneExt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label334 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    ''' <summary>
    ''' Holds the fee projection report, and its visibility is set in ReportStart from
    ''' _ShowFamilyFeeProjection.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class
