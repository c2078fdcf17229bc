''' <summary>
''' Supplies four display-ready fields for a Spanish family notice report: DataInitialize registers
''' them before rows load, and FetchData fills each one per record by formatting the bound agency
''' and family address and phone values, so registration must come first.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Page Events "
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyCityStateZipFormatted")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("SpecialistNumber")
        Fields.Add("AgencyPhone")
    End Sub
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The space separator is always inserted, so an empty city/state still leaves a leading
        ' space before the formatted zip.
        Fields("AgencyCityStateZipFormatted").Value = Utilities.DefaultIfEmpty(Fields("AgencyCityState").Value, "") & " " & Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")
        Fields("FamilyCityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhoneNumber").Value, "PhoneNumber")
        Fields("SpecialistNumber").Value = Utilities.FormatField(Fields("SpecialistPhone").Value, "PhoneNumber")
    End Sub
#End Region

End Class
