' Builds a calculated report field joining city/state and the formatted zip code; DataInitialize
' registers it once, and FetchData fills it for each record.
Imports GrapeCity.ActiveReports

Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST110
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' FetchData fires for each record, so the field must already be registered by
        ' DataInitialize before it is assigned here.
        Fields("FamCityStateZipCode").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
    End Sub

End Class
