' Adds a calculated SPName field to this section report and fills it for each record from the
' specialist first-name and last-name fields.
Partial Public Class ProviderReminderReport_Provider

    Private Sub ProviderReminderReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' SPName is registered here so that FetchData can assign it for each record.
        Me.Fields.Add("SPName")
    End Sub

    Private Sub ProviderReminderReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Set again on every fetch, so SPName follows the specialist names of the current record.
        Me.Fields("SPName").Value = Utilities.Proper(Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0))

    End Sub


End Class
