' Adds a calculated MonthYear field and fills it on every fetch with the month name and year of
' the @criStartDate parameter, so a start date in March gives "March" followed by its year.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports


Partial Public Class MealChecklistReport_Header
  Private Sub MealChecklistReport_Header_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    ' The field must be registered here, before FetchData assigns its value.
    Me.Fields.Add("MonthYear")

  End Sub

  Private Sub MealChecklistReport_Header_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
    ' The parameter is read through its string form, so it must hold text that Convert.ToDateTime
    ' can parse under the current culture.
    Dim ld As Date = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString)
    Me.Fields("MonthYear").Value = String.Format("{0} {1}", MonthName(DatePart(DateInterval.Month, ld)), DatePart(DateInterval.Year, ld).ToString)

  End Sub
End Class
