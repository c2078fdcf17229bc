' Builds a summary section report that shows referral date limits and a group name taken from
' report parameters. DataInitialize adds three unbound fields, FetchData copies parameter values
' into them for each record, and ReportStart shows or hides the group header, group footer and
' detail sections together.
Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyContactStatusReport_Summary

   Public Sub New()
      InitializeComponent()
   End Sub

   Private Sub FamilyContactStatusReport_Summary_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
      With Me.Fields
         .Add("ReferralDateFrom")
         .Add("ReferralDateTo")
         .Add("GroupByName")

      End With

   End Sub

   Private Sub FamilyContactStatusReport_Summary_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

      Me.Fields("ReferralDateFrom").Value = Me.Parameters("@criReferralDateFrom").Value
      Me.Fields("ReferralDateTo").Value = Me.Parameters("@criReferralDateTo").Value
      ' A colon is appended, so a group name of "Region" prints as "Region:".
      Me.Fields("GroupByName").Value = Me.Parameters("_GroupByName").Value & ":"

   End Sub

   Private Sub FamilyContactStatusReport_Summary_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
      Dim bolGroupBy As Boolean

      ' Any nonzero value shows all three sections, and zero or Nothing hides them.
      bolGroupBy = Convert.ToInt32(Me.Parameters("@criGroupBy").Value)

      If bolGroupBy Then
         With Me.GroupByHeader
            .Visible = True
         End With
         With Me.GroupByFooter
            .Visible = True
         End With
         With Me.Detail
            .Visible = True
         End With
      Else
         With Me.GroupByHeader
            .Visible = False
         End With
         With Me.GroupByFooter
            .Visible = False
         End With
         With Me.Detail
            .Visible = False
         End With
      End If


   End Sub
End Class
