' Adds a calculated UserName field to the audit log report and fills it for each fetched record
' from that record's FirstName and LastName values.
Imports GrapeCity.ActiveReports
Imports DA = CAREWeb.DataAccess
Imports System.Data.SqlClient
Imports CommonUtilities


Public Class AuditLogReport
    Private Sub AuditLogReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registered here because DataInitialize runs before FetchData, which sets this field's
        ' value for every record.
        Me.Fields.Add("UserName")

    End Sub

  
    Private Sub AuditLogReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("UserName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 2)
    End Sub

  
End Class
