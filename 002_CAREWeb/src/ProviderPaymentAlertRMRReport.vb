' Builds display names for the entry and update users by adding two calculated fields, then
' filling each one for every record from that user's first and last names.
Imports GrapeCity.ActiveReports

Public Class ProviderPaymentAlertRMRReport
    Private Sub ProviderPaymentAlertRMRReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("EntryUserName")
        Me.Fields.Add("UpdateUserName")
    End Sub

    Private Sub ProviderPaymentAlertRMRReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' For example, a first name "Ann" and a last name "Lee" become "Ann Lee".
        Me.Fields("EntryUserName").Value = Me.Fields("EntryUserFirstName").Value & " " & Me.Fields("EntryUserLastName").Value
        Me.Fields("UpdateUserName").Value = Me.Fields("UpdateUserFirstName").Value & " " & Me.Fields("UpdateUserLastName").Value

    End Sub

End Class
