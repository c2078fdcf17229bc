''' <summary>
''' Section report that registers two named fields when data initialization starts, before any
''' records are fetched; its per-record fetch handler is empty.
''' </summary>
Public Class ChildEmergencyContactReport

    Private Sub ChildEmergencyContactReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Both fields are added by name here so report controls can refer to them.
        Fields.Add("EntryUserName")
        Fields.Add("UpdateUserName")


    End Sub

    Private Sub ChildEmergencyContactReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

    End Sub


End Class
