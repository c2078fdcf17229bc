' Builds a display label for each child row, reveals total controls in the parent report's
' DuplicateFooter section when no rows arrive, and computes the adjusted grand total when the
' total footer is formatted. FetchData fills the ChildDisplay field, so it relies on
' DataInitialize having added that field first.
Imports System.ComponentModel

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export
Imports GrapeCity.ActiveReports.Extensibility
Imports GrapeCity.ActiveReports.Document.Section

Imports System.Drawing




Partial Public Class FamilyFeesByClassroomReport_Duplicates
#Region " ActiveReports Designer generated code "

#End Region

    Private Sub FamilyFeesByClassroomReport_Duplicates_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' Unbound field with no source column; FetchData sets its value for each row.
        Fields.Add("ChildDisplay")
    End Sub

    Private Sub FamilyFeesByClassroomReport_Duplicates_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles MyBase.FetchData
        If Fields("ChildName") IsNot Nothing And Fields("ChildID") IsNot Nothing Then
            ' A child ID of 0 gets no suffix; name Ann with ID 12 shows as Ann (ChildID: 12).
            Fields("ChildDisplay").Value = Fields("ChildName").Value & IIf(Fields("ChildID").Value = 0, "", " (ChildID: " & Fields("ChildID").Value & ")")
        End If
    End Sub

    Private Sub FamilyFeesByClassroomReport_Duplicates_NoData(sender As Object, e As EventArgs) Handles MyBase.NoData
        REM Show unadjusted totals at end of report.
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("lblUnadjustedGrandTotal").Visible = True
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("txtUnadjustedGrandTotal").Visible = True
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("lblAdjustmentTotal").Visible = True
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("txtAdjustmentTotal").Visible = True
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("lblAdjustedGrandTotal").Visible = True
        MyBase.ParentReport.Sections("DuplicateFooter").Controls("txtAdjustedGrandTotal").Visible = True
        ' Cancel stops this report once the parent's footer controls are made visible.
        MyBase.Cancel()
    End Sub

    Private Sub UnadjustedReportTotalFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles UnadjustedReportTotalFooter.Format
        If Fields("UnadjustedReportTotal") IsNot Nothing Then
            ' Unadjusted 500 plus adjustment -20 gives 480; without the field, only the adjustment
            ' total is shown.
            txtAdjustedGrandTotal.Value = Fields("UnadjustedReportTotal").Value + txtAdjustmentTotal.Value
        Else
            txtAdjustedGrandTotal.Value = txtAdjustmentTotal.Value
        End If


    End Sub
End Class
