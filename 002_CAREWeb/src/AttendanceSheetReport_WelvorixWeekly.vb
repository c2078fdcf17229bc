''' <summary>
''' Builds the five weekday heading fields for a weekly attendance sheet section report.
''' DataInitialize registers these fields before data binding, then FetchData fills them for each
''' record from the bound Monday to Friday values and stamps the current time.
''' </summary>
Public Class AttendanceSheetReport_WelvorixWeekly

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub AttendanceSheetReport_WelvorixWeekly_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("MondayDayDate")
        Me.Fields.Add("TuesdayDayDate")
        Me.Fields.Add("WednesdayDayDate")
        Me.Fields.Add("ThursdayDayDate")
        Me.Fields.Add("FridayDayDate")

    End Sub

    Private Sub AttendanceSheetReport_WelvorixWeekly_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' A bound Monday value of "03/04" becomes "03/04 - Monday".
        Me.Fields("MondayDayDate").Value = Me.Fields("Monday").Value + " - Monday"
        Me.Fields("TuesdayDayDate").Value = Me.Fields("Tuesday").Value + " - Tuesday"
        Me.Fields("WednesdayDayDate").Value = Me.Fields("Wednesday").Value + " - Wednesday"
        Me.Fields("ThursdayDayDate").Value = Me.Fields("Thursday").Value + " - Thursday"
        Me.Fields("FridayDayDate").Value = Me.Fields("Friday").Value + " - Friday"
        ' This is reset on every fetched record.
        txtNow.Value = Now()
    End Sub

End Class
