' Adds four calculated fields when the report initializes its data, then sets them on each fetched
' record by joining city/state text with a formatted ZIP code or by formatting phone numbers, so
' the layout gets display-ready values.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These names exist only after this handler runs, which is what lets FetchData assign them
        ' by name on each record.
        Me.Fields.Add("AgencyCityStateZipFormatted")     ' new binding expression
        Me.Fields.Add("FamilyCityStateZip")      ' new binding expression
        Me.Fields.Add("SpecialistNumber")
        Me.Fields.Add("AgencyPhone")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' An empty city/state becomes an empty string, so the joined value then begins with a
        ' space before the ZIP text.
        Me.Fields("AgencyCityStateZipFormatted").Value = Utilities.DefaultIfEmpty(Me.Fields("AgencyCityState").Value, "") & " " & Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")
        Me.Fields("FamilyCityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhoneNumber").Value, "PhoneNumber")
        Me.Fields("SpecialistNumber").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber")
    End Sub

End Class
