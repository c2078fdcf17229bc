' Adds calculated fields to a section report and fills them from each record's raw columns.
' DataInitialize registers the field names once, before any FetchData call. FetchData then assigns
' each record's calculated values by name: full names, formatted phone numbers, an extension label
' and address lines.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST109

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST109_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("Dear")
        Me.Fields.Add("licContact1Phone")
        Me.Fields.Add("licContact2Phone")
        Me.Fields.Add("Specialist")
        Me.Fields.Add("SpecialistPhone")
        Me.Fields.Add("Extension")
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("StreetAddress")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST109_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Each name part goes through DefaultIfEmpty with "" so a missing part becomes blank, but
        ' the separators remain; with no middle name, first and last names end up two spaces
        ' apart.
        Me.Fields("FamilyName").Value = Utilities.DefaultIfEmpty(Me.Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryLastname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("CaseNumber").Value, "") & "-" & Utilities.DefaultIfEmpty(Me.Fields("PID").Value, "")
        Me.Fields("Dear").Value = Utilities.DefaultIfEmpty(Me.Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryLastname").Value, "")
        ' Formats the raw contact phone with the "PhoneNumber" format and stores it in the
        ' calculated field.
        Me.Fields("licContact1Phone").Value = Utilities.FormatField(Me.Fields("LicContact1Phone").Value, "PhoneNumber")
        Me.Fields("licContact2Phone").Value = Utilities.FormatField(Me.Fields("LicContact2Phone").Value, "PhoneNumber")
        Me.Fields("Specialist").Value = Utilities.DefaultIfEmpty(Me.Fields("FirstName").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("LastName").Value, "")
        Me.Fields("SpecialistPhone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
        ' The "Ext. " prefix is added even when the extension is empty, so the field then holds
        ' just "Ext. ".
        Me.Fields("Extension").Value = "Ext. " & Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("StreetAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("Address1").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("Address2").Value, "")
        ' PhoneNumber is not in the DataInitialize list, so this overwrites an existing record
        ' field with its formatted value.
        Me.Fields("PhoneNumber").Value = Utilities.FormatField(Me.Fields("PhoneNumber").Value, "PhoneNumber")

    End Sub

End Class
