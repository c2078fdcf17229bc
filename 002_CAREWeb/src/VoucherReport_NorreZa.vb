' Registers two calculated report fields, then fills them for each fetched record: a child name
' built from the first and last names, and a batch date label.
Imports System.Data.OleDb

Partial Public Class VoucherReport_NorreZa

    Private Sub VoucherReport_NorreZa_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        'Add any calculated fields , used in this preogram to REPORT collection
        Me.Fields.Add("ChildName")
        Me.Fields.Add("BatchDate")
    End Sub


    Private Sub VoucherReport_NorreZa_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 1)
        ' Prefixes the field's current value, so a value X becomes "Batched X".
        Me.Fields("BatchDate").Value = "Batched " & Me.Fields("BatchDate").Value
    End Sub

End Class
