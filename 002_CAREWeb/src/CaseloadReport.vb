''' <summary>
''' Builds the per-record display values for a caseload report, shows or hides sections according to
''' report parameters, and controls page breaks between groups. DataInitialize registers two
''' calculated fields, which FetchData fills for every record. Counter is shared state: the
''' FamilyIDFooter Format handler advances it, and FetchData compares it with RecordCountTotal to
''' decide whether a page break follows the group footer.
''' </summary>
Public Class CaseloadReport
    Dim Counter As Integer = 1

    Private Sub CaseloadReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Calculated fields must be added here so that FetchData can assign their values.
        Fields.Add("ReportTotalFamilies")
        Fields.Add("ReportTotalChildren")
    End Sub

    ' This event occurs for each record before the detail section is printed.
    Private Sub CaseloadReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Fields("ReportTotalFamilies").Value = "REPORT TOTAL FAMILIES: " + Fields("FamilyCount").Value.ToString
        Fields("ReportTotalChildren").Value = "REPORT TOTAL CHILDREN: " + Fields("ChildCount").Value.ToString

        ChildIDHeader.Visible = Parameters("_ShowChildren").Value
        ProgramToDayHeader.Visible = Parameters("_ShowChildren").Value
        ScheduleHeader.Visible = Parameters("_ShowSchedule").Value
        Detail.Visible = Parameters("_ShowSchedule").Value
        CriteriaHeader.Visible = Parameters("_ShowCriteria").Value

        'Force Summary Only Hide Detail Sections
        If Parameters("_Summary").Value Then
            For Each item As Object In Sections
                ' Only sections tagged 1 stay visible, which overrides the visibility settings
                ' made above.
                If item.tag <> 1 Then
                    item.visible = False
                End If
            Next
        End If

        'Group Page Break Logic
        If Utilities.DefaultIfEmpty(Fields("RecordCountTotal").Value, -1) <> Counter And Parameters("_PageBreakByGroup").Value Then
            ' A page break follows the group footer while RecordCountTotal differs from Counter. A
            ' -1 default never matches Counter, which starts at 1 and only rises.
            GroupIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Else
            GroupIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End If
    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' Advances once for each family footer that is formatted.
        Counter = Counter + 1
    End Sub
End Class
