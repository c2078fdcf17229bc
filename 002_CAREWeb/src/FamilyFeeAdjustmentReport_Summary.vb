' Adds an unbound TransactionDate field to the report and fills it with the @criInvoiceDate
' parameter value on every fetch.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing
Imports WebReportWizard

Public Class FamilyFeeAdjustmentReport_Summary

    Private Sub FamilyFeeAdjustmentReport_Summary_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' The field is registered here, before any FetchData call, so that the lookup in FetchData
        ' finds it.
        Me.Fields.Add("TransactionDate")
    End Sub

    Private Sub FamilyFeeAdjustmentReport_Summary_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        ' Every record gets the same parameter value rather than a date of its own.
        Me.Fields("TransactionDate").Value = Me.Parameters("@criInvoiceDate").Value
    End Sub

End Class
