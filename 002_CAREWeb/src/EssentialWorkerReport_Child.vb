' Builds a computed RaceDescription field for each record of this section report from five Y flag
' columns, as a comma-separated list of codes 1 to 5. DataInitialize registers the field before
' FetchData fills it per row.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class EssentialWorkerReport_Child

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub EssentialWorkerReport_Child_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field must be registered here, before any fetch, so FetchData can assign it and
        ' report controls can bind to it.
        Fields.Add("RaceDescription")
    End Sub
    Private Sub EssentialWorkerReport_Child_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Flags are tested in fixed order, so codes come out ascending; Asian and Caucasian set
        ' gives "2, 5", and no flag set gives an empty string.
        Dim description As String = ""
        If Fields("Indian").Value = "Y" Then
            If Len(description) > 0 Then
                description = description & ", "
            End If
            description = description & "1"
        End If
        If Fields("Asian").Value = "Y" Then
            If Len(description) > 0 Then
                description = description & ", "
            End If
            description = description & "2"
        End If
        If Fields("Black").Value = "Y" Then
            If Len(description) > 0 Then
                description = description & ", "
            End If
            description = description & "3"
        End If
        If Fields("Hawaiian").Value = "Y" Then
            If Len(description) > 0 Then
                description = description & ", "
            End If
            description = description & "4"
        End If
        If Fields("Caucasian").Value = "Y" Then
            If Len(description) > 0 Then
                description = description & ", "
            End If
            description = description & "5"
        End If
        ' Assigned on every row, so a row with no flags gets an empty value.
        Fields("RaceDescription").Value = description
    End Sub
End Class
