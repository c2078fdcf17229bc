' Computes per-record display values for an ActiveReports section report. DataInitialize adds the
' calculated CityStateZip field first, so that FetchData, which runs for each record, can fill it
' from bound fields and also set the agency phone and the family/case text boxes.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports Section = GrapeCity.ActiveReports.Document.Section
Imports System.Linq
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZip")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        ' City/state and the formatted zip are joined with a single space.
        Me.Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Utilities.DefaultIfEmpty(Me.Fields("ZipCode").Value, ""), "ZipCode")
        txtAgencyPhone.Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("Phone").Value, ""))

        ' Family name and case number are joined with a space into one text box.
        txtFamCaseNum.Value = Me.Fields("FamilyName").Value & " " & Me.Fields("CaseNumber").Value

    End Sub
End Class
