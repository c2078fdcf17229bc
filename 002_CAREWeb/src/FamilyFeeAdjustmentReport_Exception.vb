' Builds a caption for each record from its Billed flag, so the report can say which kind of
' exception it shows.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyFeeAdjustmentReport_Exception

    Private Sub FamilyFeeAdjustmentReport_Exception_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' A Billed value of 1 picks the billed-without-attendance text, and any other value picks
        ' the other caption.
        Fields("BilledLabel").Value = IIf(Fields("Billed").Value = 1, "Families with fees billed, but no attendance entered.", "Families with attendance entered, but no fees billed.")
    End Sub

    Private Sub FamilyFeeAdjustmentReport_Exception_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field is added here so that FetchData can set it for each record.
        Fields.Add("BilledLabel")
    End Sub
End Class
