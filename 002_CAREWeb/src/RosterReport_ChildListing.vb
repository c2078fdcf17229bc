' Registers a calculated Address field at data initialization, then for each fetched record builds
' it from the address parts and reformats the home phone in place.
Partial Public Class RosterReport_ChildListing

    Private Sub RosterReport_ChildListing_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registered before any record is fetched, so FetchData can assign it per record.
        Fields.Add("Address")
    End Sub

    Private Sub RosterReport_ChildListing_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("Address").Value = Fields("Address1").Value & " " & Fields("Address2").Value & ", " & Fields("City").Value & ", " & Fields("State").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
    End Sub

End Class
