' Builds a daily attendance sheet per classroom in ActiveReports: DataInitialize registers
' calculated fields, then FetchData fills them from each source row's raw name, address, phone and
' date columns before the row is rendered.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Aggregates
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_DailyByClassroom

    ''' <summary>
    ''' These fields are calculated rather than bound, so they are added here, before fetching
    ''' starts, so FetchData can assign them and report controls can bind to them.
    ''' </summary>
    Private Sub AttendanceSheetReport_DailyByClassroom_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ChildName")
        Me.Fields.Add("TeacherName")

        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("CityStateZipFormatted")

        Me.Fields.Add("AttendanceSheetDate")
    End Sub

    ''' <summary>
    ''' Runs once per fetched row; Phone is overwritten in place with its formatted value.
    ''' </summary>
    Private Sub AttendanceSheetReport_DailyByClassroom_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")

        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)

        Me.Fields("TeacherName").Value = Utilities.FixName(Me.Fields("TeacherFirstName").Value, Me.Fields("TeacherLastName").Value, 1)

        Me.Fields("ProviderAddress").Value = Me.Fields("Address1").Value & " " & Me.Fields("Address2").Value
        Me.Fields("CityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)

        ' Convert.ToDateTime fails on DBNull, so a null ReportDate gives an empty heading instead.
        If Not (IsDBNull(Me.Fields("ReportDate").Value)) Then
            Me.Fields("AttendanceSheetDate").Value = String.Format("{0} Attendance Sheet", Convert.ToDateTime(Me.Fields("ReportDate").Value).ToShortDateString)
        Else
            Me.Fields("AttendanceSheetDate").Value = ""
        End If


    End Sub

End Class
