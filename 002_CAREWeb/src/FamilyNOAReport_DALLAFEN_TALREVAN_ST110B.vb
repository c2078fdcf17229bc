' Registers four calculated report fields when data initialization starts, then fills each one for
' every fetched record from bound address and phone fields formatted through Utilities.
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports

Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST110B
    ''' <summary>
    ''' The calculated fields must be added here so they exist before FetchData assigns them.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110B_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyCityStateZipFormatted")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("SpecialistNumber")
        Me.Fields.Add("AgencyPhone")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110B_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' City-state and the formatted zip are always joined by one space, even when either part
        ' is blank.
        Me.Fields("AgencyCityStateZipFormatted").Value = Utilities.DefaultIfEmpty(Me.Fields("AgencyCityState").Value, "") & " " & Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")
        Me.Fields("FamilyCityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhoneNumber").Value, "PhoneNumber")
        Me.Fields("SpecialistNumber").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber")
    End Sub
End Class
