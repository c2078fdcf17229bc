''' <summary>
''' Adds three computed fields when data is initialized, then on each fetch fills them from raw
''' address and extension fields and reformats the phone and extension fields in place.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST110
    ''' <summary>
    ''' The computed fields are added here so that FetchData can assign to them by name.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("Address")
        Fields.Add("CityStateZip")
        Fields.Add("NOASpecialistExtensionField")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST110_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The two address parts are always joined by a single space, even when Address2 supplies
        ' nothing.
        Fields("Address").Value = Utilities.DefaultIfEmpty(Fields("Address1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("Address2").Value, "")
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        ' The "Ext. " prefix is added unconditionally, so the value always starts with it, even
        ' with no extension.
        Fields("NOASpecialistExtensionField").Value = "Ext. " & Utilities.DefaultIfEmpty(Fields("NOASpecialistExtension").Value, "")

        Fields("NOASpecialistPhone").Value = Utilities.FormatField(Fields("NOASpecialistPhone").Value, "PhoneNumber")
        ' This overwrites the source field itself, so any later read of it sees the prefixed
        ' value.
        Fields("FamilySpecialistExtension").Value = "Ext. " & Utilities.DefaultIfEmpty(Fields("FamilySpecialistExtension").Value, "")
        Fields("FamilySpecialistPhone").Value = Utilities.FormatField(Fields("FamilySpecialistPhone").Value, "PhoneNumber")
    End Sub

    Private Sub PageHeader1_Format(sender As Object, e As EventArgs) Handles PageHeader1.Format

    End Sub
End Class
