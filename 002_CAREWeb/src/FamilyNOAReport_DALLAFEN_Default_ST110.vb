''' <summary>
''' Fills display-only report fields for each record by combining and formatting values from the
''' bound data fields, with the fields registered in DataInitialize and then computed in FetchData.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_Default_ST110
    ''' <summary>
    ''' Registers the calculated fields that FetchData writes to, so they exist before any record is
    ''' fetched.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("Address")
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("NOASpecialistExtensionField")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST110_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Each address part gets an empty default before the two are joined with one space.
        Me.Fields("Address").Value = Utilities.DefaultIfEmpty(Me.Fields("Address1").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("Address2").Value, "")
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        ' The "Ext. " prefix is added even when the extension is empty.
        Me.Fields("NOASpecialistExtensionField").Value = "Ext. " & Utilities.DefaultIfEmpty(Me.Fields("NOASpecialistExtension").Value, "")
        ' Overwrites the bound phone field in place with its formatted value.
        Me.Fields("NOASpecialistPhone").Value = Utilities.FormatField(Me.Fields("NOASpecialistPhone").Value, "PhoneNumber")
        Me.Fields("FamilySpecialistExtension").Value = "Ext. " & Utilities.DefaultIfEmpty(Me.Fields("FamilySpecialistExtension").Value, "")
        Me.Fields("FamilySpecialistPhone").Value = Utilities.FormatField(Me.Fields("FamilySpecialistPhone").Value, "PhoneNumber")
    End Sub
End Class
