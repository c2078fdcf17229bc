''' <summary>
''' Adds a calculated field to this ActiveReports section report and, for each fetched record, fills
''' it with city/state plus a formatted ZIP code.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field is registered here so FetchData can assign it.
        Me.Fields.Add("FamCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The ZIP is formatted by Utilities.FormatField before being joined to CityState with one
        ' space.
        Me.Fields("FamCityStateZipCode").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
    End Sub

End Class
