Partial Public Class AttendanceSheetReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs once per record and overwrites raw field values with their formatted versions.
    ''' </summary>
    Private Sub AttendanceSheetReport_Bananas_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("FamilyPhone").Value = Utilities.FormatField(Me.Fields("FamilyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")

        'Combine family name fields and format them
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, Utilities.FixNameStyle.LastNameFirst)

        'Combine child name fields and format them
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, Utilities.FixNameStyle.LastNameFirst)

        'Combine specialist name fields and format them
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, Utilities.FixNameStyle.FirstNameFirst)

        'get the DayOfMonth from the field CalendarDate
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Me.Fields("CalendarDate").Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        ' Keeps the first three letters of the English weekday name, e.g. Wednesday gives "Wed".
        Me.Fields("DayOfMonthName").Value = Left(Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString()).DayOfWeek.ToString, 3)

        'Build the city/state/zip field
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        'Build message for reports with Only the word For and agency name in all upper-case and words "USE ONLY"
        If Me.Fields("AgencyName").Value IsNot DBNull.Value Then
            ' Example: agency name Northside gives "FOR NORTHSIDE USE ONLY".
            Me.Fields("AgencyUse").Value = "FOR " & UCase(Me.Fields("AgencyName").Value) & " USE ONLY"
        Else
            Me.Fields("AgencyUse").Value = String.Empty
        End If

        'format zipcode
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

    End Sub

    Private Sub AttendanceSheetReport_Bananas_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The slip sheet header shows only when the _PrintSlipSheet parameter is true.
        ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The same shape is drawn for every detail row, so both branches must set the colour;
        ' otherwise a grey day would stay grey on later rows. Zero means no service that day.
        If txtHasService.Value = 0 Then
            shadingBox.BackColor = System.Drawing.Color.LightGray
        Else
            shadingBox.BackColor = System.Drawing.Color.White
        End If
    End Sub


End Class
