' An ActiveReports report that adds a calculated CityStateZip field, then fills it and two text
' boxes from each fetched record.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' The field is added here so that FetchData can assign its value for each record.
        Me.Fields.Add("CityStateZip")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Empty CityState or ZipCode values become empty strings before they are joined, so the
        ' text always contains the separating space.
        Me.Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Me.Fields("ZipCode").Value, ""), "ZipCode")
        txtAgencyPhone.Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("Phone").Value, ""))
        txtFamCaseNum.Value = Me.Fields("FamilyName").Value & " " & Me.Fields("CaseNumber").Value

    End Sub
End Class
