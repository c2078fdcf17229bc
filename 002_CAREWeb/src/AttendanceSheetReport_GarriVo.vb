''' <summary>
''' Builds display values for an attendance sheet report by combining raw source fields into six
''' calculated fields. The DataInitialize handler registers the calculated fields, and FetchData
''' then fills them for each record, so registration must come first.
''' </summary>
Public Class AttendanceSheetReport_GarriVo
    Private Sub AttendanceSheetReport_GarriVo_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("MonthYear")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("AgencyCityStateZip")

    End Sub

    Private Sub AttendanceSheetReport_GarriVo_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Names are joined as last name, comma, first name with no space, so "Smith" and "Ann"
        ' give "Smith,Ann".
        Me.Fields("FamilyName").Value = Me.Fields("FamilyLastName").Value + "," + Me.Fields("FamilyFirstName").Value
        Me.Fields("ChildName").Value = Me.Fields("ChildLastName").Value + "," + Me.Fields("ChildFirstName").Value

        ' Specialist name, formatted phone and extension are separated by single spaces.
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0) + " " +
             Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber") + " " + Me.Fields("SpecialistExtension").Value
        ' Year is turned into text before it is appended after the month and a space.
        Me.Fields("MonthYear").Value = Me.Fields("Month").Value + " " + (Me.Fields("Year").Value).ToString
        ' Provider and agency addresses use the same helper call with the same False flag.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)


    End Sub


End Class
