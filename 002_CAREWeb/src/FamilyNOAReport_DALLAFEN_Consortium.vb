Public Class FamilyNOAReport_DALLAFEN_Consortium
    Private Sub FamilyNOAReport_DALLAFEN_Consortium_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' CityStateZip is not a query column, so it is added here for FetchData to fill.
        Me.Fields.Add("CityStateZip")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Consortium_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'City, State and Zip code
        Me.Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Me.Fields("ZipCode").Value, ""), "ZipCode")

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        'Only show footer when termination is true
        If Me.Fields("Terminated").Value IsNot DBNull.Value Then
            ' A null Terminated hides Footer1 in the Else branch below.
            Me.Footer1.Visible = Me.Fields("Terminated").Value
        Else
            Me.Footer1.Visible = False
        End If

    End Sub
End Class
