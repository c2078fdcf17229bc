' Adds two calculated fields to an ActiveReports section report, then for each fetched record
' fills them with names built by Utilities.FixName from the record's first and last name fields.
Imports GrapeCity.ActiveReports

Public Class OutstandingInvoicesReport
    Private Sub OutstandingInvoicesReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields are registered here so they exist before FetchData assigns their values for
        ' each record.
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
    End Sub

    Private Sub OutstandingInvoicesReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 2)
    End Sub
End Class
