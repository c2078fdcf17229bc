' Adds a calculated city, state and ZIP field to the report and fills it for each record from the
' CityState and formatted ZipCode fields.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' The field must exist before FetchData assigns its value.
        Me.Fields.Add("FamCityStateZipCode")
    End Sub
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins CityState and the ZipCode value with one space, formatting the ZipCode through
        ' Utilities.FormatField with the "ZipCode" key.
        Me.Fields("FamCityStateZipCode").Value = Me.Fields("CityState").Value & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
    End Sub

End Class
