''' <summary>
''' Builds display values for a section report: calculated fields are registered once when data is
''' initialized, then filled for each fetched record by joining and formatting the raw source
''' fields.
''' </summary>
Public Class LIC9040Report

    ''' <summary>
    ''' The calculated fields must be registered here, before any FetchData call, so that FetchData
    ''' can assign their values.
    ''' </summary>
    Private Sub LIC9040Report_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ChildName")
        Fields.Add("ChildDOB")
        Fields.Add("Address")
        Fields.Add("CityStateZip")
        Fields.Add("PrimaryParentName")
        Fields.Add("SecondaryParentName")
        Fields.Add("ParentHomePhone")
        Fields.Add("PhysicianPhoneNumberFormatted")
    End Sub

    Private Sub LIC9040Report_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Joins the names as "Last,First" with no space, so an empty last name leaves a leading
        ' comma.
        Fields("ChildName").Value = Fields("LastName").Value & "," & Fields("FirstName").Value
        ' CDate throws if BirthDate is null or not a date.
        Fields("ChildDOB").Value = CDate(Fields("BirthDate").Value).ToShortDateString
        ' An empty Address2 leaves a trailing space.
        Fields("Address").Value = Fields("Address1").Value & " " & Fields("Address2").Value

        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)

        Fields("PrimaryParentName").Value = Fields("PrimaryLastName").Value & "," & Fields("PrimaryFirstName").Value
        Fields("SecondaryParentName").Value = Fields("SecondaryLastName").Value & "," & Fields("SecondaryFirstName").Value
        Fields("ParentHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("PhysicianPhoneNumberFormatted").Value = Utilities.FormatField(Fields("PhysicianPhoneNumber").Value, "PhoneNumber")

        ' This is set on every fetch, to today's date in the current culture's short format.
        txtDate.Value = Now.ToShortDateString

    End Sub

End Class
