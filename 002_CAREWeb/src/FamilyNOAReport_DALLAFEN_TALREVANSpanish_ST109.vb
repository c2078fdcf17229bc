''' <summary>
''' Builds display values for a Spanish-language family report: calculated fields are declared once
''' when the report's data initializes, then filled for each fetched row by joining and formatting
''' that row's raw name, address, case, contact and specialist fields through Utilities helpers.
''' FetchData writes into the fields added in DataInitialize, so those additions must happen first.
''' </summary>
Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Add calculated fields to replace report expressions
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("Address")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("PrimaryName")
        Me.Fields.Add("licContact1Phone")
        Me.Fields.Add("licContact2Phone")
        Me.Fields.Add("Specialist")
        Me.Fields.Add("SpecialistPhone")
        Me.Fields.Add("Extension")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        ' Separators are concatenated unconditionally, so with first "Ana", empty middle, last
        ' "Ruiz", case "123" and PID "4" the result is "Ana  Ruiz 123-4", with a double space.
        Me.Fields("FamilyName").Value = Utilities.DefaultIfEmpty(Me.Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryLastname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("CaseNumber").Value, "") & "-" & Utilities.DefaultIfEmpty(Me.Fields("PID").Value, "")
        ' An empty Address2 leaves a trailing space after Address1.
        Me.Fields("Address").Value = Utilities.DefaultIfEmpty(Me.Fields("Address1").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("Address2").Value, "")
        Me.Fields("PrimaryName").Value = Utilities.DefaultIfEmpty(Me.Fields("Primaryfirstname").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryMiddlename").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("PrimaryLastname").Value, "")
        Me.Fields("licContact1Phone").Value = Utilities.FormatField(Me.Fields("LicContact1Phone").Value, "PhoneNumber")
        Me.Fields("licContact2Phone").Value = Utilities.FormatField(Me.Fields("LicContact2Phone").Value, "PhoneNumber")
        Me.Fields("Specialist").Value = Utilities.DefaultIfEmpty(Me.Fields("FirstName").Value, "") & " " & Utilities.DefaultIfEmpty(Me.Fields("LastName").Value, "")
        Me.Fields("SpecialistPhone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
        ' Extension is overwritten with a prefixed copy of itself, and "Ext. " still appears when
        ' the source value is empty.
        Me.Fields("Extension").Value = "Ext. " & Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        ' PhoneNumber is formatted in place rather than copied into a calculated field.
        Me.Fields("PhoneNumber").Value = Utilities.FormatField(Me.Fields("PhoneNumber").Value, "PhoneNumber")

    End Sub

End Class
