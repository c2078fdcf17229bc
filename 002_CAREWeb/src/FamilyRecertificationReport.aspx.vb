' Lays out a family recertification report on the GrapeCity ActiveReports section report engine.
' ReportStart reads the _ShowChildren, _ShowSchedules and _ShowCriteria parameters into show flags
' and sets the matching sections' visibility. DataInitialize registers calculated fields, and
' FetchData fills them and cleans raw columns for each record. The Format handlers then show or
' hide headers and footers per group, using those flags and the _SortBy parameter. ReportStart
' fires before any Format event, so the flags are already set when ProgramNameHeader_Format reads
' them.
Imports GrapeCity.ActiveReports
Imports CARE.Shared.Utilities.Extensions
Imports CARE.Shared.Utilities.Validation
Imports GrapeCity.ActiveReports.Document.Section
Imports Newtonsoft.Json

Partial Public Class FamilyRecertificationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These controls are declared WithEvents so that handlers can attach to them with Handles
    ''' clauses, as the GroupNameHeader and GroupNameFooter Format handlers below do.
    ''' </summary>
    Private WithEvents CheckBox2 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents FamilyNameSortHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameSortFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CertStopDateSortHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CertStopDateSortFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents StartDateHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents StartDateFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line2 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chckRequireActiveSched As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox7 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Hidden and shown together with GroupNameHeader, so the provider name prints only in the
    ''' provider-name grouping.
    ''' </summary>
    Private WithEvents txtProviderNameSort As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox14 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Spanish As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label26 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox22 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region "ActiveReports Events"

    ''' <summary>
    ''' Registers calculated fields that do not come from the data source; FetchData gives them a
    ''' value for each record, and report controls can then bind to them like ordinary columns.
    ''' </summary>
    Private Sub FamilyRecertificationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("NoChildren")
        Fields.Add("ChildNameDisplay")
        Fields.Add("MainCityStateZip")
        Fields.Add("MailingCityStateZip")
        Fields.Add("NoSchedule")
        Fields.Add("AgencyOwnedCenterFormatted")
    End Sub

    ''' <summary>
    ''' Runs once per data row before it is rendered, rewriting raw values in place and filling the
    ''' calculated fields registered in DataInitialize.
    ''' </summary>
    Private Sub FamilyRecertificationReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The raw AgencyOwnedCenter value goes through Utilities.DefaultIfEmpty with False as the
        ' fallback, then its text is compared with True to give Yes or No.
        Fields("AgencyOwnedCenterFormatted").Value = Utilities.DefaultIfEmpty(Fields("AgencyOwnedCenter").Value, False)
        If (Fields("AgencyOwnedCenterFormatted").Value).ToString = True Then
            Fields("AgencyOwnedCenterFormatted").Value = "Yes"
        Else
            Fields("AgencyOwnedCenterFormatted").Value = "No"
        End If

        ' Overwrites the raw phone value with its formatted form, so every control bound to
        ' PrimaryHomePhone shows the formatted text.
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' A DBNull ChildID marks a family row with no matching child, so NoChildren carries either
        ' a message or a "Children:" label.
        If IsDBNull(Fields("ChildID").Value) Then
            Fields("NoChildren").Value = "No children on file meeting criteria"
        Else
            Fields("NoChildren").Value = "Children:"
        End If

        ' DBNull address parts become empty strings so the Trim calls and concatenations that
        ' build the combined city/state/zip lines get plain strings.
        Fields("City").Value = IIf(IsDBNull(Fields("City").Value), "", Fields("City").Value)
        Fields("State").Value = IIf(IsDBNull(Fields("State").Value), "", Fields("State").Value)
        Fields("ZipCode").Value = IIf(IsDBNull(Fields("ZipCode").Value), "", Fields("ZipCode").Value)

        Fields("MailCity").Value = IIf(IsDBNull(Fields("MailCity").Value), "", Fields("MailCity").Value)
        Fields("MailState").Value = IIf(IsDBNull(Fields("MailState").Value), "", Fields("MailState").Value)
        Fields("MailZipCode").Value = IIf(IsDBNull(Fields("MailZipCode").Value), "", Fields("MailZipCode").Value)

        ' Str puts a leading space before a positive number, which LTrim removes; ChildID 42 with
        ' ChildName "Ana" gives "42 - Ana".
        Fields("ChildNameDisplay").Value = LTrim(Str(Fields("ChildID").Value)) & " - " & Fields("ChildName").Value

        ' Parts are joined with two spaces, then three: City "Salem ", State "OR", ZipCode "97301"
        ' give "Salem  OR   97301". The zip code is not trimmed.
        Fields("MainCityStateZip").Value = Trim(Fields("City").Value) & "  " & Trim(Fields("State").Value) & "   " & Fields("ZipCode").Value

        Fields("MailingCityStateZip").Value = Trim(Fields("MailCity").Value) & "  " & Trim(Fields("MailState").Value) & "   " & Fields("MailZipCode").Value

        ' NoSchedule holds either the message or the ScheduleID itself, so a single field covers
        ' both cases.
        If IsDBNull(Fields("ScheduleID").Value) Then
            Fields("NoSchedule").Value = "No schedule on file"
        Else
            Fields("NoSchedule").Value = Fields("ScheduleID").Value
        End If

    End Sub

    Private Sub FamilyRecertificationReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' These flags are read again in ProgramNameHeader_Format for each group instance, so they
        ' must be set here first.
        showChildren = Parameters("_ShowChildren").Value
        ' Schedules can show only when children do, so _ShowSchedules True with _ShowChildren
        ' False still gives False.
        showSchedules = showChildren And Parameters("_ShowSchedules").Value
        showCriteria = Parameters("_ShowCriteria").Value

        NoChildrenHeader.Visible = showChildren
        ChildIDHeader.Visible = showChildren
        CriteriaHeader.Visible = showCriteria

        chkShowChildren.Checked = showChildren
        chkShowSchedules.Checked = showSchedules
        ScheduleIDHeader.Visible = showSchedules

    End Sub

    ''' <summary>
    ''' Runs each time the header is formatted, so visibility is decided again for every group
    ''' rather than once for the report.
    ''' </summary>
    Private Sub ProgramNameHeader_Format(sender As Object, e As EventArgs) Handles ProgramNameHeader.Format
        'ProgramName should not appear unless children appear
        If IsDBNull(txtChildID.Value) Then
            ' Nothing assigned to a Boolean property becomes False, so the header is hidden when
            ' the row has no child.
            ProgramNameHeader.Visible = Nothing
            ScheduleIDHeader.Visible = False
        ElseIf showChildren Then
            txtNoChildren.Visible = True
            ProgramNameHeader.Visible = True
            ' Schedules follow the report-wide flag only for rows that do have a child.
            ScheduleIDHeader.Visible = showSchedules
        Else
            txtNoChildren.Visible = False
            ProgramNameHeader.Visible = False
            ScheduleIDHeader.Visible = False
        End If
    End Sub

    Private Sub GroupNameHeader_Format(sender As Object, e As EventArgs) Handles GroupNameHeader.Format
        'Group Header with Provider Name should only appear when sorted by Provider Name
        If Parameters("_SortBy").Value = 3 Then
            GroupNameHeader.Visible = True
            txtProviderNameSort.Visible = True
        Else
            GroupNameHeader.Visible = False
            txtProviderNameSort.Visible = False
        End If
    End Sub

    Private Sub GroupNameFooter_Format(sender As Object, e As EventArgs) Handles GroupNameFooter.Format
        'Group Footer with Provider Name should only appear when sorted by Provider Name
        If Parameters("_SortBy").Value = 3 Then
            GroupNameFooter.Visible = True
        Else
            GroupNameFooter.Visible = False
        End If
    End Sub

#End Region

#Region "Functions"

#End Region

End Class
