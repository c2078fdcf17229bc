''' <summary>
''' Registers a calculated AgencyCityStateZip field, then fills it for each fetched record from
''' CityState and ZipCode and sets the date box to today.
''' </summary>
Public Class StaffSignInSheetReport

    Private Sub StaffSignInSheetReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Added in DataInitialize so the field already exists when FetchData assigns it.
        Fields.Add("AgencyCityStateZip")
    End Sub

    Private Sub StaffSignInSheetReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Joined with one space, so "Springfield, IL" and "62701" become "Springfield, IL 62701".
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("CityState").Value & " " & Me.Fields("ZipCode").Value
        txtDate.Value = Date.Today
    End Sub

End Class
