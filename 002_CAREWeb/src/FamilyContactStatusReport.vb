' Exposes report parameters as bound fields and switches the grouping sections. DataInitialize
' declares three fields, FetchData fills them from parameters for each record, and ReportStart
' shows or hides the group header and footer.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Public Class FamilyContactStatusReport

    Private Sub FamilyContactStatusReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("ReferralDateFrom")
        Fields.Add("ReferralDateTo")
        Fields.Add("GroupByName")
    End Sub

    Private Sub FamilyContactStatusReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Fields("ReferralDateFrom").Value = Parameters("@criReferralDateFrom").Value
        Fields("ReferralDateTo").Value = Parameters("@criReferralDateTo").Value
        ' The colon is appended so the group name prints as a label.
        Fields("GroupByName").Value = Parameters("_GroupByName").Value & ":"
    End Sub

    Private Sub FamilyContactStatusReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Convert.ToInt32 then CBool maps zero to False and any other number to True, so "1" shows
        ' both group sections.
        Dim blnGroupBy As Boolean = CBool(Convert.ToInt32(Parameters("@criGroupBy").Value))
        GroupByHeader.Visible = blnGroupBy
        GroupByFooter.Visible = blnGroupBy

    End Sub
End Class
