''' <summary>
''' Registers two calculated fields, then fills them for each fetched record from the specialist and
''' primary first and last names, and stamps the run-date text box.
''' </summary>
Public Class FamilyReminderReport

    'https://www.grapecity.com/blogs/ed-leaver-group-by-data-grouping-grapecity-activereports
    'https://www.grapecity.com/blogs/nesting-codes-grouping-grapecity-activereports
    Private Sub FamilyReminderReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' Fields added here can be assigned in FetchData.
        Me.Fields.Add("SPName")
        Me.Fields.Add("FName")
    End Sub

    Private Sub FamilyReminderReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Only the specialist name goes through Utilities.Proper.
        Me.Fields("SPName").Value = Utilities.Proper(Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0))
        Me.Fields("FName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)
        ' Gives weekday, full month name, day without leading zero and year, rewritten on every
        ' record.
        txtRunDateTime.Value = DateTime.Now.Date.DayOfWeek.ToString & ", " & DateTime.Now.ToString("MMMM") & " " & DateTime.Now.Date.Day.ToString & ", " & DateTime.Now.Date.Year.ToString
    End Sub

End Class
