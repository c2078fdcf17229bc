' Hides the group footer for the whole report run when the report is started with its
' _FirstPageOnly parameter set to true.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST114_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' CType throws here if the parameter value cannot convert to Boolean.
        If CType(Parameters("_FirstPageOnly").Value, Boolean) Then
            GroupFooter1.Visible = False
        End If
    End Sub

End Class
