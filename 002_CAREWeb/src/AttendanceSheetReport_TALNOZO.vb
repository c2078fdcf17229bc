' Builds a monthly sign-in/out sheet as an ActiveReports section report. DataInitialize adds two
' calculated fields, which FetchData fills for each record from the date and child-name columns
' while also setting the title. Detail formatting shades each row and counts rows to control page
' breaks.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class AttendanceSheetReport_TALNOZO

  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Set up options and do once only initialization
  ''' </summary>
  Private Sub AttendanceSheetReport_TALNOZO_DataInitialize(sender As Object, e As System.EventArgs) Handles MyBase.DataInitialize
    ' Calculated fields must exist before FetchData assigns them, so they are added here.
    Me.Fields.Add("DayOfMonthSpelledOut")
    Me.Fields.Add("StudentName")
  End Sub

  Private Sub AttendanceSheetReport_TALNOZO_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    ' DatePart with "d" yields the day-of-month number, e.g. 7 for the seventh.
    Me.Fields("DayOfMonthSpelledOut").Value = DatePart("d", Me.Fields("CalendarDate").Value)
    Me.Fields("StudentName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0)

    ' The title is reassigned on every fetched record.
    Me.lblHeaderTitle.Text = "Monthly Sign-in/out for the month of " & Me.Fields("MonthName").Value & " " & Me.Fields("ScheduleYear").Value
  End Sub


  Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
    ' Rows whose service value is 0 are shaded gray.
    If Me.txtHasService.Value = 0 Then
      Me.Detail1.BackColor = System.Drawing.Color.LightGray
    Else
      Me.Detail1.BackColor = System.Drawing.Color.White
    End If

    Me.txtRowCounter.Value += 1
    If Me.txtRowCounter.Value > 12 Then 'show Header and first row on every new page
      ' Nothing here resets this setting, so it stays in force for the rest of the run once the
      ' count passes 12.
      Me.ScheduleYearHeader.NewPage = NewPage.After
    End If

  End Sub

  Private Sub AttendanceSheetReport_TALNOZO_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    Me.chkboxLunch.Visible = True
    Me.chkboxLunch.Checked = True
  End Sub
End Class
