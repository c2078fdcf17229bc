' Fills in a GrapeCity ActiveReports notice letter for one family. DataInitialize registers the
' calculated fields before any data is read, and FetchData then builds their display text from the
' bound name, case, specialist, phone and address columns of each data row.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document


Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST109

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST109_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("Dear")
        Fields.Add("licContact1Phone")
        Fields.Add("licContact2Phone")
        Fields.Add("Specialist")
        Fields.Add("SpecialistPhone")
        Fields.Add("Extension")
        Fields.Add("CityStateZip")
        Fields.Add("StreetAddress")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST109_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Empty parts become empty strings but their separators stay, so first "Ana", no middle
        ' name, last "Sarkis", case 123 and PID 4 give "Ana  Sarkis 123-4", with a double space.
        Fields("FamilyName").Value = Utilities.DefaultIfEmpty(Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("PrimaryLastname").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("CaseNumber").Value, "") & "-" & Utilities.DefaultIfEmpty(Fields("PID").Value, "")
        Fields("Dear").Value = Utilities.DefaultIfEmpty(Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("PrimaryLastname").Value, "")
        Fields("licContact1Phone").Value = Utilities.FormatField(Fields("LicContact1Phone").Value, "PhoneNumber")
        Fields("licContact2Phone").Value = Utilities.FormatField(Fields("LicContact2Phone").Value, "PhoneNumber")
        Fields("Specialist").Value = Utilities.DefaultIfEmpty(Fields("FirstName").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("LastName").Value, "")
        Fields("SpecialistPhone").Value = Utilities.FormatField(Fields("Phone").Value, "PhoneNumber")
        ' The "Ext. " prefix is added even when the extension is empty, which leaves just "Ext. ".
        Fields("Extension").Value = "Ext. " & Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        ' An address with no second line ends in a trailing space.
        Fields("StreetAddress").Value = Utilities.DefaultIfEmpty(Fields("Address1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("Address2").Value, "")
        ' PhoneNumber is not added in DataInitialize, so the bound value is replaced in place by
        ' its formatted form.
        Fields("PhoneNumber").Value = Utilities.FormatField(Fields("PhoneNumber").Value, "PhoneNumber")
    End Sub

End Class
