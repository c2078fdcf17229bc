' Gives each record of a section report two display names, each made by joining a user's first and
' last name with a space.
Imports GrapeCity.ActiveReports.SectionReportModel
Public Class ProviderLogNotesReport

    ''' <summary>
    ''' These calculated fields are added before FetchData runs, so they exist when it assigns them.
    ''' </summary>
    Private Sub ProviderLogNotesReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("EntryUserName")
        Fields.Add("UpdateUserName")

    End Sub

    Private Sub ProviderLogNotesReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Me.Fields("EntryUserName").Value = Me.Fields("EntryUserFirstName").Value & " " & Me.Fields("EntryUserLastName").Value
        Me.Fields("UpdateUserName").Value = Me.Fields("UpdateUserFirstName").Value & " " & Me.Fields("UpdateUserLastName").Value

    End Sub
End Class
